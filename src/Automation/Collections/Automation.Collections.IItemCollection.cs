/*
 * Describes an item collection implemented by a COM object. Because it is imported with ComImport
 * and no InterfaceType attribute, it is dual and the runtime calls it through a vtable laid out in
 * declaration order, so its members must keep their order. Callers enumerate it, read Count, or
 * index it by integer.
 */
namespace Automation.Collections
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;

    [ComImport, ComVisible(true), Guid("E2E8A400-0615-427D-ADCC-CAD39FFEBD42"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    public interface IItemCollection : IEnumerable
    {
        /// <summary>
        /// DispId -4 is the COM new-enum member. The marshaler wraps the returned IEnumVARIANT as
        /// an IEnumerator, and the new modifier hides IEnumerable's version so that foreach reaches
        /// this one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(EnumeratorToEnumVariantMarshaler))]
        new IEnumerator GetEnumerator();
        [DispId(2)]
        int Count { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)] get; }
        [DispId(0x3e8)]
        IApplication Application { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e8)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x3e9)]
        int Creator { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e9)] get; }

        [DispId(0x3ea)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3ea)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        /// <summary>
        /// DispId 0 makes the indexer the default member, so late-bound callers can write
        /// collection(i) without naming a property.
        /// </summary>
        [DispId(0)]
        ItemRecord this[[In] int Index] { [MethodImpl(MethodImplOptions.InternalCall), DispId(0)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }
}
