/*
 * Declares an imported dual COM interface whose members are all read-only properties: an
 * application object, an int Creator, a parent, and two objects that share one interface type.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ApplicationInterop
{
    [ComImport]
    [Guid("98DFBD12-96CB-4F07-90EA-749FF1D6B89D")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    [ComVisible(true)]
    public interface IApplicationObject
    {
        /// <summary>
        /// Late-bound IDispatch callers find each member by its DispId, so every id must match the
        /// type library.
        /// </summary>
        [DispId(100)]
        IApplication Application
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(100)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(101)]
        int Creator
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(101)]
            get;
        }
        /// <summary>
        /// Parent is marshalled as IDispatch, so callers get a late-bound object with no fixed
        /// managed type.
        /// </summary>
        [DispId(102)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(102)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        [DispId(103)]
        UGTK1Pk79nPKrKN98tyo.NePpMdk7A0swUiptRtg3 Element
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(103)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Sub returns the same interface type as Element but under a separate DispId.
        /// </summary>
        [DispId(104)]
        UGTK1Pk79nPKrKN98tyo.NePpMdk7A0swUiptRtg3 Sub
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(104)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }
}
