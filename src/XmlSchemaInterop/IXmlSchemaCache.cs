/*
 * Declares a COM interface, extending IOfficeObject and IEnumerable, that creates CustomXmlPart
 * objects from XML text with optional schemas, looks parts up by id or namespace, and enumerates
 * them.
 */
namespace XmlSchemaInterop
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(0x10d0), ComVisible(true), Guid("000CDB09-0000-0000-C000-000000000046")]
    public interface IXmlSchemaCache : IOfficeObject, System.Collections.IEnumerable
    {
        /// <summary>
        /// Callers may omit both arguments; SchemaCollection is marshaled as a VARIANT, so any
        /// object, or none, can be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)][return: MarshalAs(UnmanagedType.Interface)]
        CustomXmlPart Add([In, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] string XML, [In, MarshalAs(UnmanagedType.Struct), Optional] object SchemaCollection);
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]
        CustomXmlPart SelectByID([In, MarshalAs(UnmanagedType.BStr)] string Id);
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Interface)]
        CustomXmlNodeList SelectByNamespace([In, MarshalAs(UnmanagedType.BStr)] string NamespaceURI);
        /// <summary>
        /// DispId -4 is the standard COM enumeration member; the custom marshaler wraps the
        /// returned IEnumVARIANT as an IEnumerator so foreach works from .NET.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)][return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        System.Collections.IEnumerator GetEnumerator();
    }
}
