/*
 * Declares a late-bound COM collection of document items. Callers read Count, Application, Creator
 * and Parent, create items from a file or from connection details, fetch one item by a VARIANT
 * index, and enumerate the items with foreach. As a pure dispinterface, every call is routed
 * through IDispatch::Invoke by its DispId, so the DispIds must match the server, while member
 * order does not matter. Each member carries the PreserveSig flag.
 */
#pragma warning disable CS0108

namespace Automation.Dispatch
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    // InterfaceIsIDispatch means no vtable is bound, so changing a DispId quietly calls a
    // different server member instead of failing.
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [Guid("00024486-0000-0000-C000-000000000046")]
    [ComVisible(true)]
    [ComImport]
#pragma warning disable CS0108
    public interface IDocumentCollection
    {
        //
        // Summary:
        //     Returns the top-level Application object. Read-only.
        //
        // Returns:
        //     Read-only. The top-level Application object.
        [DispId(148)]
        IApplicationHost Application { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)][DispId(148)][return: MarshalAs(UnmanagedType.Interface)] get; }
        //
        // Summary:
        //     Returns the creator of the object.
        //
        // Returns:
        //     The creator of the object.
        [DispId(149)]
        CreatorCode Creator { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)][DispId(149)] get; }
        //
        // Summary:
        //     Returns the parent object.
        //
        // Returns:
        //     The parent object.
        [DispId(150)]
        object Parent { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)][DispId(150)][return: MarshalAs(UnmanagedType.IDispatch)] get; }
        //
        // Summary:
        //     Returns the number of objects in a collection.
        //
        // Returns:
        //     A value, of type Integer, that represents the number of objects in the collection.
        [DispId(118)]
        int Count { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)][DispId(118)] get; }

#pragma warning restore CS0108

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(2700)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IDocumentItem AddFromFile([In][MarshalAs(UnmanagedType.BStr)] string Filename);
        /// <summary>
        /// ConnectionString, CommandText and lCmdtype are object parameters marshaled as VARIANTs,
        /// so any value the server accepts can be passed. lCmdtype is marked Optional, so C#
        /// callers may leave it out and Type.Missing is sent.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(181)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IDocumentItem Add([In][MarshalAs(UnmanagedType.BStr)] string Name, [In] [MarshalAs(UnmanagedType.BStr)] string Description, [In] [MarshalAs(UnmanagedType.Struct)] object ConnectionString, [In] [MarshalAs(UnmanagedType.Struct)] object CommandText, [In][Optional] [MarshalAs(UnmanagedType.Struct)] object lCmdtype);
        /// <summary>
        /// Index is a VARIANT, so how it is read is left to the server; this method has the same
        /// lookup signature as the default indexer below.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(170)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IDocumentItem Item([In][MarshalAs(UnmanagedType.Struct)] object Index);

#pragma warning disable CS0108

        /// <summary>
        /// IndexerName renames the indexer to _Default so it does not clash with the Item method
        /// above, since C# would otherwise name the indexer Item. DispId 0 makes it the default
        /// member.
        /// </summary>
        [IndexerName("_Default")]
        [DispId(0)]
        IDocumentItem this[[In] [MarshalAs(UnmanagedType.Struct)] object Index] { [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)][DispId(0)][TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)][return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// DispId -4 is the standard new-enumerator member; the custom marshaler wraps the returned
        /// IEnumVARIANT as an IEnumerator so foreach works.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        System.Collections.IEnumerator GetEnumerator();
    }
}
