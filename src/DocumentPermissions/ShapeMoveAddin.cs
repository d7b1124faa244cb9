/*
 * Declares two COM interop interfaces through which managed code drives unmanaged objects: a
 * permission collection carrying users, policy, licensing and author settings, and a named item
 * linked to a range. ComImport with a Guid binds each interface to the unmanaged interface of that
 * identifier. DispId values name each member for late-bound IDispatch callers. Strings cross as
 * BSTRs and untyped arguments as VARIANTs, as each MarshalAs states.
 */
using System;
using DocumentPermissions;
using NamedRanges;
using CryptoTransforms;
using DrawingShapes;

namespace DocumentPermissions
{
    /// <summary>
    /// No InterfaceType is given, so the interface is dual and early-bound calls go to vtable slots
    /// in declaration order; reordering, inserting or removing a member here moves every later call
    /// onto the wrong slot.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.Guid("000C0376-0000-0000-C000-000000000046")]
    [System.Runtime.InteropServices.TypeLibType(4288)]
    [System.Runtime.InteropServices.ComVisible(true)]
    public interface IPermissionCollection : IOfficeObject, System.Collections.IEnumerable
    {
        [System.Runtime.InteropServices.DispId(1610743808)]
        object Application { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] get; }

        [System.Runtime.InteropServices.DispId(1610743809)]
        int Creator { get; }

        /// <summary>
        /// DispId 0 makes the indexer the default member, so late-bound callers that index the
        /// object directly reach it; Index is marshaled as a VARIANT, so any value a VARIANT can
        /// hold may be passed.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)]
        IPermission this[[System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index] { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] get; }

        [System.Runtime.InteropServices.DispId(1)]
        int Count { get; }

        /// <summary>
        /// Each accessor repeats the property's DispId so the getter and setter dispatch to the
        /// same member; [In] on the setter marks the value as passed into the call only.
        /// </summary>
        [System.Runtime.InteropServices.DispId(2)]
        bool EnableTrustedBrowser
        {
            [System.Runtime.InteropServices.DispId(2)]
            get;
            [System.Runtime.InteropServices.DispId(2)]
            [param: System.Runtime.InteropServices.In]
            set;
        }

        /// <summary>
        /// UserId travels as a BSTR; Permission and ExpirationDate are optional VARIANTs, so C#
        /// callers may leave them out and Type.Missing is sent in their place. The result comes
        /// back as an IPermission interface pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispId(3)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        IPermission Add([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string UserId, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Permission, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object ExpirationDate);

        [System.Runtime.InteropServices.DispId(4)]
        void ApplyPolicy([System.Runtime.InteropServices.In, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);

        [System.Runtime.InteropServices.DispId(5)]
        object Parent { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// RemoveAll does not use PreserveSig, so a failing HRESULT from the unmanaged side reaches
        /// managed code as an exception rather than a return value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(6)]
        void RemoveAll();

        [System.Runtime.InteropServices.DispId(7)]
        bool Enabled
        {
            [System.Runtime.InteropServices.DispId(7)]
            get;
            [System.Runtime.InteropServices.DispId(7)]
            [param: System.Runtime.InteropServices.In]
            set;
        }

        /// <summary>
        /// The MarshalAs on both the getter and the setter keeps reads and writes of this string as
        /// BSTRs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(8)]
        string RequestPermissionURL
        {
            [System.Runtime.InteropServices.DispId(8)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispId(8)]
            [param: System.Runtime.InteropServices.In]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// PolicyName and PolicyDescription have only getters, so assigning them from C# does not
        /// compile.
        /// </summary>
        [System.Runtime.InteropServices.DispId(9)]
        string PolicyName
        {
            [System.Runtime.InteropServices.DispId(9)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }

        [System.Runtime.InteropServices.DispId(10)]
        string PolicyDescription
        {
            [System.Runtime.InteropServices.DispId(10)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }

        [System.Runtime.InteropServices.DispId(11)]
        bool StoreLicenses
        {
            [System.Runtime.InteropServices.DispId(11)]
            get;
            [System.Runtime.InteropServices.DispId(11)]
            [param: System.Runtime.InteropServices.In]
            set;
        }

        [System.Runtime.InteropServices.DispId(12)]
        string DocumentAuthor
        {
            [System.Runtime.InteropServices.DispId(12)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispId(12)]
            [param: System.Runtime.InteropServices.In]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        [System.Runtime.InteropServices.DispId(13)]
        bool PermissionFromPolicy { get; }

        /// <summary>
        /// DispId -4 is the standard enumerator dispatch id; the custom marshaler wraps the
        /// returned IEnumVARIANT as an IEnumerator, which is what lets foreach walk the collection.
        /// FNonBrowsable keeps the member out of object browsers.
        /// </summary>
        [System.Runtime.InteropServices.DispId(-4)]
        [System.Runtime.InteropServices.TypeLibFunc(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        System.Collections.IEnumerator GetEnumerator();
    }
}

namespace NamedRanges
{
    /// <summary>
    /// A separate COM interface with its own identifier; like the collection above, its members
    /// must stay in the unmanaged vtable order.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.Guid("0002093F-0000-0000-C000-000000000046")]
    [System.Runtime.InteropServices.ComVisible(true)]
    [System.Runtime.InteropServices.TypeLibType(4288)]
    public interface INamedItem
    {
        /// <summary>
        /// Application comes back as a typed IApplication pointer. Parent is returned as an untyped
        /// IDispatch object that callers must cast or call late-bound.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1000)]
        IApplication Application { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] get; }

        [System.Runtime.InteropServices.DispId(1001)]
        int Creator { get; }

        [System.Runtime.InteropServices.DispId(1002)]
        object Parent { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// Range and Reference both return IRange; Reference's getter repeats DispId 5 along with
        /// its own MarshalAs.
        /// </summary>
        [System.Runtime.InteropServices.DispId(4)]
        IRange Range { [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] get; }

        [System.Runtime.InteropServices.DispId(5)]
        IRange Reference
        {
            [System.Runtime.InteropServices.DispId(5)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        [System.Runtime.InteropServices.DispId(6)]
        int Index { get; }

        [System.Runtime.InteropServices.DispId(10)]
        void Delete();
    }
}
