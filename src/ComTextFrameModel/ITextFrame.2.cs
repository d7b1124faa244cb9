/*
 * Declares a dual COM interface over a text frame object: margins, orientation, anchoring, path,
 * warp and word-art formats, wrapping and auto-size are read-write, while the 3-D format,
 * text-presence flag, text range, column layout and ruler are read-only, and DeleteText is the one
 * method. With no InterfaceType attribute the interface is treated as dual, so early-bound calls
 * use vtable slots assigned in declaration order after IDispatch's. Inserting, removing or
 * reordering members shifts every later slot and sends calls to the wrong native function.
 */
namespace ComTextFrameModel
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using TextRangeInterop;

    /// <summary>
    /// FHidden keeps the interface out of type library browsers; the GUID is the IID requested
    /// through QueryInterface when a COM object is cast to this type, so changing it makes that
    /// cast fail.
    /// </summary>
    [ComImport, ComVisible(true), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), Guid("000C0398-0000-0000-C000-000000000046")]
    public interface ITextFrame : IOfficeObject
    {
        /// <summary>
        /// The application object comes back as a raw IDispatch pointer typed as object, so callers
        /// cast it or use it late-bound.
        /// </summary>
        [DispId(1610743808)]
        object Application
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1610743808)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        [DispId(1610743809)]
        int Creator
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1610743809)]
            get;
        }

        [DispId(1)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// Each accessor of a read-write property takes its own vtable slot in the order written,
        /// getter before setter, while both share the one DispId that late-bound callers use.
        /// </summary>
        [DispId(100)]
        float MarginBottom
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(100)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(100)]
            [param: In]
            set;
        }

        [DispId(101)]
        float MarginLeft
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(101)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(101)]
            [param: In]
            set;
        }

        [DispId(102)]
        float MarginRight
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(102)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(102)]
            [param: In]
            set;
        }

        [DispId(103)]
        float MarginTop
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(103)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(103)]
            [param: In]
            set;
        }

        [DispId(104)]
        TextOrientation Orientation
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(104)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(104)]
            [param: In]
            set;
        }

        [DispId(105)]
        HorizontalAnchorType HorizontalAnchor
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(105)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(105)]
            [param: In]
            set;
        }

        [DispId(106)]
        VerticalAnchorType VerticalAnchor
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(106)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(106)]
            [param: In]
            set;
        }

        [DispId(107)]
        PathFormatType PathFormat
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(107)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(107)]
            [param: In]
            set;
        }

        [DispId(108)]
        WarpFormatType WarpFormat
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(108)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(108)]
            [param: In]
            set;
        }

        [DispId(109)]
        WordArtFormatType WordArtformat
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(109)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(109)]
            [param: In]
            set;
        }

        [DispId(110)]
        IFlagValue WordWrap
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(110)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(110)]
            [param: In]
            set;
        }

        [DispId(111)]
        AutoSizeMode AutoSize
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(111)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(111)]
            [param: In]
            set;
        }

        /// <summary>
        /// ThreeD, TextRange, Column and Ruler have no setter: each returns a COM interface pointer
        /// wrapped for managed use, and changes are made through the returned object.
        /// </summary>
        [DispId(112)]
        IThreeDFormat ThreeD
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(112)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(113)]
        IFlagValue HasText
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(113)]
            get;
        }

        [DispId(114)]
        ITextRange TextRange
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(114)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(115)]
        ITextLayout Column
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(115)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(116)]
        IRuler Ruler
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(116)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Without PreserveSig, a failing HRESULT from the native call is raised as a managed
        /// exception instead of being returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(117)]
        void DeleteText();
    }
}
