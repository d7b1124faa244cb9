#pragma warning disable CS0108
namespace Automation.Collections
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Dual interface bound through the vtable: members must stay in type library order, since
    /// inserting or reordering one shifts every later call.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("E2E8A400-0615-427D-ADCC-CAD39FFEBD42")]
    [ComImport]
    [ComVisible(true)]
    public interface IItemCollection : IEnumerable
    {
        /// <summary>
        /// Satisfies IEnumerable; the server's enumerator from DispId -4 is wrapped so foreach can
        /// walk it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();

        //
        // Summary:
        //     Returns the number of objects in the collection.
        [DispId(2)]
        int Count { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2)] get; }

        //
        // Summary:
        //     This property represents the top-level Application object.
        //
        // Returns:
        //     The top-level Application object.
        [DispId(1000)]
        IApplication Application { [MethodImpl(MethodImplOptions.InternalCall)][DispId(1000)][return: MarshalAs(UnmanagedType.Interface)] get; }

        //
        // Summary:
        //     Returns the creator of the object.
        [DispId(1001)]
        int Creator { [MethodImpl(MethodImplOptions.InternalCall)][DispId(1001)] get; }

        //
        // Summary:
        //     Returns the parent object.
        //
        // Returns:
        //     The parent object.
        [DispId(1002)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall)][DispId(1002)][return: MarshalAs(UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// Default member. Without PreserveSig, a failing HRESULT, such as one for an index the
        /// server rejects, is thrown as COMException.
        /// </summary>
        [DispId(0)]
        ItemRecord this[[In] int Index] { [MethodImpl(MethodImplOptions.InternalCall)][DispId(0)][return: MarshalAs(UnmanagedType.Interface)] get; }
    }
}
