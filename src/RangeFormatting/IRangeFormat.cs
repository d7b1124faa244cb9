/*
 * Declares a COM-imported interface for reading and setting the formatting and text of an object,
 * with every member routed through the runtime's wrapper to the COM object. Plain values such as
 * Left, Top, Text and Shadow map to typed getters and setters. Alignment, orientation and font
 * scaling travel as VARIANTs typed object. Border, interior, fill, font, characters and format
 * come back as further interfaces. With no InterfaceType given, the runtime treats the interface
 * as dual, so declaration order fixes each vtable slot and must not change. Warning 1591 is
 * silenced for the undocumented members.
 */
#pragma warning disable 1591

namespace RangeFormatting
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using Word.Fonts;

    [ComImport, ComVisible(true), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable), Guid("0002084C-0001-0000-C000-000000000046")]
    public interface IRangeFormat
    {
        [DispId(0x94)]
        IApplicationHost Application { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x95)]
        CreatorCode Creator { [MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(150)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        [DispId(110)]
        string Name { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        /// <summary>
        /// With no DispId here, the call goes through its vtable slot, and the returned VARIANT is
        /// converted to a managed object that may be null or a boxed value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Select();

        /// <summary>
        /// FHidden only hides the getter from browsing tools; it stays callable from C#.
        /// </summary>
        [DispId(0x80)]
        CellBorder Border { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Delete();

        [DispId(0x81)]
        CellInterior Interior { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x67f)]
        FillFormat Fill { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// The string crosses as a BSTR in both directions, so the runtime allocates and releases
        /// the native string on each get or set.
        /// </summary>
        [DispId(139)]
        string Caption { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// IndexerName emits this indexer as a property called Characters, and Start and Length are
        /// optional VARIANTs, so either may be left out.
        /// </summary>
        [IndexerName("Characters"), DispId(0x25b)]
        ICharacters this[[In, Optional, MarshalAs(UnmanagedType.Struct)] object Start, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Length] { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x92)]
        IFont Font { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// Typed object because the value crosses as a VARIANT; callers must pass a value the COM
        /// object accepts and cast what they read.
        /// </summary>
        [DispId(0x88)]
        object HorizontalAlignment { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [param: In, MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x7f)]
        double Left { [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x86)]
        object Orientation { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [param: In, MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x67)]
        bool Shadow { [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x8a)]
        string Text { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x7e)]
        double Top { [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x89)]
        object VerticalAlignment { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [param: In, MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x3cf)]
        int ReadingOrder { [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x5f5)]
        object AutoScaleFont { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden)] [return: MarshalAs(UnmanagedType.Struct)] get; [param: In, MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden)] set; }

        /// <summary>
        /// Placeholder that holds a vtable slot so the members after it keep their positions;
        /// removing it would shift Position and Format onto the wrong slots. PreserveSig stops the
        /// runtime from raising an exception from its result.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted | TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FNonBrowsable)]
        void _Dummy21();

        /// <summary>
        /// Unlike its neighbours, this property has no MarshalAs, so default interface marshaling
        /// applies to IPosition in both directions.
        /// </summary>
        [DispId(0x85)]
        IPosition Position { [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(0x74)]
        CellFormatting Format { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }
}

#pragma warning restore 1591
