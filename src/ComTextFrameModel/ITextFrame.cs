/*
 * Describes a dual COM text-frame object. Early-bound calls go through vtable slots in declaration
 * order, while late-bound callers use the DispIds. Most properties are read-write margins, anchors
 * and formatting enums. Child objects such as the 3-D format, text range, column layout and ruler
 * come back as interface pointers, and DeleteText is the only method. Every accessor carries
 * InternalCall with no body, so the runtime's COM interop layer supplies the implementation and
 * turns a failing HRESULT into a thrown exception.
 */
namespace ComTextFrameModel
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    #pragma warning disable 1591

    /// <summary>
    /// No ComInterfaceType is set, so the default dual layout applies: each getter and setter takes
    /// the next vtable slot in the order written. Inserting, removing or reordering a member shifts
    /// every later slot and sends calls to the wrong native function.
    /// </summary>
    [ComImport, ComVisible(true), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FHidden), Guid("000C0398-0000-0000-C000-000000000046")]
    public interface ITextFrame : IOfficeObject
    {
        [DispId(0x60020000)]
        object Application
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020000)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        [DispId(0x60020001)]
        int Creator
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020001)]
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
        /// Each margin is a get/set pair and so uses two consecutive slots, getter first; the value
        /// passes as a plain float with no conversion in this layer.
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

        [DispId(0x68)]
        TextOrientation Orientation
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68)]
            [param: In]
            set;
        }

        [DispId(0x69)]
        HorizontalAnchorType HorizontalAnchor
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x69)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x69)]
            [param: In]
            set;
        }

        [DispId(0x6a)]
        VerticalAnchorType VerticalAnchor
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6a)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6a)]
            [param: In]
            set;
        }

        [DispId(0x6b)]
        PathFormatType PathFormat
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6b)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6b)]
            [param: In]
            set;
        }

        [DispId(0x6c)]
        WarpFormatType WarpFormat
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6c)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6c)]
            [param: In]
            set;
        }

        [DispId(0x6d)]
        WordArtFormatType WordArtformat
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6d)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6d)]
            [param: In]
            set;
        }

        /// <summary>
        /// WordWrap and HasText use IFlagValue rather than bool, so values come back in whatever
        /// form that type defines; HasText has no setter and so takes only one slot.
        /// </summary>
        [DispId(110)]
        IFlagValue WordWrap
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(110)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(110)]
            [param: In]
            set;
        }

        [DispId(0x6f)]
        AutoSizeMode AutoSize
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6f)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6f)]
            [param: In]
            set;
        }

        [DispId(0x70)]
        IThreeDFormat ThreeD
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x70)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(0x71)]
        IFlagValue HasText
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x71)]
            get;
        }

        /// <summary>
        /// Returned as an interface pointer wrapped in a runtime callable wrapper, which holds a
        /// COM reference to the child object until the wrapper is released or collected.
        /// </summary>
        [DispId(0x72)]
        ITextRange TextRange
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x72)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(0x73)]
        TableModel.ITextLayout Column
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x73)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(0x74)]
        IRuler Ruler
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x74)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// The only method and declared last, so it occupies the final slot; members added after it
        /// leave earlier slots intact.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x75)]
        void DeleteText();
    }

    #pragma warning restore 1591
}
