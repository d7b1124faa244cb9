/*
 * Declares a dispatch-only COM interface for a collection of slide items, reached through
 * IDispatch::Invoke rather than a vtable. Items can be fetched by integer index through Item or
 * the indexer, and enumerated through a custom-marshaled enumerator. Count gives the number of
 * items.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace mkT9bskg2Zfldgi6phqR
{
  /// <summary>
  /// InterfaceIsIDispatch makes every call late-bound, so dispatch IDs alone identify members and
  /// their declaration order does not matter.
  /// </summary>
  [ComImport, Guid("00024446-0000-0000-C000-000000000046"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), ComVisible(true)]
  public interface ISlideItems
  {
    [DispId(148)]
    IApplicationHost Application { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(148)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    [DispId(149)]
    CreatorCode Creator { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(149)] get; }

    [DispId(150)]
    object Parent { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(150)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

    [DispId(118)]
    int Count { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(118)] get; }

    /// <summary>
    /// Item (DispId 170) and the indexer (DispId 0) both take an int index. The indexer is the
    /// default member, exposed to C# as this[] under the name _Default.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(170)] [return: MarshalAs(UnmanagedType.Interface)]
    SlideItem Item([In] int Index);

    [IndexerName("_Default")]
    [DispId(0)]
    SlideItem this[[In] int Index] { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    /// <summary>
    /// DispId -4 is DISPID_NEWENUM. The marshaler adapts the native IEnumVARIANT, and foreach can
    /// use this GetEnumerator even though the interface doesn't inherit IEnumerable.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    IEnumerator GetEnumerator();
  }
}
