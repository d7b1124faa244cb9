/*
 * Declares a COM interface through which managed code reads and drives a formatted range in an
 * Office host. The runtime builds a wrapper over the native object and forwards each property or
 * method call to it by dispatch ID or vtable slot. The border, interior, fill and text format
 * getters return further COM interfaces, so formatting is reached by chaining from this object.
 */
namespace Interop.Office.Range
{
    using ShapeFormatting;
    /// <summary>
    /// No interface type is set, so the runtime treats this as dual and maps members onto native
    /// vtable slots in declared order; reordering or inserting a member shifts every later slot and
    /// calls the wrong native function.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.Guid("000C172A-0000-0000-C000-000000000046")]
    [System.Runtime.InteropServices.TypeLibType(4304)]
    [System.Runtime.InteropServices.ComVisible(true)]
    public interface IFormattedRange
    {
        /// <summary>
        /// Parent arrives as a bare IDispatch wrapped in object, so callers must cast it or use
        /// late binding to reach its members.
        /// </summary>
        [System.Runtime.InteropServices.DispId(150)]
        object Parent { [System.Runtime.InteropServices.DispId(150), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] get; }
        /// <summary>
        /// The native result comes back as a VARIANT and is converted to whatever managed type it
        /// holds, which is null when the VARIANT is empty.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(235)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object Select();
        [System.Runtime.InteropServices.DispId(128)]
        IBorderFormat Border { [System.Runtime.InteropServices.DispId(128), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] get; }
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall), System.Runtime.InteropServices.DispId(117)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object Delete();
        [System.Runtime.InteropServices.DispId(129)]
        IInteriorFormat Interior { [System.Runtime.InteropServices.DispId(129), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] get; }
        [System.Runtime.InteropServices.DispId(110)]
        string Name { [System.Runtime.InteropServices.DispId(110), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] get; }
        [System.Runtime.InteropServices.DispId(1663)]
        IFillFormat Fill { [System.Runtime.InteropServices.DispId(1663), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] get; }
        [System.Runtime.InteropServices.DispId(1610743815)]
        ITextFormat Format { [System.Runtime.InteropServices.DispId(1610743815), System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] get; }
    }
}
