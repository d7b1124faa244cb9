/*
 * Declares COM interop interfaces so that managed code can call objects that live in an external
 * automation server. The runtime builds proxies for these objects from the attributes, so the
 * GUIDs, DispIds, marshaling directions and declaration order are the real contract. Interfaces
 * marked InterfaceIsIDispatch are called late-bound by DispId. The rest have no InterfaceType
 * attribute, so they default to dual, and early-bound calls go through vtable slots in declaration
 * order. Collections hand out item interfaces through default members, indexers and enumerators,
 * and most objects point back through Parent and Application getters that return further interop
 * types or raw IDispatch objects.
 */
namespace ComCollections {
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Pure dispatch interface, as the type library has it: every call goes through IDispatch by
    /// the DispIds shown, so the DispIds must match the server; declaration order sets no slots.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("000244A3-0000-0000-C000-000000000046")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.ComVisibleAttribute(true)]
    public interface IIndexedCollection {
        
        /// <summary>
        /// DispId 0 is DISPID_VALUE, the default member, so a default-property lookup on the object
        /// lands here. The index is marshaled as a VARIANT, which means any boxed number or string
        /// can be passed; which values the server accepts, and what it does with one it rejects, is
        /// decided on the server side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
        CollectionItem get__Default([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index);
        
        /// <summary>
        /// DispId -4 is DISPID_NEWENUM. The server returns an IEnumVARIANT, and
        /// EnumeratorToEnumVariantMarshaler wraps it as a managed IEnumerator, so MoveNext and
        /// Current step through the server's items one VARIANT at a time. Because this method
        /// returns IEnumerator, a foreach over a variable of this interface binds to it by pattern.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, Cus" +
            "tomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d" +
            "50a3a")]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
        System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// Read-only. The property and its getter carry the same DispId 118, and the two must stay
        /// equal, because the dispatch call is made with the accessor's id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(118)]
        int Count {
            [System.Runtime.InteropServices.DispIdAttribute(118)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.PreserveSigAttribute()]
            get;
        }
        
        /// <summary>
        /// The C# indexer is a separate dispatch member at DispId 170, distinct from the DispId 0
        /// default above. Both take a VARIANT index and return CollectionItem, but nothing here
        /// makes them return the same item for the same index; that is up to the server.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(170)]
        CollectionItem this[
            [System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index] {
            [System.Runtime.InteropServices.DispIdAttribute(170)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.PreserveSigAttribute()]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
    }
}
namespace ComFormattableObjects {
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Without an InterfaceType attribute this interface is dual. Early-bound calls go through the
    /// vtable slots that follow IDispatch's methods, in the order the members are declared below,
    /// so inserting or moving a member shifts every later slot. No member has PreserveSig, so a
    /// failing HRESULT from the server surfaces as a managed exception. FHidden only marks the type
    /// in type-library metadata.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("000208C3-0001-0000-C000-000000000046")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.ComVisibleAttribute(true)]
    public interface IFormattableObject {
        
