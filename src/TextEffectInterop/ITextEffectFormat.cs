/*
 * Declares the COM interface for a text effect's formatting, with read-only links to its owners
 * and read-write settings for alignment, font, preset shape, preset effect, text and tracking. The
 * runtime implements every member itself, forwarding each call to the underlying COM object.
 * Nothing runs on the managed side.
 */
namespace TextEffectInterop
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// With ComImport and no InterfaceType attribute, the runtime treats the interface as dual.
    /// Early-bound calls use vtable slots in declaration order, while the DispIds serve late-bound
    /// callers, so both must keep matching the COM definition.
    /// </summary>
    [ComImport, TypeLibType(0x10c0), ComVisible(true), Guid("000209CF-0000-0000-C000-000000000046")]
    public interface ITextEffectFormat
    {
        /// <summary>
        /// Application, Creator and Parent have only getters. Parent is marshalled as IDispatch, so
        /// callers receive a plain object and must cast it or late-bind to reach its members.
        /// </summary>
        [DispId(1000)]
        IApplication Application { [DispId(1000), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(1001)]
        int Creator { [DispId(1001), MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(1)]
        object Parent { [DispId(1), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        /// <summary>
        /// Every setter marks its value In, so it is marshalled to the COM object only and never
        /// copied back.
        /// </summary>
        [DispId(100)]
        TextAlignment Alignment { [DispId(100), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(100), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// The font and character flags use IFlagValue rather than bool, so their getters return
        /// that type and their setters expect it.
        /// </summary>
        [DispId(101)]
        IFlagValue FontBold { [DispId(101), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(101), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(102)]
        IFlagValue FontItalic { [DispId(102), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(102), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// FontName and Text cross as BSTRs, which the marshaller converts to and from managed
        /// strings on each call.
        /// </summary>
        [DispId(103)]
        string FontName { [DispId(103), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(103), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(104)]
        float FontSize { [DispId(104), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(104), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(105)]
        IFlagValue KernedPairs { [DispId(105), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(105), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(106)]
        IFlagValue NormalizedHeight { [DispId(106), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(106), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(107)]
        ShapePreset PresetShape { [DispId(107), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(107), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(108)]
        WordArtFormatType PresetTextEffect { [DispId(108), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(108), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(109)]
        IFlagValue RotatedChars { [DispId(109), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(109), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        [DispId(110)]
        string Text { [DispId(110), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(110), MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// Moving, adding or removing a property shifts the vtable slot of every member declared
        /// after it.
        /// </summary>
        [DispId(111)]
        float Tracking { [DispId(111), MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(111), MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// The type library puts it after every property, so it takes the last vtable slot; keep it
        /// here when tidying.
        /// </summary>
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall)]
        void ToggleVerticalText();
    }
}
