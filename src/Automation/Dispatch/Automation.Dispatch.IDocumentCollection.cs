/*
 * Describes a document collection that the runtime reaches only through IDispatch. Each call goes
 * by DispId, so the order of members here does not matter, but each DispId must match the
 * server's. Items are fetched by a VARIANT index through Item or the default indexer, created by
 * Add or AddFromFile, and enumerated with foreach.
 */
namespace Automation.Dispatch
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;

    [ComImport, Guid("00024486-0000-0000-C000-000000000046"), ComVisible(true), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface IDocumentCollection
    {
        /// <summary>
        /// Item and the indexer below fetch the same element type under different DispIds. The
        /// index travels as a VARIANT, so the caller may pass a number or a string, and the server
        /// decides which it accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0xaa)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IDocumentItem Item([In, MarshalAs(UnmanagedType.Struct)] object Index);

        /// <summary>
        /// Name and Description go as BSTR strings, while ConnectionString and CommandText go as
        /// VARIANTs and keep the type the caller chose. The trailing lCmdtype is flagged Optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0xb5)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IDocumentItem Add([In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.BStr)] string Description, [In, MarshalAs(UnmanagedType.Struct)] object ConnectionString, [In, MarshalAs(UnmanagedType.Struct)] object CommandText, [MarshalAs(UnmanagedType.Struct), In, Optional] object lCmdtype);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0xa8c)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IDocumentItem AddFromFile([In, MarshalAs(UnmanagedType.BStr)] string Filename);
        [DispId(150)]
        object Parent { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(150)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// IndexerName _Default sets the compiled property name. DispId 0 makes this the member
        /// that late-bound callers reach without naming one.
        /// </summary>
        [DispId(0), IndexerName("_Default")]
        IDocumentItem this[[In, MarshalAs(UnmanagedType.Struct)] object Index] { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// DispId -4 is the COM new-enum slot, and the marshaler turns the returned IEnumVARIANT
        /// into an IEnumerator. The interface does not extend IEnumerable, but foreach still binds
        /// to this public GetEnumerator by pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))]
        IEnumerator GetEnumerator();
        [DispId(0x94)]
        IApplicationHost Application { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x94)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x95)]
        CreatorCode Creator { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x95)] get; }

        [DispId(0x76)]
        int Count { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x76)] get; }
    }
}
