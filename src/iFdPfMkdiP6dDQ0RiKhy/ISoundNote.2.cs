/*
 * Describes a hidden, dispatch-based COM interface that the runtime binds to an existing COM
 * object. It exposes read-only Application, Creator and Parent properties and four methods whose
 * results come back as VARIANTs unboxed to object.
 */
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace iFdPfMkdiP6dDQ0RiKhy
{
    #region Interfaces

    [ComImport]
    [ComVisible(true)]
    [Guid("0002087b-0001-0000-c000-000000000046")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden)]
    public interface ISoundNote
    {
        [DispId(148)]
        IApplicationHost Application
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(149)]
        CreatorCode Creator
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        /// <summary>
        /// Parent is marshaled as IDispatch, so callers get an untyped object that they must cast
        /// or call late-bound.
        /// </summary>
        [DispId(150)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        // Methods

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Delete();
        /// <summary>
        /// Filename is passed as a BSTR; like Delete, Play and Record, this method returns a
        /// VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Import([In] [MarshalAs(UnmanagedType.BStr)] string Filename);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Play();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Record();
    }
    #endregion Interfaces
}
