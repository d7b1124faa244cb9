using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace iFdPfMkdiP6dDQ0RiKhy
{
    /// <summary>
    /// COM interface for a sound note.
    /// </summary>
    [ComImport]
    [Guid("0002087B-0001-0000-C000-000000000046")]
    [TypeLibType(4112)]
    [ComVisible(true)]
    public interface ISoundNote
    {
        /// <summary>
        /// Returns the Application.
        /// </summary>
        [DispId(148)]
        IApplicationHost Application
        {
            // Members bind by vtable position, so reordering, inserting or removing members here
            // makes every later call land on the wrong slot.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Returns the Creator.
        /// </summary>
        [DispId(149)]
        CreatorCode Creator
        {
            // Each getter here is a call into the COM object, not a cached field.
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Returns the Parent.
        /// </summary>
        [DispId(150)]
        object Parent
        {
            // Parent comes back as a late-bound IDispatch object, so its concrete type must be
            // checked before casting it.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// Performs the Delete operation.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Delete();

        /// <summary>
        /// Performs the Import operation.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Import([In, MarshalAs(UnmanagedType.BStr)] string Filename);

        /// <summary>
        /// Performs the Play operation.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Play();

        /// <summary>
        /// Performs the Record operation.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Record();
    }
}
