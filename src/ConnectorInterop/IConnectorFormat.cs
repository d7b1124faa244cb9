/*
 * Declares a dual COM interface for a connector's attachments: it reads which shape and connection
 * site each end is attached to, and attaches or detaches either end. The Begin and End members
 * form matching pairs for the connector's two ends. Calls go by dispatch ID to the native object,
 * and Type is the only read-write property.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using DrawingShapes;

namespace ConnectorInterop
{
  /// <summary>
  /// FHidden keeps the interface out of type-library browsers. FNonExtensible and FDual fix the
  /// member set and require member order to match the native vtable.
  /// </summary>
  [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), ComVisible(true), Guid("000C0313-0000-0000-C000-000000000046")]
  public interface IConnectorFormat : IOfficeObject
  {
    [DispId(1610743808)]
    object Application { [MethodImpl(MethodImplOptions.InternalCall), DispId(1610743808)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

    [DispId(1610743809)]
    int Creator { [MethodImpl(MethodImplOptions.InternalCall), DispId(1610743809)] get; }

    [DispId(1)]
    object Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

    /// <summary>
    /// ConnectedShape crosses as a raw interface pointer and ConnectionSite as a plain integer. No
    /// range check happens on the managed side, so invalid values surface only as errors from the
    /// native object.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
    void BeginConnect([In, MarshalAs(UnmanagedType.Interface)] IShape ConnectedShape, [In] int ConnectionSite);

    [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
    void BeginDisconnect();

    [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
    void EndConnect([In, MarshalAs(UnmanagedType.Interface)] IShape ConnectedShape, [In] int ConnectionSite);

    [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
    void EndDisconnect();

    [DispId(100)]
    IFlagValue BeginConnected { [MethodImpl(MethodImplOptions.InternalCall), DispId(100)] get; }

    [DispId(101)]
    IShape BeginConnectedShape { [MethodImpl(MethodImplOptions.InternalCall), DispId(101)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    [DispId(102)]
    int BeginConnectionSite { [MethodImpl(MethodImplOptions.InternalCall), DispId(102)] get; }

    [DispId(103)]
    IFlagValue EndConnected { [MethodImpl(MethodImplOptions.InternalCall), DispId(103)] get; }

    [DispId(104)]
    IShape EndConnectedShape { [MethodImpl(MethodImplOptions.InternalCall), DispId(104)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    [DispId(105)]
    int EndConnectionSite { [MethodImpl(MethodImplOptions.InternalCall), DispId(105)] get; }

    /// <summary>
    /// Type has both getter and setter on the same dispatch ID. The setter's value is marshaled In
    /// only, flowing from managed code to the native object.
    /// </summary>
    [DispId(106)]
    IFormatType Type { [MethodImpl(MethodImplOptions.InternalCall), DispId(106)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(106)] [param: In] set; }
  }
}
