/*
 * Declares the COM interop view of an unmanaged drawing object. It mixes per-object members
 * (position and size as doubles, visibility, locking, printing, z-order and clipboard calls) with
 * collection members (Count, Item, _Default, enumeration, Add and Group). Every member is marked
 * InternalCall, so the runtime supplies the bodies by forwarding each call to the unmanaged
 * interface named by the Guid. Calls bind to vtable slots in declaration order. Each _Dummy method
 * fills one slot, so the members after it stay aligned with the unmanaged layout. DefaultMember
 * routes nameless default-member lookups to _Default.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Runtime.InteropServices;
using DrawingShapes;

namespace DrawingShapes
{
    /// <summary>
    /// The Guid ties this interface to one unmanaged interface identifier, and DefaultMember names
    /// _Default as what reflection and late-bound callers invoke when they ask for the type's
    /// default member.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Reflection.DefaultMember("_Default")]
    [System.Runtime.InteropServices.TypeLibType(4112)]
    [System.Runtime.InteropServices.ComVisible(true)]
    [System.Runtime.InteropServices.Guid("000208D0-0001-0000-C000-000000000046")]
    public interface IShape : System.Collections.IEnumerable
    {
        /// <summary>
        /// Application is returned as a typed IApplicationHost interface pointer, while Parent
        /// below is an untyped IDispatch object that needs a cast or a late-bound call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(148)]
        IApplicationHost Application
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Creator is read as a CreatorCode enum value rather than a raw int, and has no setter.
        /// </summary>
        [System.Runtime.InteropServices.DispId(149)]
        CreatorCode Creator { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }

        [System.Runtime.InteropServices.DispId(150)]
        object Parent { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// _Dummy3 and the other _Dummy methods take no arguments, return void and use PreserveSig,
        /// so a failing HRESULT from them is discarded rather than thrown. Each fills one vtable
        /// slot, and deleting one shifts every following member onto its neighbour's slot.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(1089)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void _Dummy3();

        /// <summary>
        /// BringToFront has no DispId and is hidden from type-library browsers; its VARIANT result
        /// arrives with static type object, so callers must test or cast it before use.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object BringToFront();

        /// <summary>
        /// _Copy carries a numeric TypeLibFunc flag, while Copy further down has the same signature
        /// without it; they occupy separate slots and are not interchangeable.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(1088)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object _Copy();

        /// <summary>
        /// The defaults are compiled into each call site, so CopyPicture() sends
        /// AppearanceKind.Printer and PictureFormat.Picture; changing a default here reaches only
        /// callers rebuilt against it.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object CopyPicture([System.Runtime.InteropServices.In] AppearanceKind Appearance = AppearanceKind.Printer
            , [System.Runtime.InteropServices.In] PictureFormat Format = PictureFormat.Picture);

        /// <summary>
        /// Cut and Delete return VARIANT results as object, and a failing HRESULT surfaces as an
        /// exception since neither uses PreserveSig.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object Cut();

        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object Delete();

        /// <summary>
        /// Duplicate returns an IDispatch pointer typed only as object, so the result must be cast
        /// before typed members can be used.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object Duplicate();

        /// <summary>
        /// Both Enabled accessors are hidden from browsers. Like the other bool members here, the
        /// value crosses COM as a VARIANT_BOOL by default, so true is sent as -1.
        /// </summary>
        [System.Runtime.InteropServices.DispId(600)]
        bool Enabled { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)][param: System.Runtime.InteropServices.In] set; }

        /// <summary>
        /// Height, Left, Top and Width are separate double properties. Moving or resizing a shape
        /// takes one COM call per property assigned, and the unmanaged object sees each change on
        /// its own.
        /// </summary>
        [System.Runtime.InteropServices.DispId(123)]
        double Height { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][param: System.Runtime.InteropServices.In] set; }

        [System.Runtime.InteropServices.TypeLibFunc(1089)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void _Dummy12();

        [System.Runtime.InteropServices.DispId(127)]
        double Left { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][param: System.Runtime.InteropServices.In] set; }

        [System.Runtime.InteropServices.DispId(269)]
        bool Locked { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][param: System.Runtime.InteropServices.In] set; }

        [System.Runtime.InteropServices.TypeLibFunc(1089)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void _Dummy15();

        /// <summary>
        /// OnAction is a BSTR in both directions, and both accessors are hidden from browsers.
        /// </summary>
        [System.Runtime.InteropServices.DispId(596)]
        string OnAction { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)][System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)][System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)][param: System.Runtime.InteropServices.In][param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] set; }

        /// <summary>
        /// Placement is an untyped VARIANT both ways, so any value compiles in the setter; only the
        /// unmanaged side can reject it, and that rejection arrives as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispId(617)]
        object Placement { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)][System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][param: System.Runtime.InteropServices.In][param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] set; }

        [System.Runtime.InteropServices.DispId(618)]
        bool PrintObject { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][param: System.Runtime.InteropServices.In] set; }

        /// <summary>
        /// Replace is an optional VARIANT; when a C# caller leaves it out, Type.Missing is sent
        /// instead.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object Select([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Replace);

        /// <summary>
        /// SendToBack, like BringToFront, has no DispId, is hidden from browsers and returns its
        /// VARIANT result as object.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object SendToBack();

        [System.Runtime.InteropServices.DispId(126)]
        double Top { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][param: System.Runtime.InteropServices.In] set; }

        [System.Runtime.InteropServices.TypeLibFunc(1089)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void _Dummy22();

        [System.Runtime.InteropServices.DispId(558)]
        bool Visible { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][param: System.Runtime.InteropServices.In] set; }

        [System.Runtime.InteropServices.DispId(122)]
        double Width { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][param: System.Runtime.InteropServices.In] set; }

        [System.Runtime.InteropServices.TypeLibFunc(1089)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void _Dummy25();

        /// <summary>
        /// ShapeRange is read-only and returns an IShapeRange interface pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1528)]
        IShapeRange ShapeRange { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)][System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// Two slot fillers sit back to back here, so two vtable slots separate ShapeRange from
        /// ProtectChartObject; both must stay for the later members to line up.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(1089)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void _Dummy27();

        [System.Runtime.InteropServices.TypeLibFunc(1089)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void _Dummy28();

        [System.Runtime.InteropServices.DispId(1529)]
        bool ProtectChartObject { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][param: System.Runtime.InteropServices.In] set; }

        /// <summary>
        /// RoundedCorners keeps both accessors hidden, unlike ProtectChartObject just above, which
        /// is browsable.
        /// </summary>
        [System.Runtime.InteropServices.DispId(619)]
        bool RoundedCorners { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)][param: System.Runtime.InteropServices.In] set; }

        /// <summary>
        /// Border and Interior have only getters that return CellBorder and CellInterior interface
        /// pointers, so changes go through the returned objects rather than by assigning these
        /// properties.
        /// </summary>
        [System.Runtime.InteropServices.DispId(128)]
        CellBorder Border { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)][System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)] get; }

        [System.Runtime.InteropServices.DispId(129)]
        CellInterior Interior { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)][System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)] get; }

        [System.Runtime.InteropServices.DispId(103)]
        bool Shadow { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)] get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)][System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)][param: System.Runtime.InteropServices.In] set; }

        /// <summary>
        /// Copy is the unflagged counterpart of _Copy and returns its VARIANT result as object.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object Copy();

        /// <summary>
        /// Add takes four doubles in the same order as the Left, Top, Width and Height properties
        /// and returns an IShapeInstance pointer, not another IShape.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        IShapeInstance Add([System.Runtime.InteropServices.In] double Left, [System.Runtime.InteropServices.In] double Top, [System.Runtime.InteropServices.In] double Width, [System.Runtime.InteropServices.In] double Height);

        /// <summary>
        /// Count is read-only and reported by the unmanaged object on each read.
        /// </summary>
        [System.Runtime.InteropServices.DispId(118)]
        int Count { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// Group is hidden from browsers and returns an IShapeGroup interface pointer rather than
        /// an untyped object.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        IShapeGroup Group();

        /// <summary>
        /// Item and _Default share one signature: Index goes in as a VARIANT and the result comes
        /// back as an IDispatch object, so callers cast it to the interface they expect.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object Item([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index);

        /// <summary>
        /// This declaration satisfies IEnumerable, and the custom marshaler turns the unmanaged
        /// IEnumVARIANT into an IEnumerator so foreach can walk the items; unlike the permission
        /// collection, no DispId is given here.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// _Default is non-browsable, so it is reached by name or through the DefaultMember lookup
        /// declared on the interface rather than shown in object browsers.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        object _Default([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index);
    }
}
