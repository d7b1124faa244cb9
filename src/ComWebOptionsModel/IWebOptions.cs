/*
 * Exposes a dual COM options object whose booleans, enums, an int and an encoding can each be read
 * and written. Callers may bind early through vtable slots, taken in declaration order, or late
 * through the DispIds, so both the order and the numbers must stay as they are. Besides the
 * Application, Creator and Parent getters, FolderSuffix is the only read-only property, returned
 * as a BSTR, and UseDefaultFolderSuffix is the only method.
 */
namespace ComWebOptionsModel
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// FNonExtensible marks the object's IDispatch as answering only for the members described
    /// here, so late-bound callers cannot find or add other names at run time.
    /// </summary>
    [ComImport, ComVisible(true), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), Guid("000209E4-0000-0000-C000-000000000046")]
    public interface IWebOptions
    {
        [DispId(0x3e8)]
        IApplication Application
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e8)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(0x3e9)]
        int Creator
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e9)]
            get;
        }

        [DispId(0x3ea)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3ea)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        [DispId(1)]
        bool OptimizeForBrowser
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
            [param: In]
            set;
        }

        [DispId(2)]
        BrowserLevelType BrowserLevel
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
            [param: In]
            set;
        }

        [DispId(3)]
        bool RelyOnCSS
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
            [param: In]
            set;
        }

        [DispId(4)]
        bool OrganizeInFolder
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
            [param: In]
            set;
        }

        [DispId(5)]
        bool UseLongFileNames
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
            [param: In]
            set;
        }

        [DispId(6)]
        bool RelyOnVML
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
            [param: In]
            set;
        }

        [DispId(7)]
        bool AllowPNG
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
            [param: In]
            set;
        }

        [DispId(8)]
        ScreenSizeType ScreenSize
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
            [param: In]
            set;
        }

        /// <summary>
        /// Passed as a 32-bit int with no range check in this layer; because PreserveSig is absent,
        /// a value the COM object rejects surfaces as an exception.
        /// </summary>
        [DispId(9)]
        int PixelsPerInch
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
            [param: In]
            set;
        }

        [DispId(10)]
        TextEncoding Encoding
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
            [param: In]
            set;
        }

        [DispId(11)]
        string FolderSuffix
        {
            // The marshaller copies the BSTR into a managed string and frees the native one; with
            // no setter, this property takes a single slot.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// Its DispId is out of sequence with the properties around it, which matters only to
        /// late-bound callers; early-bound callers reach it by its place between FolderSuffix and
        /// TargetBrowser.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x65)]
        void UseDefaultFolderSuffix();

        [DispId(12)]
        BrowserTarget TargetBrowser
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(12)]
            [param: In]
            set;
        }
    }
}
