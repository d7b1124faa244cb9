/*
 * Declares a managed view of a COM collection of XML nodes, so .NET code can call an existing COM
 * object through runtime-generated stubs instead of managed method bodies. Callers get an instance
 * from the COM side. They then read Count, use the default indexer or FirstChild and LastChild to
 * reach IXmlNode objects, walk the collection with foreach through the enumerator marshaler, or
 * add nodes with AddNode. The interface keeps no state of its own, and each member forwards to the
 * COM object under its DispId.
 */
namespace aZgpgMkPi07MEj2MRHoI
{
    /// <summary>
    /// No InterfaceType attribute is given, so the imported interface is dual by default and its
    /// members map to vtable slots in declaration order. Reordering, inserting or removing members
    /// shifts every later slot and breaks calls, and each DispId must keep matching the server.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImport]
    [global::System.Runtime.InteropServices.ComVisible(true)]
    [global::System.Runtime.InteropServices.TypeLibType(4304)]
    [global::System.Runtime.InteropServices.Guid("914934D9-5A91-11CF-8700-00AA0060263B")]
    public interface IXmlNodes : global::System.Collections.IEnumerable
    {
        /// <summary>
        /// Marshaled as IDispatch and typed object, so callers need a cast or late binding to use
        /// the result; Parent at DispId 100 is handled the same way.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(2001)]
        object Application
        {
            [global::System.Runtime.InteropServices.DispId(2001)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }

        [global::System.Runtime.InteropServices.DispId(2002)]
        int Creator
        {
            [global::System.Runtime.InteropServices.DispId(2002)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// DispId -4 is the standard COM new-enumerator identifier. The custom marshaler wraps the
        /// server's enumerator as an IEnumerator, and the new modifier hides
        /// IEnumerable.GetEnumerator, so foreach on this interface reaches the marshaled version.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.TypeLibFunc(global::System.Runtime.InteropServices.TypeLibFuncFlags.FNonBrowsable)]
        [global::System.Runtime.InteropServices.DispId(-4)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new global::System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// DispId 0 makes this the default member, so late-bound callers can index the collection
        /// directly; Index travels as a VARIANT, which lets the caller pass whatever key type the
        /// server accepts.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(0)]
        global::IXmlNode this[
            [global::System.Runtime.InteropServices.In] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Index
        ]
        {
            [global::System.Runtime.InteropServices.DispId(0)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// When Index is omitted, the short value -1 is sent as a VARIANT, and NodeType falls back
        /// to Element; the new node comes back as an interface pointer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(10)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        global::IXmlNode AddNode(
            [global::System.Runtime.InteropServices.In] [global::System.Runtime.InteropServices.Optional] [global::System.Runtime.InteropServices.DefaultParameterValue((short)(-1))] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object Index, 
            [global::System.Runtime.InteropServices.In] XmlNodeType NodeType = XmlNodeType.Element
        );

        [global::System.Runtime.InteropServices.DispId(11)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SelectAll();

        [global::System.Runtime.InteropServices.DispId(100)]
        object Parent
        {
            [global::System.Runtime.InteropServices.DispId(100)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// Each read is a separate COM call, and nothing is cached on the managed side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(101)]
        int Count
        {
            [global::System.Runtime.InteropServices.DispId(101)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Like the indexer, FirstChild and LastChild return IXmlNode as an interface pointer, and
        /// the server decides what an empty collection yields.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(103)]
        global::IXmlNode FirstChild
        {
            [global::System.Runtime.InteropServices.DispId(103)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        [global::System.Runtime.InteropServices.DispId(104)]
        global::IXmlNode LastChild
        {
            [global::System.Runtime.InteropServices.DispId(104)]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
    }
}
