/*
 * Describes a hidden, dispatch-based COM collection of IMediaEntry items. The runtime binds it to
 * an existing COM object, and each member call is forwarded through that object rather than run in
 * managed code.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System.Collections;

namespace Interop.Collections2
{
    #region Interfaces

    [ComImport]
    [ComVisible(true)]
    [Guid("0002446c-0001-0000-c000-000000000046")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden)]
    
    public interface IMediaItemCollection : IEnumerable
    {
        /// <summary>
        /// The index is marshaled as a VARIANT, so it can carry any value a VARIANT holds.
        /// </summary>
        [DispId(170)]
        IMediaEntry this[[In] [MarshalAs(UnmanagedType.Struct)] object Index] { [MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]get; }

        [DispId(118)]
        int Count
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }


        /// <summary>
        /// Offers the indexed lookup as a callable method returning IMediaEntry; FNonBrowsable
        /// hides it from type browsers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]

        [SpecialName]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IMediaEntry get__Default([In] [MarshalAs(UnmanagedType.Struct)] object Index);

        /// <summary>
        /// Name crosses as a BSTR, and the created entry comes back as an interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IMediaEntry Add([In] [MarshalAs(UnmanagedType.BStr)] string Name, [In] bool AllowEdit);

        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAll();


        /// <summary>
        /// The custom marshaler turns the COM enumerator into a .NET IEnumerator so foreach works;
        /// new hides IEnumerable.GetEnumerator.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }
    #endregion Interfaces
}
