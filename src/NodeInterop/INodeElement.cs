/*
 * Declares an imported dual COM interface for a node element, extending IOfficeObject, that
 * exposes its application, creator, parent, name, node, text, item kind and error code as
 * read-only properties and can delete the element.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NodeInterop
{
    /// <summary>
    /// COM interop maps vtable slots from declaration order, so members here must not be reordered,
    /// inserted in the middle or removed.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("000CDB0E-0000-0000-C000-000000000046")]
    [ComVisible(true)]
    public interface INodeElement : IOfficeObject
    {
        /// <summary>
        /// Application and Creator use one DispId block and the remaining members use another;
        /// late-bound callers look up members by these exact ids.
        /// </summary>
        [DispId(1610743808)]
        object Application
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610743808)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        [DispId(1610743809)]
        int Creator
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610743809)]
            get;
        }
        [DispId(1610809344)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809344)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        [DispId(1610809345)]
        string Name
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809345)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(1610809346)]
        INode Node
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809346)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(1610809347)]
        string Text
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809347)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(1610809348)]
        ItemKind Type
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809348)]
            get;
        }

        /// <summary>
        /// Delete sits between the Type and ErrorCode getters, so its vtable slot comes before
        /// ErrorCode's.
        /// </summary>
        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Delete();
        [DispId(1610809350)]
        int ErrorCode
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1610809350)]
            get;
        }
    }
}
