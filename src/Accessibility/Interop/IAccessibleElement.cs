/*
 * Gives managed code a typed view of an existing COM interface for reading an element's or a
 * child's text, role, state, location and neighbours, and for selecting it, invoking its default
 * action or setting its name and value. Most members take an optional varChild VARIANT that says
 * which child is meant. The runtime forwards each call to the COM object. With no InterfaceType
 * attribute the interface is dual, so member order here must match the COM slot order after
 * IDispatch's, and each DispId must match for late-bound callers.
 */
namespace Accessibility.Interop {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport makes the Guid the interface id the runtime asks a COM object for when a wrapper
    /// is cast to this type, so changing it makes those casts fail.
    /// </summary>
    [ComImport()]
    [Guid("618736E0-3C3D-11CF-810C-00AA00389B71")]
    [TypeLibType(4176)]
    [ComVisible(true)]
    public interface IAccessibleElement {
        
        /// <summary>
        /// The returned BSTR is converted to a string by the marshaler. set_accName reuses DispId
        /// -5003, so late-bound callers reach the getter and the setter through one property id.
        /// </summary>
        [DispId(-5003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [TypeLibFunc(1088)]
        [SpecialName()]
        string get_accName([Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varChild);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [TypeLibFunc(1088)]
        [SpecialName()]
        [DispId(-5004)]
        string get_accValue([Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varChild);
        
        [DispId(-5005)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [TypeLibFunc(1088)]
        [SpecialName()]
        string get_accDescription([Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varChild);
        
        /// <summary>
        /// Role and state come back as VARIANTs boxed into object rather than as strings, so the
        /// boxed value's type has to be checked before unboxing.
        /// </summary>
        [DispId(-5006)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [TypeLibFunc(1088)]
        [SpecialName()]
        object get_accRole([Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varChild);
        
        [DispId(-5007)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [TypeLibFunc(1088)]
        [SpecialName()]
        object get_accState([Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varChild);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [TypeLibFunc(1088)]
        [SpecialName()]
        [DispId(-5008)]
        string get_accHelp([Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varChild);
        
        /// <summary>
        /// The int is the method's real return value and the help file name comes back through the
        /// out parameter; failing HRESULTs still surface as exceptions because PreserveSig is not
        /// set.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(1088)]
        [SpecialName()]
        [DispId(-5009)]
        int get_accHelpTopic([MarshalAs(UnmanagedType.BStr)] out string pszHelpFile, [Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varChild);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [TypeLibFunc(1088)]
        [SpecialName()]
        [DispId(-5010)]
        string get_accKeyboardShortcut([Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varChild);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [TypeLibFunc(1088)]
        [SpecialName()]
        [DispId(-5013)]
        string get_accDefaultAction([Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varChild);
        
        [DispId(-5014)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(1088)]
        void accSelect([In()] int flagsSelect, [Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varChild);
        
        /// <summary>
        /// The rectangle comes back through four out ints, left and top then width and height,
        /// rather than as a returned struct.
        /// </summary>
        [DispId(-5015)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(1088)]
        void accLocation([Out()] out int pxLeft, [Out()] out int pyTop, [Out()] out int pcxWidth, [Out()] out int pcyHeight, [Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varChild);
        
        /// <summary>
        /// navDir is a raw int, so the caller supplies the direction constant itself; the result is
        /// boxed in an object VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [TypeLibFunc(1088)]
        [DispId(-5016)]
        object accNavigate([In()] int navDir, [Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varStart);
        
        /// <summary>
        /// Unlike most members, this one takes a point as two ints and no varChild; whatever is hit
        /// comes back boxed in an object VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [TypeLibFunc(1088)]
        [DispId(-5017)]
        object accHitTest([In()] int xLeft, [In()] int yTop);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(1088)]
        [DispId(-5018)]
        void accDoDefaultAction([Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varChild);
        
        /// <summary>
        /// Both setters sit after every other member, so inserting a member above them would shift
        /// their COM slots. varChild comes first and the new value second.
        /// </summary>
        [DispId(-5003)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(1088)]
        [SpecialName()]
        void set_accName([Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varChild, [Optional()] [MarshalAs(UnmanagedType.BStr)] [In()] string pszName);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(1088)]
        [SpecialName()]
        [DispId(-5004)]
        void set_accValue([Optional()] [MarshalAs(UnmanagedType.Struct)] [In()] object varChild, [Optional()] [MarshalAs(UnmanagedType.BStr)] [In()] string pszValue);
    }
}
