/*
 * Declares a COM interface that lets managed code read and set the width, shading, alignment and
 * width unit of a layout object held by an unmanaged host. It also gives read-only links back to
 * that object's application, creator value and parent. Each member call goes through the runtime's
 * COM interop to the native object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Layout.Interop
{
    /// <summary>
    /// Keep the members in their declared order. The runtime maps them to COM vtable slots in that
    /// order, so inserting or moving a member sends calls to the wrong native method.
    /// </summary>
    [ComImport]
    [TypeLibType(4288)]
    [Guid("000209DE-0000-0000-C000-000000000046")]
    [ComVisible(true)]
    public interface IFrameLayout
    {
        [DispId(1000)]
        IApplication Application { [DispId(1000)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(1001)]
        int Creator { [DispId(1001)] [MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(1002)]
        object Parent { [DispId(1002)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        [DispId(2)]
        float PercentWidth { [DispId(2)] [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [DispId(2)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(3)]
        bool NoShade { [DispId(3)] [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [DispId(3)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(4)]
        CellAlignment Alignment { [DispId(4)] [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [DispId(4)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(5)]
        WidthUnit WidthType { [DispId(5)] [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [DispId(5)] [MethodImpl(MethodImplOptions.InternalCall)] set; }
    }
}
