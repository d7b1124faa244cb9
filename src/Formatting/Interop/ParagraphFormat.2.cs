/*
 * A managed proxy for a COM paragraph-format object. The runtime forwards every extern member to
 * that COM object, picking each one by its DispId. No managed logic runs in between.
 */
namespace Formatting.Interop
{
    using JUscRGkNKpht2yWvvMi2;
    using oy4CoXkYmXCSuAj5fb8S;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport ties the class to the COM class registered under this GUID.
    /// ClassInterfaceType.None stops a class interface from being generated for it.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), ComVisible(true), Guid("000209F4-0000-0000-C000-000000000046")]
    public class ParagraphFormat : FormatBase, IFormatSource
    {
        
        /// <summary>
        /// The object is marshalled with UnmanagedType.Struct, so it travels as a VARIANT both
        /// ways. The getter and setter share DispId 100.
        /// </summary>
        public virtual extern object Style { [MethodImpl(MethodImplOptions.InternalCall), DispId(100)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(100)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(301)]
        public virtual extern void CloseUp();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(302)]
        public virtual extern void OpenUp();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(303)]
        public virtual extern void OpenOrCloseUp();

        /// <summary>
        /// Count is a 16-bit short, so larger int values must be narrowed before the call.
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
