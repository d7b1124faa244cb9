/*
 * Wraps a COM collection object. The extern members have no body, so the runtime forwards each
 * call to the COM class registered under the Guid below, and entries come back as IComponent
 * interface pointers.
 */
using System;
using System.Collections;
using System.ComponentModel;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ComponentCollections
{
    /// <summary>
    /// ClassInterfaceType.None generates no class interface, so COM clients see only the listed
    /// interfaces, and DefaultMember makes Item the default member.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComVisible(true)]
    [DefaultMember("Item")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FHidden)]
    [Guid("BE39F3D6-1B13-11D0-887F-00A0C90F2744")]
    [ComImport]
    public class ComponentCollection : c0OpM98kve6mFxUIgNUT.IComponentCollectionBase, G2JZHD8kIGfl2NmmlVBH.IComponentEnumerable, IEnumerable
    {
        /// <summary>
        /// The index is marshaled as a VARIANT, so the COM side decides which index types it
        /// accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern IComponent Item([In][MarshalAs(UnmanagedType.Struct)] object index);
        /// <summary>
        /// DispId -4 marks the COM enumerator, and the custom marshaler turns its IEnumVARIANT into
        /// an IEnumerator so that foreach works.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(-4)]
        public virtual extern IEnumerator GetEnumerator();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        public virtual extern void Remove([In][MarshalAs(UnmanagedType.Interface)] IComponent Component);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(12)]
        public virtual extern IComponent Add([In] ComponentKind ComponentType);
        [DispId(13)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern IComponent Import([MarshalAs(UnmanagedType.BStr)][In] string FileName);
    }
}
