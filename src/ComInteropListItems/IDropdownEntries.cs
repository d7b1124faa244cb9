/*
 * Declares a managed view of a COM interface over a list of entries that can also be changed: Add
 * inserts an entry and returns it, Clear empties the list, and the indexer and Count read it back.
 * Application, Creator and Parent expose the object's surroundings, and GetEnumerator lets foreach
 * walk the entries. Every accessor and method is an InternalCall stub, so each call crosses into
 * the COM object.
 */
namespace ComInteropListItems
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// As an imported interface with no InterfaceType given, it is treated as dual. Member order
    /// must match the COM slot order, and each DispId must match the id the object publishes for
    /// late-bound callers, or calls reach the wrong member.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.ComVisibleAttribute(true)]
    [System.Runtime.InteropServices.GuidAttribute("54F46DC4-F6A6-48CC-BD66-46C1DDEADD22")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(4288)]
    public interface IDropdownEntries : System.Collections.IEnumerable
    {
        /// <summary>
        /// DispId -4 marks the new-enumerator member. The custom marshaler turns the returned COM
        /// enumerator into a managed IEnumerator so foreach can walk the entries.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        System.Collections.IEnumerator GetEnumerator();

        [System.Runtime.InteropServices.DispIdAttribute(100)]
        IApplication Application {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(100)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        [System.Runtime.InteropServices.DispIdAttribute(101)]
        int Creator {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(101)]
            get;
        }

        [System.Runtime.InteropServices.DispIdAttribute(102)]
        object Parent {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(102)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }

        [System.Runtime.InteropServices.DispIdAttribute(103)]
        int Count {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(103)]
            get;
        }

        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(104)]
        void Clear();

        /// <summary>
        /// DispId 0 makes this indexer the default member for late-bound callers. The index is a
        /// plain int, and the COM object decides which range is valid and what happens outside it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        IComListItem this[[System.Runtime.InteropServices.InAttribute()] int Index] {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Text and Value are passed as BSTR strings. The defaults for Value and Index are written
        /// into each C# call site at compile time, so omitting them sends an empty string and 0 to
        /// the COM object, which gives Index 0 its own meaning.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(106)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        IComListItem Add([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value = "", [System.Runtime.InteropServices.InAttribute()] int Index = 0);
    }
}
