/*
 * Declares a COM interface through which managed code reads a host window's application object,
 * creator code and parent, and reads or sets its visibility. Because it is marked ComImport, the
 * runtime supplies each member by forwarding the call to the underlying COM object, so the
 * dispatch IDs must match that object's type library.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
namespace HostWindowInterop{
    [ComImport, Guid("B9F1A4E2-0D0A-43B7-8495-139E7ACBD840")]
    [ComVisible(true)]
    [TypeLibType(4288)]
    public interface IHostWindow    {
        [DispId(1000)]
        aB29w4kFEKvaY2tFqe0R.IApplication Application
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1000)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(1001)]
        int Creator
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1001)]
            get;
        }
        
        [DispId(1002)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1002)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        [DispId(1003)]
        bool Visible
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1003)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1003)]
            [param: In]
            set;
        }
    }
}
