/*
 * Declares a COM-imported collection interface, so a COM object cast to it is called directly for
 * its Count, its integer-indexed items and foreach enumeration. Warning 1591 is silenced for the
 * undocumented public members and restored after them.
 */
#pragma warning disable 1591

namespace ItemLists
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), Guid("000C0369-0000-0000-C000-000000000046"), ComVisible(true)]
    public interface IItemList : IOfficeObject, IEnumerable
    {
        [DispId(1610743808)]
        object Application { [DispId(1610743808), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        [DispId(1610743809)]
        int Creator { [MethodImpl(MethodImplOptions.InternalCall), DispId(1610743809)] get; }
        /// <summary>
        /// DispId 0 makes this the default member, so late-bound callers can index the list without
        /// naming it.
        /// </summary>
        [DispId(0)]
        IItem this[[In] int Index] { [DispId(0), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(4)]
        int Count { [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] get; }

        /// <summary>
        /// DispId -4 is the standard enumerator id; the marshaler wraps the returned COM enumerator
        /// as an IEnumerator, and new hides IEnumerable's method so foreach calls this one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }
}

#pragma warning restore 1591
