/*
 * Describes a COM list of file names. The indexer returns each name as a BSTR string, Count gives
 * the size, and Add and Delete change the list by name. As a dual interface imported with
 * ComImport, it is called through vtable slots in declaration order, so its members must stay in
 * this order.
 */
namespace Automation.Files
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("000C0361-0000-0000-C000-000000000046"), ComVisible(true), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden)]
    public interface IFileList : IOfficeObject
    {
        [DispId(0x60020000)]
        object Application { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020000)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        [DispId(0x60020001)]
        int Creator { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020001)] get; }

        [DispId(0x60030000)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030000)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// DispId 0 is the default member, so late-bound callers can index the list without naming
        /// a property.
        /// </summary>
        [DispId(0)]
        string this[[In] int Index] { [MethodImpl(MethodImplOptions.InternalCall), DispId(0)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(0x60030002)]
        int Count { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030002)] get; }

        /// <summary>
        /// No PreserveSig is set here, so a failing HRESULT from Add or Delete is raised as an
        /// exception rather than returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
        void Add([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        void Delete([In, MarshalAs(UnmanagedType.BStr)] string FileName);
    }
}
