/*
 * Wraps a COM class so managed code can call its paragraph-format members. The runtime forwards
 * each extern call to the underlying COM object, since none has a managed body. Each member's
 * DispId identifies it for late-bound dispatch, and the class keeps no managed state.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Formatting.Interop
{
    /// <summary>
    /// ComImport with this Guid binds the class to an existing COM class identifier.
    /// ClassInterfaceType.None generates no class interface, so members are reached through the
    /// implemented interfaces or by dispatch.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("000209F4-0000-0000-C000-000000000046"), ComVisible(true)]
    public class ParagraphFormat : FormatBase, IFormatSource
    {
        /// <summary>
        /// get_Style and set_Style share DispId 100 because SpecialName makes them the getter and
        /// setter of one property, and the value crosses as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(100)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Style();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(100)]
        public virtual extern void set_Style([In, MarshalAs(UnmanagedType.Struct)] ref object prop);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(301)]
        public virtual extern void CloseUp();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(302)]
        public virtual extern void OpenUp();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(303)]
        public virtual extern void OpenOrCloseUp();
        /// <summary>
        /// Count crosses as a 16-bit short, so only values from -32768 to 32767 fit, as with the
        /// other Count parameters below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(304)]
        public virtual extern void TabHangingIndent([In] short Count);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(306)]
        public virtual extern void TabIndent([In] short Count);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(312)]
        public virtual extern void Reset();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(313)]
        public virtual extern void Space1();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(314)]
        public virtual extern void Space15();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(315)]
        public virtual extern void Space2();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(320)]
        public virtual extern void IndentCharWidth([In] short Count);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(322)]
        public virtual extern void IndentFirstLineCharWidth([In] short Count);
    }
}
