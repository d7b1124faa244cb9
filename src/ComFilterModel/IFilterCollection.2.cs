/*
 * Declares a late-bound COM view of filter state: an on flag, two criteria values, a readable and
 * settable operator, a count, and application, creator and parent back-references. Every call goes
 * through IDispatch::Invoke keyed by the DispId attributes, so those numbers must match the ones
 * the COM object uses, while member order plays no part in binding.
 */
namespace ComFilterModel
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport makes the runtime wrap an existing COM object instead of letting managed code
    /// implement the interface, and the GUID is the IID requested when a COM object is cast to this
    /// type.
    /// </summary>
    [ComImport, ComVisible(true), Guid("00024434-0000-0000-C000-000000000046"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IFilterCollection
    {
        [DispId(148)]
        IApplicationHost Application
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(148)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(149)]
        CreatorCode Creator
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(149)]
            get;
        }

        [DispId(150)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(150)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        [DispId(1618)]
        bool IsOn
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(1618)]
            get;
        }

        /// <summary>
        /// Comes back as a VARIANT unwrapped to whatever managed type it holds, so callers must
        /// check the runtime type before casting; Criteria2 behaves the same way.
        /// </summary>
        [DispId(796)]
        object Criteria1
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(796)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        [DispId(2641)]
        IFilterOperator _Operator
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2641), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable | TypeLibFuncFlags.FHidden)]
            get;
        }

        [DispId(798)]
        object Criteria2
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(798)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        /// <summary>
        /// Getter and setter share DispId 797 because COM treats a property as one dispatch member,
        /// invoked either as property-get or property-put.
        /// </summary>
        [DispId(797)]
        IFilterOperator Operator
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(797)]
            get;
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(797)]
            [param: In]
            set;
        }

        [DispId(118)]
        int Count
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(118)]
            get;
        }
    }
}
