/*
 * Declares a COM interface for a mail message object in an unmanaged host. It exposes delivery
 * options, subject, message, recipients and status tracking to managed callers. Values that can
 * hold more than one type cross as VARIANTs and surface as object, so callers must check or cast
 * them after each get.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Mail.Interop
{
    [ComImport]
    [ComVisible(true)]
    [Guid("000208AA-0001-0000-C000-000000000046")]
    [TypeLibType(4112)]
    public interface IMailMessage
    {
        [DispId(148)]
        IApplicationHost Application { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(149)]
        CreatorCode Creator { [MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(150)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        [DispId(955)]
        DeliveryOptions Delivery { [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// UnmanagedType.Struct on an object maps it to a VARIANT, so the setter passes any value
        /// the runtime can wrap in one. The same marshaling applies to Subject, the indexer and the
        /// result of Reset.
        /// </summary>
        [DispId(954)]
        object Message { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [param: In] [param: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// IndexerName makes this indexer appear as a property named Recipients to other .NET
        /// languages. Its index also travels as a VARIANT and is marked optional for COM, in both
        /// the getter and the setter.
        /// </summary>
        [IndexerName("Recipients")]
        [DispId(952)]
        object this[[Optional] [MarshalAs(UnmanagedType.Struct)] [In] object Index] { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [param: In] [param: Optional] [param: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Reset();

        [DispId(956)]
        bool ReturnWhenDone { [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(958)]
        MessageStatus Status { [MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(953)]
        object Subject { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [param: In] [param: MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(957)]
        bool TrackStatus { [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall)] set; }
    }
}
