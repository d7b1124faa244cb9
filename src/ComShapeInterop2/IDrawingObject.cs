/*
 * Describes to the runtime a COM object that combines drawing-shape members (position, size,
 * visibility, stacking), list-control members (items, selection, linked cell) and collection
 * members (Add, Count, Item, enumeration). No managed code implements it. Every member is
 * InternalCall, so each call goes through COM interop to the unmanaged object. Declaration order
 * fixes the vtable slots and each DispId fixes a dispatch identifier, so members must not be
 * reordered, removed or renumbered. Object-typed values cross as VARIANTs and strings as BSTRs,
 * and callers may leave out optional object parameters.
 */
namespace ComShapeInterop2
{
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid makes a cast from a COM wrapper to this interface query the
    /// unmanaged object for that interface identifier. If the Guid is changed, the object no longer
    /// answers to it and the cast fails.
    /// </summary>
    [TypeLibType(0x1010), Guid("0002088C-0001-0000-C000-000000000046"), ComImport, ComVisible(true)]
    public interface IDrawingObject : IEnumerable
    {
        [DispId(148)]
        IApplicationHost Application { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(149)]
        CreatorCode Creator { [MethodImpl(MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// Parent is marshaled as IDispatch, so callers get a late-bound object and must cast it or
        /// use dynamic to reach its members.
        /// </summary>
        [DispId(150)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// _Dummy3 holds a vtable slot so that the members after it line up with the unmanaged
        /// layout. Deleting this slot, or any other _Dummy slot, would send every later call to the
        /// wrong function. PreserveSig stops a failing HRESULT from this slot from becoming an
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(0x441)]
        void _Dummy3();

        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object BringToFront();

        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object Copy();

        /// <summary>
        /// When a caller leaves out these arguments, the compiler fills in the declared defaults,
        /// xlPrinter and xlPicture.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)]
        object CopyPicture([In] AppearanceKind Appearance = AppearanceKind.xlPrinter, [In] PictureFormat Format = PictureFormat.xlPicture);

        [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)]
        object Cut();

        [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)]
        object Delete();

        /// <summary>
        /// Duplicate returns the new object as IDispatch rather than as a typed interface, so the
        /// result must be cast before typed use.
        /// </summary>
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object Duplicate();

        [DispId(600)]
        bool Enabled { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x7b)]
        double Height { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(0x441)]
        void _Dummy12();

        [DispId(0x7f)]
        double Left { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(269)]
        bool Locked { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(0x441)]
        void _Dummy15();

        /// <summary>
        /// FHidden keeps OnAction out of type-library browsers, but both accessors can still be
        /// called.
        /// </summary>
        [DispId(0x254)]
        string OnAction { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden)] set; }

        /// <summary>
        /// Placement is a VARIANT in both directions, so the getter and setter carry whatever type
        /// the unmanaged side uses.
        /// </summary>
        [DispId(0x269)]
        object Placement { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x26a)]
        bool PrintObject { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// When Replace is left out, C# passes Type.Missing, which COM interop sends as a
        /// "parameter not found" VARIANT rather than as null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)]
        object Select([MarshalAs(UnmanagedType.Struct), Optional, In] object Replace);

        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object SendToBack();

        [DispId(0x7e)]
        double Top { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(0x441)]
        void _Dummy22();

        [DispId(0x22e)]
        bool Visible { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x7a)]
        double Width { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x26e)]
        int ZOrder { [MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(0x5f8)]
        IShapeRange ShapeRange { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object AddItem([MarshalAs(UnmanagedType.Struct), In] object Text, [MarshalAs(UnmanagedType.Struct), Optional, In] object Index);

        [DispId(0x462)]
        bool Display3DShading { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// Dispatch identifier 0 makes _Default the default member. A late-bound caller reaches it
        /// by reading or assigning the object itself, without naming a member. FNonBrowsable hides
        /// it from browsers.
        /// </summary>
        [DispId(0)]
        int _Default { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] get; [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] set; }

        [DispId(0x422)]
        string LinkedCell { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(0x441)]
        void _Dummy31();

        /// <summary>
        /// IndexerName("List") publishes this indexer under the name List. C# code reads and writes
        /// it as obj[index], and Index may be left out.
        /// </summary>
        [IndexerName("List"), DispId(0x35d)]
        object this[[MarshalAs(UnmanagedType.Struct), Optional, In] object Index] { [return: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(0x441)]
        void _Dummy33();

        [DispId(0x34f)]
        string ListFillRange { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(850)]
        int ListIndex { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(0x441)]
        void _Dummy36();

        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object RemoveAllItems();

        /// <summary>
        /// Index is a plain int and must be supplied, while Count is an optional VARIANT.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object RemoveItem([In] int Index, [MarshalAs(UnmanagedType.Struct), Optional, In] object Count);

        /// <summary>
        /// Selected is a parameterized property declared as a SpecialName get_/set_ pair. Callers
        /// therefore call these methods directly with an optional Index instead of using property
        /// syntax.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        object get_Selected([MarshalAs(UnmanagedType.Struct), Optional, In] object Index);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_Selected([MarshalAs(UnmanagedType.Struct), Optional, In] object Index, [MarshalAs(UnmanagedType.Struct), Optional, In] object RHS);

        [DispId(6)]
        int Value { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x8b)]
        string Caption { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// Characters is also exposed as a SpecialName getter. Start and Length are both optional
        /// VARIANTs, and the result is wrapped as an ICharacters interface.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        ICharacters get_Characters([MarshalAs(UnmanagedType.Struct), In, Optional] object Start, [MarshalAs(UnmanagedType.Struct), Optional, In] object Length);

        [DispId(0x350)]
        int DropDownLines { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x8a)]
        string Text { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// Add takes four doubles for position and size plus an optional Editable VARIANT, and
        /// returns the created object as a ShapeObject interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)]
        ShapeObject Add([In] double Left, [In] double Top, [In] double Width, [In] double Height, [MarshalAs(UnmanagedType.Struct), Optional, In] object Editable);

        [DispId(0x76)]
        int Count { [MethodImpl(MethodImplOptions.InternalCall)] get; }

        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        IShapeGroup Group();

        /// <summary>
        /// Item takes its Index as a VARIANT, so a caller can pass a number or a string. The result
        /// comes back late-bound through IDispatch.
        /// </summary>
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object Item([MarshalAs(UnmanagedType.Struct), In] object Index);

        /// <summary>
        /// The custom marshaler wraps the unmanaged enumerator returned by this call as an
        /// IEnumerator. That lets foreach over the inherited IEnumerable walk the members.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();
    }
}
