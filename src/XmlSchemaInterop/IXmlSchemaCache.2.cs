/*
 * Declares a COM interface over a collection of CustomXmlPart objects. Parts are added from XML
 * text and looked up by ID or by namespace URI. The collection is walked with foreach through a
 * COM enumerator that the runtime adapts.
 */
namespace XmlSchemaInterop
{
    using XmlDocumentEvents;
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComVisible(true), ComImport, Guid("000CDB09-0000-0000-C000-000000000046"), TypeLibType(0x10d0)]
    public interface IXmlSchemaCache : IOfficeObject, IEnumerable
    {
        /// <summary>
        /// Both arguments may be omitted: XML then defaults to an empty string, and
        /// SchemaCollection is passed as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CustomXmlPart Add([In, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] string XML, [In, Optional, MarshalAs(UnmanagedType.Struct)] object SchemaCollection);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CustomXmlPart SelectByID([In, MarshalAs(UnmanagedType.BStr)] string Id);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CustomXmlNodeList SelectByNamespace([In, MarshalAs(UnmanagedType.BStr)] string NamespaceURI);
        /// <summary>
        /// DispId -4 marks the standard COM enumerator member. The custom marshaler wraps the
        /// returned IEnumVARIANT as an IEnumerator, and new hides the inherited IEnumerable method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }
}
