/*
 * Declares a late-bound view of a COM filter object. Each call is sent through IDispatch::Invoke
 * with the DispId given on the property and its accessor, not through a vtable slot. Values cross
 * the boundary as COM types: the criteria come back as VARIANTs and the parent as a raw IDispatch.
 * Only Operator can be written.
 */
namespace ComFilterModel
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// InterfaceIsIDispatch makes this a pure dispinterface, so member order does not matter, but
    /// each DispId must match the one the COM object expects; a wrong number shows up as a dispatch
    /// failure at run time rather than a compile error.
    /// </summary>
    [ComImport, ComVisible(true), Guid("00024434-0000-0000-C000-000000000046"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IFilterCollection
    {
        [DispId(0x94)]
        IApplicationHost Application
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x94)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(0x95)]
        CreatorCode Creator
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x95)]
            get;
        }

        [DispId(0x96)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x96)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        [DispId(0x652)]
        bool IsOn
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x652)]
            get;
        }

        [DispId(0x31c)]
        object Criteria1
        {
            // Marshalled as a VARIANT, so the runtime type of the returned object depends on what
            // the COM side stored, and a caller has to test it before casting.
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x31c)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        [DispId(0xa51)]
        IFilterOperator _Operator
        {
            // Hidden, non-browsable twin of Operator under its own DispId; it has no setter, so
            // writes go through Operator.
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0xa51), TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FNonBrowsable)]
            get;
        }

        [DispId(0x31e)]
        object Criteria2
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x31e)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        [DispId(0x31d)]
        IFilterOperator Operator
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x31d)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x31d)]
            [param: In]
            set;
        }

        [DispId(0x76)]
        int Count
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x76)]
            get;
        }
    }
}
