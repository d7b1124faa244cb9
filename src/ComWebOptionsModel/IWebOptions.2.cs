/*
 * Declares a dual COM interface over web output options: flags, browser level and target, screen
 * size, pixels per inch and text encoding are read-write, the folder suffix is read-only, and
 * UseDefaultFolderSuffix is the one method. Early-bound callers reach members through vtable slots
 * assigned in declaration order after IDispatch's, whereas late-bound callers use the DispIds, so
 * both each member's position and its DispId must stay fixed.
 */
namespace ComWebOptionsModel
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// FNonExtensible marks the dispatch interface as limited to the members it declares; the GUID
    /// is the IID used when a COM object is cast to this type.
    /// </summary>
    [ComImport, ComVisible(true), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), Guid("000209E4-0000-0000-C000-000000000046")]
    public interface IWebOptions
    {
        [DispId(1000)]
        IApplication Application
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1000)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(1001)]
        int Creator
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1001)]
            get;
        }

        [DispId(1002)]
        object Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1002)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }

        /// <summary>
        /// By default a bool in a COM interop signature marshals as VARIANT_BOOL, so true crosses
        /// as -1 and false as 0.
        /// </summary>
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
        /// Plain int with no range check on the managed side; any value is passed through to the
        /// COM object unchanged.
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

        /// <summary>
        /// The BSTR result is copied into a managed string and the native buffer is freed by the
        /// marshaler; there is no setter.
        /// </summary>
        [DispId(11)]
        string FolderSuffix
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(11)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// DispId 101 sits out of sequence between 11 and 12, but in the vtable its slot comes from
        /// this position, so moving it past TargetBrowser would shift both and send early-bound
        /// calls to the wrong function.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(101)]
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
