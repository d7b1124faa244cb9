/*
 * Declares a dual COM collection interface whose items are read by integer position, counted and
 * enumerated with foreach. Calls go to the COM object, and no member has a managed body.
 * Declaration order fixes the vtable slots, so members must stay in this order.
 */
namespace ObjectCollectionInterop2
{
    using System;
    using System.Collections;
    using System.Diagnostics.CodeAnalysis;
    using System.Drawing.Design;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    #region Interop

    /// <summary>
    /// 4160 is FDispatchable plus FDual.
    /// </summary>
    [Guid("000C0369-0000-0000-C000-000000000046")]
    [TypeLibType(4160)]
    [ComVisible(true)]
    [ComImport]
    public interface IObjectCollection : IOfficeObject, IEnumerable
    {
        [DispId(1610743808)]
        object Application
        {
            [DispId(1610743808)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1610743809)]
        int Creator
        {
            [DispId(1610743809)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// DispId 0 is DISPID_VALUE, the default member. Index is a plain int.
        /// </summary>
        [DispId(0)]
        IItemObject this[ [In] int Index]
        {
            [DispId(0)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }


        [DispId(4)]
        int Count
        {
            [DispId(4)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// DispId -4 is DISPID_NEWENUM. The marshaler wraps the returned enumerator as a managed
        /// IEnumerator.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)] [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [DispId(-4)] [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalCookie = "", MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new System.Collections.IEnumerator GetEnumerator();
    }


    #endregion
}
