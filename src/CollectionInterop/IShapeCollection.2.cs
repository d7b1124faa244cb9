/*
 * Declares a dual COM interface for a shape collection that managed code can count, index and
 * enumerate. Members map to dispatch IDs on the native object. Inheriting IEnumerable lets foreach
 * walk the collection through the custom-marshaled enumerator.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Reflection;

namespace CollectionInterop
{
  [ComImport, DefaultMember("Item"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), Guid("000C03A4-0000-0000-C000-000000000046"), ComVisible(true)]
  public interface IShapeCollection : IOfficeObject, IEnumerable
  {
    [DispId(1610743808)]
    object Application { [MethodImpl(MethodImplOptions.InternalCall), DispId(1610743808)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

    [DispId(1610743809)]
    int Creator { [MethodImpl(MethodImplOptions.InternalCall), DispId(1610743809)] get; }

    [DispId(1)]
    object Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

    [DispId(2)]
    int Count { [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] get; }

    /// <summary>
    /// DispId 0 marks Item as the default member, matching DefaultMember("Item"), so late-bound
    /// callers can index the collection directly.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), DispId(0)] [return: MarshalAs(UnmanagedType.Interface)]
    ItemObject Item([In] ItemIndex Index);

    /// <summary>
    /// DispId -4 is the standard DISPID_NEWENUM. The custom marshaler wraps the IEnumVARIANT that
    /// the native side returns as a managed IEnumerator.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), DispId(-4)]
    [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    IEnumerator GetEnumerator();
  }
}