        /// <summary>
        /// DispIds sit on these properties but not on their getters. On the vtable path they are
        /// not used at all; they only matter if the object is reached late-bound.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(110)]
        string Name {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// The getter returns an interface pointer, which the runtime wraps in a CellFormatting
        /// proxy.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(116)]
        CellFormatting Format {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// No MarshalAs is given, so the value comes back in the default marshaling for the
        /// CreatorCode type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(149)]
        CreatorCode Creator {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Application and Parent are separate slots. Application is typed as IApplicationHost,
        /// while Parent below comes back as an untyped IDispatch object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(148)]
        IApplicationHost Application {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Marshaled as IDispatch into a plain object, so callers must cast it or use late binding
        /// to reach the parent's members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(150)]
        object Parent {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// Returns the border settings as an interface pointer wrapped in a CellBorder proxy.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(128)]
        CellBorder Border {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Select and Delete carry no DispId and take the last two vtable slots, with Select first.
        /// Each returns a VARIANT converted to object, whose content is whatever the server puts
        /// there.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object Select();

        /// <summary>
        /// The last slot of the interface. Anything added after it gets a new slot and leaves the
        /// existing slots unchanged.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object Delete();
    }
}
namespace ComFormattableItems {
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// A pure dispinterface with the same member set as IFormattableObject. Here every call is
    /// resolved by DispId, so declaration order is irrelevant. The shared properties use the same
    /// DispIds as that interface (110, 116, 149, 148, 150, 128), and changing one without the other
    /// puts the two out of step.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("000208C2-0000-0000-C000-000000000046")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.ComVisibleAttribute(true)]
    public interface IFormattableElement {
        
        /// <summary>
        /// Each property here repeats its DispId on the getter, as the dispatch call uses the
        /// accessor's id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(110)]
        string Name {
            [System.Runtime.InteropServices.DispIdAttribute(110)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.PreserveSigAttribute()]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(116)]
        CellFormatting Format {
            [System.Runtime.InteropServices.DispIdAttribute(116)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.PreserveSigAttribute()]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(149)]
        CreatorCode Creator {
            [System.Runtime.InteropServices.DispIdAttribute(149)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.PreserveSigAttribute()]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(148)]
        IApplicationHost Application {
            [System.Runtime.InteropServices.DispIdAttribute(148)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.PreserveSigAttribute()]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(150)]
        object Parent {
            [System.Runtime.InteropServices.DispIdAttribute(150)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.PreserveSigAttribute()]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(128)]
        CellBorder Border {
            [System.Runtime.InteropServices.DispIdAttribute(128)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.PreserveSigAttribute()]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Late-bound callers reach Select at DispId 235 and Delete at DispId 117. These values
        /// have to match the server, because no vtable fallback exists for a dispinterface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(235)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object Select();

        /// <summary>
        /// Returns the server's VARIANT result converted to object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(117)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.PreserveSigAttribute()]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object Delete();
    }
}
namespace ComWindowViews {
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Dual, as the FDual flag and the missing InterfaceType attribute both indicate. The vtable
    /// slots run Activate, Active, Application, ViewType, Parent in declaration order. Parent has
    /// the lowest DispId (2000) but takes the last slot, because slot order follows declaration,
    /// not DispId.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("914934CC-5A91-11CF-8700-00AA0060263B")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    [System.Runtime.InteropServices.ComVisibleAttribute(true)]
    public interface IWindowView {
        
        /// <summary>
        /// Takes no arguments and returns nothing. A failing HRESULT becomes an exception, because
        /// PreserveSig is absent.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2001)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Activate();
        
        /// <summary>
        /// Read-only. The value comes back in the default marshaling for IFlagValue, since no
        /// MarshalAs is given.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2002)]
        IFlagValue Active {
            [System.Runtime.InteropServices.DispIdAttribute(2002)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Typed as HostApplication and marshaled as an interface pointer, unlike the
        /// IApplicationHost and IApplication types used by the other interfaces.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2003)]
        HostApplication Application {
            [System.Runtime.InteropServices.DispIdAttribute(2003)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Read-only view kind, returned as ViewKind with default marshaling.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2004)]
        ViewKind ViewType {
            [System.Runtime.InteropServices.DispIdAttribute(2004)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Returned as raw IDispatch in an object, so the caller decides what type to treat the
        /// parent as.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2000)]
        object Parent {
            // Declared last, so any member added before it moves Parent's vtable slot.
            [System.Runtime.InteropServices.DispIdAttribute(2000)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
    }
}
namespace ComPageCollections {
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Dual. It extends the managed IEnumerable, so the collection can be used wherever an
    /// IEnumerable is expected, for example in a foreach or in LINQ's Cast.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("0002095A-0000-0000-C000-000000000046")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    [System.Runtime.InteropServices.ComVisibleAttribute(true)]
    public interface IPageCollection : System.Collections.IEnumerable {
        
        /// <summary>
        /// Redeclared with new so that it gets its own first vtable slot after IDispatch and uses
        /// the custom marshaler. The marshaler turns the server's DISPID_NEWENUM IEnumVARIANT into
        /// a managed IEnumerator.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, Cus" +
            "tomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d" +
            "50a3a")]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
        new System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// Item count at DispId 2. Read-only, and returned as a plain int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        int Count {
            [System.Runtime.InteropServices.DispIdAttribute(2)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// First and Last each return a single PageItem as an interface pointer. What they return
        /// on an empty collection is determined by the server.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        PageItem First {
            [System.Runtime.InteropServices.DispIdAttribute(3)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        PageItem Last {
            // The getter is marshaled as an interface pointer and wrapped in a PageItem proxy.
            [System.Runtime.InteropServices.DispIdAttribute(4)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Read-write. The getter and setter share DispId 1101, one as the property get and one as
        /// the property put.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1101)]
        PageSetupOptions PageSetup {
            [System.Runtime.InteropServices.DispIdAttribute(1101)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The assigned value is passed to the server as an interface pointer. The [In]
            // attribute directs the marshaler to send it in only.
            [System.Runtime.InteropServices.DispIdAttribute(1101)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Typed as IApplication, a different application type from the ones the other interfaces
        /// return.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1000)]
        IApplication Application {
            [System.Runtime.InteropServices.DispIdAttribute(1000)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Creator is a plain int here, while the formattable interfaces type it as CreatorCode.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1001)]
        int Creator {
            [System.Runtime.InteropServices.DispIdAttribute(1001)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Returned as raw IDispatch in an object, so callers cast it or use late binding.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1002)]
        object Parent {
            [System.Runtime.InteropServices.DispIdAttribute(1002)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// The default member (DispId 0) is an int-indexed indexer. Only integers can be passed,
        /// unlike the VARIANT index of IIndexedCollection. Which base the index uses is decided by
        /// the server.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        PageItem this[[System.Runtime.InteropServices.InAttribute()] int Index] {
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Both arguments are optional by-ref VARIANTs marked [In], so the marshaler passes them to
        /// the server only. A caller can pass Type.Missing for either argument to leave it unset,
        /// and C# also allows omitting them for COM calls. Returns the PageItem the server creates.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PageItem Add([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Range, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Start);
    }
}
namespace ComShapeObjects {
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Dual and derived from IOfficeObject. In .NET interop only the members declared in this body
    /// are given vtable slots, after IDispatch's methods, in declaration order starting with
    /// Application.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("000C03BB-0000-0000-C000-000000000046")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable 
                | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible 
                | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    [System.Runtime.InteropServices.ComVisibleAttribute(true)]
    public interface IPositionedObject : IOfficeObject {
        
        /// <summary>
        /// Typed as object and marshaled as IDispatch, so the caller casts the value to whichever
        /// application interface it needs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        object Application {
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// Creator is returned as a plain int, with no MarshalAs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        int Creator {
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Parent is returned as raw IDispatch. Its DispId 1 is not the DISPID_VALUE default (0),
        /// so it is not the object's default member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        object Parent {
            [System.Runtime.InteropServices.DispIdAttribute(1)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// Takes no arguments. A failing HRESULT is raised as an exception, because PreserveSig is
        /// absent.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Clear();
        
        /// <summary>
        /// Read-write float. The getter and setter share DispId 3 and occupy two consecutive vtable
        /// slots.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        float Position {
            [System.Runtime.InteropServices.DispIdAttribute(3)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The new value is passed in only, as a 4-byte float.
            [System.Runtime.InteropServices.DispIdAttribute(3)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Read-write ShapeKind with default marshaling. Callers that also need System.Type have to
        /// qualify it, since this property is named Type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        ShapeKind Type {
            [System.Runtime.InteropServices.DispIdAttribute(4)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(4)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
    }
}
