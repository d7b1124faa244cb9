/*
 * Declares a COM dual interface for a shape's fill. Its methods pass int codes, a float and
 * strings to the COM object, and its properties read values back. The meanings of the int codes
 * are defined on the COM side, not here, and Visible is the only property that can also be
 * written.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ShapeFormatting
{
    /// <summary>
    /// DispIds run consecutively from 0x60020000 in declaration order. Because the interface is
    /// dual, the declaration order must also match the COM vtable, so a new member belongs at the
    /// end with the next DispId.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("000C171C-0000-0000-C000-000000000046")]
    [ComVisible(true)]
    public interface IFillFormat
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020000)]
        void OneColorGradient([In] int Style, [In] int Variant, [In] float Degree);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020001)]
        void TwoColorGradient([In] int Style, [In] int Variant);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020002)]
        void PresetTextured([In] int PresetTexture);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020003)]
        void Solid();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020004)]
        void Patterned([In] int Pattern);
        /// <summary>
        /// All four arguments are marshaled as VARIANTs, so the COM side decides which types and
        /// combinations are valid.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020005)]
        void UserPicture([In, MarshalAs(UnmanagedType.Struct)] object PictureFile, [In, MarshalAs(UnmanagedType.Struct)] object PictureFormat, [In, MarshalAs(UnmanagedType.Struct)] object PictureStackUnit, [In, MarshalAs(UnmanagedType.Struct)] object PicturePlacement);
        /// <summary>
        /// The marshaler converts the .NET string to a BSTR for the call and frees it afterwards.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020006)]
        void UserTextured([In, MarshalAs(UnmanagedType.BStr)] string TextureFile);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60020007)]
        void PresetGradient([In] int Style, [In] int Variant, [In] int PresetGradientType);

        /// <summary>
        /// Both color properties return interface pointers of the same type, and neither has a
        /// setter on this interface.
        /// </summary>
        [DispId(0x60020008)]
        MoJd6DhmpCyeMUtCZV9.ColorFormat BackColor { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x60020008)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get; }
        [DispId(0x60020009)]
        MoJd6DhmpCyeMUtCZV9.ColorFormat ForeColor { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x60020009)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get; }
        [DispId(0x6002000a)]
        int GradientColorType { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6002000a)]
            get; }
        [DispId(0x6002000b)]
        float GradientDegree { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6002000b)]
            get; }
        [DispId(0x6002000c)]
        int GradientStyle { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6002000c)]
            get; }
        [DispId(0x6002000d)]
        int GradientVariant { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6002000d)]
            get; }
        [DispId(0x6002000e)]
        int Pattern { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6002000e)]
            get; }
        [DispId(0x6002000f)]
        int PresetGradientType { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x6002000f)]
            get; }
        [DispId(0x60020010)]
        int PresetTexture { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x60020010)]
            get; }
        /// <summary>
        /// The BSTR returned by COM is copied into a .NET string by the marshaler and then freed.
        /// </summary>
        [DispId(0x60020011)]
        string TextureName { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x60020011)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get; }
        [DispId(0x60020012)]
        int TextureType { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x60020012)]
            get; }
        [DispId(0x60020013)]
        int Type { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x60020013)]
            get; }
        /// <summary>
        /// Visible is typed int rather than bool, so the COM side's integer values for true and
        /// false pass through unchanged in both directions.
        /// </summary>
        [DispId(0x60020014)]
        int Visible { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x60020014)]
            get; [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x60020014)]
            [param: In]
            set; }
    }
}
