/*
 * Declares a COM interface for a named item whose Name is both the COM default member, through
 * dispatch ID 0, and the .NET default member, so default-member access on the object yields its
 * name.
 */
namespace XK68Onkim8DZLr0ych7W
{
    /// <summary>
    /// Members map to native vtable slots in declared order and must not be reordered.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibType(4288)]
    [System.Reflection.DefaultMember("Name")]
    [System.Runtime.InteropServices.ComVisible(true)]
    [System.Runtime.InteropServices.Guid("000209AB-0000-0000-C000-000000000046")]
    public interface INamedItem
    {
        [System.Runtime.InteropServices.DispId(1000)]
        IApplication Application { [System.Runtime.InteropServices.DispId(1000), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] get; }
        [System.Runtime.InteropServices.DispId(1002)]
        object Parent { [System.Runtime.InteropServices.DispId(1002), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] get; }
        /// <summary>
        /// The name comes back as a BSTR converted to a managed string, and with no setter declared
        /// it is read-only through this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)]
        string Name { [System.Runtime.InteropServices.DispId(0), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        [System.Runtime.InteropServices.DispId(1001)]
        int Creator { [System.Runtime.InteropServices.DispId(1001), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }
    }
}
