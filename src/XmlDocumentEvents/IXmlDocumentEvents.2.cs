/*
 * Declares a COM dispatch interface through which unmanaged code raises notifications carrying the
 * affected CustomXmlPart, matched to handlers by dispatch ID rather than by method name.
 */
namespace XmlDocumentEvents
{

    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, ComVisible(true), TypeLibType(0x1010), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("000CDB0B-0000-0000-C000-000000000046")]
    public interface IXmlDocumentEvents
    {
        /// <summary>
        /// Each part arrives as a COM interface pointer, and changing a DispId breaks the link to
        /// the event it receives.
        /// </summary>
        [DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PartAfterAdd([In, MarshalAs(UnmanagedType.Interface)] CustomXmlPart NewPart);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        void PartBeforeDelete([In, MarshalAs(UnmanagedType.Interface)] CustomXmlPart OldPart);
        [DispId(3), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PartAfterLoad([In, MarshalAs(UnmanagedType.Interface)] CustomXmlPart Part);
    }
}
