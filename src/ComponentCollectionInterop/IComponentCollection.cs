/*
 * Declares the managed view of a COM dual interface for a collection of components. Calls made
 * through it go to the native object via the runtime callable wrapper, not to managed code.
 * Components are fetched by index through the default member and enumerated through the standard
 * new-enum slot. They are added by kind, by imported file name or by ProgId, and each call returns
 * the resulting component interface. Declaration order fixes the vtable slots, so members must not
 * be reordered.
 */
namespace ComponentCollectionInterop
{
    using System.Collections;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), Guid("EEE0091C-E393-11D1-BB03-00C04FB6C4A6"), DefaultMember("Item"), ComVisible(true)]
    public interface IComponentCollection : IComponentsBase
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)] [return: MarshalAs(UnmanagedType.Interface)]
        IComponent Item([MarshalAs(UnmanagedType.Struct), In] object index);
        /// <summary>
        /// DispId -4 is the standard COM new-enum identifier. The custom marshaler presents the
        /// native IEnumVARIANT as an IEnumerator, which lets foreach walk the collection.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")] [MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        IEnumerator GetEnumerator();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
        void Remove([In, MarshalAs(UnmanagedType.Interface)] IComponent VBComponent);
        [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
        IComponent Add([In] ComponentKind ComponentType);
        [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        IComponent Import([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x19)] [return: MarshalAs(UnmanagedType.Interface)]
        IComponent AddCustom([In, MarshalAs(UnmanagedType.BStr)] string ProgId);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1a), TypeLibFunc(TypeLibFuncFlags.FHidden)] [return: MarshalAs(UnmanagedType.Interface)]
        IComponent AddMTDesigner([In] int index = 0);
    }
}
