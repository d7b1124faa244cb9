/*
 * Declares the dispatch-only COM event interface whose three callbacks each receive the affected
 * CustomXmlPart as an interface pointer: after a part is added, before one is deleted, and after
 * one is loaded.
 */
namespace XmlDocumentEvents
{
    using XmlSchemaInterop;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Because this is an IDispatch interface, the event source calls each method through its
    /// DispId, so those numbers must match the source's, whatever the method order.
    /// </summary>
    [ComImport, ComVisible(true), TypeLibType(0x1010), Guid("000CDB0B-0000-0000-C000-000000000046"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IXmlDocumentEvents
    {
        [PreserveSig, MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(1)]
        void PartAfterAdd([In, MarshalAs(UnmanagedType.Interface)] CustomXmlPart NewPart);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2), PreserveSig]
        void PartBeforeDelete([In, MarshalAs(UnmanagedType.Interface)] CustomXmlPart OldPart);
        [DispId(3), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), PreserveSig]
        void PartAfterLoad([In, MarshalAs(UnmanagedType.Interface)] CustomXmlPart Part);
    }
}
