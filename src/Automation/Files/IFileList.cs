/*
 * Dual COM interface over a list of file-name strings: callers read Count, fetch a name by integer
 * index, and add or delete entries by name. Because the interface is dual, calls bind through the
 * vtable in declaration order, so members must not be reordered.
 */
#pragma warning disable CS0108
namespace Automation.Files
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("000C0361-0000-0000-C000-000000000046")]
    [ComImport]
    [ComVisible(true)]
    public interface IFileList : IOfficeObject
    {
        /// <summary>
        /// Declared first and kept in this order because vtable slots follow declaration order.
        /// </summary>
        [DispId(1610743808)]
        object Application { [MethodImpl(MethodImplOptions.InternalCall)][DispId(1610743808)][return: MarshalAs(UnmanagedType.IDispatch)] get; }

        //
        // Summary:
        //     Gets an integer that indicates where a Microsoft Office object was created.
        //
        // Returns:
        //     An integer that indicates where the object was created.
        [DispId(1610743809)]
        int Creator { [MethodImpl(MethodImplOptions.InternalCall)][DispId(1610743809)] get; }

        [DispId(1610809344)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall)][DispId(1610809344)][return: MarshalAs(UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// Entries come back as BSTR strings; DispId 0 makes this the default member.
        /// </summary>
        [DispId(0)]
        string this[[In] int Index] { [MethodImpl(MethodImplOptions.InternalCall)][DispId(0)][return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(1610809346)]
        int Count { [MethodImpl(MethodImplOptions.InternalCall)][DispId(1610809346)] get; }

        /// <summary>
        /// Add and Delete pass the name as a BSTR and return nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        void Add([In][MarshalAs(UnmanagedType.BStr)] string FileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        void Delete([In][MarshalAs(UnmanagedType.BStr)] string FileName);
    }
}
