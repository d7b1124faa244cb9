using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Collections;

namespace Interop.Collections2
{
    /// <summary>
    /// COM interface for a collection of media items.
    /// </summary>
    [ComImport]
    [Guid("0002446C-0001-0000-C000-000000000046")]
    [TypeLibType(4112)]
    [ComVisible(true)]
    public interface IMediaItemCollection : IEnumerable
    {
        /// <summary>
        /// Returns the Count.
        /// </summary>
        [DispId(118)]
        int Count
        {
            // Count is read from the COM object on every access, so it can change between reads
            // after Add or DeleteAll.
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Returns the Item.
        /// </summary>
        [DispId(170)]
        IMediaEntry this[[In, MarshalAs(UnmanagedType.Struct)] object Index]
        {
            // Index is marshalled as a VARIANT, so any boxed value the COM object accepts can be
            // passed. The result is an interface pointer, so an invalid index surfaces as a COM
            // exception, not null. GetEnumerator is redeclared with new so that foreach gets the
            // COM enumeration through the custom marshaler.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Performs the Add operation.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IMediaEntry Add([In, MarshalAs(UnmanagedType.BStr)] string Name, [In] bool AllowEdit);

        /// <summary>
        /// Performs the DeleteAll operation.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteAll();

        /// <summary>
        /// Gets the IEnumerator that can iterate the list.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();

        /// <summary>
        /// Returns the Default.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IMediaEntry get__Default([In, MarshalAs(UnmanagedType.Struct)] object Index);
    }
}
