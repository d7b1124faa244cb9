/*
 * Dispatch-only COM callback that receives the name of a changed font property as a BSTR; because
 * calls go through IDispatch, DispId 9, not member order, must match the caller.
 */
namespace Interop.FontEvents {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    [ComImport()]
    [Guid("4EF6100A-AF88-11D0-9846-00C04FC29993")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(4112)]
    [ComVisible(true)]
    public interface IFontChangedListener {
        [DispId(9)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void FontChanged([In()] [MarshalAs(UnmanagedType.BStr)] string PropertyName);
    }
}
