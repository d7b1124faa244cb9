/*
 * Declares two COM interfaces for driving objects in a COM server: one for a text element with
 * font, fill, border, alignment, position and caption properties, and one for a sheet collection
 * whose members can be added, copied, moved, printed, indexed and enumerated. Neither has a
 * managed body. ComImport with the Guid makes the runtime send every call to the COM object, and
 * the runtime supplies each member marked InternalCall. With no InterfaceType attribute the
 * runtime treats both interfaces as dual, so declaration order sets the vtable slots. Members,
 * including the _Dummy placeholders, must not be reordered or removed.
 */
namespace FormattingInterop
{
    using System;
    using System.Collections;
    using System.Diagnostics.CodeAnalysis;
    using System.Drawing;
    using System.Drawing.Design;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    
    
    #region Interop

    /// <summary>
    /// 4112 is FDispatchable plus FHidden in TypeLibTypeFlags.
    /// </summary>
    [ComImport, TypeLibType(4112)]
    [ComVisible(true)]
    [Guid("0002084C-0001-0000-C000-000000000046")]
    public interface IFormattedCell
    {
        [DispId(148)]
        IApplicationHost Application
        {
            [return : MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(149)]
        CreatorCode Creator
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispId(150)]
        object Parent
        {
            // Returned as a bare IDispatch, so callers get a late-bound object and must use
            // dynamic or a cast to reach its members.
            [return : MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(110)]
        string Name
        {
            // The marshaler copies the returned BSTR into a managed string and frees the unmanaged
            // copy.
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Has no DispId. The server's VARIANT result comes back as an unconverted object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Select();
        
        
        [DispId(128)]
        CellBorder Border
        {
            // FHidden only hides the getter from type browsers. It can still be called.
            [return: MarshalAs(UnmanagedType.Interface)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Delete();

        [DispId(129)]
        CellInterior Interior
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1663)]
        FillFormat Fill
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(139)]
        string Caption
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // The managed string is passed in as a BSTR. Nothing is marshaled back.
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// IndexerName exposes this indexer as Characters to other .NET languages, while C# callers
        /// write cell[start, length]. Both arguments are optional VARIANTs, and an omitted one is
        /// sent as Type.Missing.
        /// </summary>
        [IndexerName("Characters")]
        [DispId(603)]
        ICharacters this[[In, Optional, MarshalAs(UnmanagedType.Struct)] object Start, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Length]
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }


        [DispId(146)]
        IFontFormat Font
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Typed as object and marshaled as a VARIANT, so any automation value passes through. The
        /// managed side checks no range.
        /// </summary>
        [DispId(136)]
        object HorizontalAlignment
        {
            [return : MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In, MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(127)]
        double Left
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(134)]
        object Orientation
        {
            [return : MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In, MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// A bool on a COM interface marshals as VARIANT_BOOL by default.
        /// </summary>
        [DispId(103)]
        bool Shadow
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(138)]
        string Text
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [DispId(126)]
        double Top
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(137)]
        object VerticalAlignment
        {
            [return : MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In, MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [DispId(975)]
        int ReadingOrder
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Both accessors carry FHidden, so the property is hidden from browsers in both directions
        /// but is still callable.
        /// </summary>
        [DispId(1525)]
        object AutoScaleFont
        {
            [return : MarshalAs(UnmanagedType.Struct)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In, MarshalAs(UnmanagedType.Struct)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// 1089 is FRestricted, FHidden and FNonBrowsable. The member holds a vtable slot so
        /// Position and Format keep their offsets, and removing it would shift both. PreserveSig
        /// stops a failure HRESULT from being turned into an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(1089)]
        void _Dummy21();
        
        [DispId(133)]
        IPosition Position
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Last slot of the interface. A new member must go after it so earlier slots keep their
        /// positions.
        /// </summary>
        [DispId(116)]
        CellFormatting Format
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
    }

    #endregion
}

namespace SheetCollectionInterop
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    #region Interop

    /// <summary>
    /// Extending IEnumerable lets foreach run over the collection through the GetEnumerator
    /// declared below.
    /// </summary>
    [ComImport, ComVisible(true), TypeLibType(4112), Guid("0002086D-0001-0000-C000-000000000046")]
    public interface ISheetCollection : IEnumerable
    {
        [DispId(148)]
        IApplicationHost Application { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(149)]
        CreatorCode Creator { [MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(150)]
        object Parent {[return: MarshalAs(UnmanagedType.IDispatch)][MethodImpl(MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// All three arguments are optional VARIANTs that C# callers may omit. The server's
        /// interface pointer is returned wrapped as ISheetItem.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISheetItem Add([In, Optional, MarshalAs(UnmanagedType.Struct)] object Before, [In, Optional, MarshalAs(UnmanagedType.Struct)] object After, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Count);

        /// <summary>
        /// LCIDConversion(2) makes the runtime insert the current thread culture's locale ID as the
        /// third unmanaged argument, after Before and After.
        /// </summary>
        [LCIDConversion(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Copy([In, Optional, MarshalAs(UnmanagedType.Struct)] object Before, [In, Optional, MarshalAs(UnmanagedType.Struct)] object After);

        [DispId(118)]
        int Count { [MethodImpl(MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// LCIDConversion(0) makes the locale ID the only argument of the unmanaged call.
        /// </summary>
        [LCIDConversion(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Delete();

        /// <summary>
        /// Same restricted placeholder pattern: it keeps the slots of the later members fixed.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(1089)]
        void _Dummy7();

        /// <summary>
        /// Index is a VARIANT, so the managed side does not restrict its type. The item comes back
        /// as a late-bound IDispatch.
        /// </summary>
        [DispId(170)]
        object this[[In, MarshalAs(UnmanagedType.Struct)] object Index] { [return: MarshalAs(UnmanagedType.IDispatch)] [MethodImpl(MethodImplOptions.InternalCall)] get; }

        [LCIDConversion(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Move([In, Optional, MarshalAs(UnmanagedType.Struct)] object Before, [In, Optional, MarshalAs(UnmanagedType.Struct)] object After);

        /// <summary>
        /// The custom marshaler turns the server's enumerator into a managed IEnumerator, and new
        /// hides the member inherited from IEnumerable.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalCookie = "", MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImpl(MethodImplOptions.InternalCall)]
        new IEnumerator GetEnumerator();

        /// <summary>
        /// 1088 is FHidden plus FNonBrowsable. The locale ID is inserted at index 7, after Collate.
        /// </summary>
        [TypeLibFunc(1088), LCIDConversion(7)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void _PrintOut([In, Optional, MarshalAs(UnmanagedType.Struct)] object From, [In, Optional, MarshalAs(UnmanagedType.Struct)] object To, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Copies, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Preview, [In, Optional, MarshalAs(UnmanagedType.Struct)] object ActivePrinter, [In, Optional, MarshalAs(UnmanagedType.Struct)] object PrintToFile, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Collate);

        [LCIDConversion(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PrintPreview([In, Optional, MarshalAs(UnmanagedType.Struct)] object EnableChanges);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [LCIDConversion(1)]
        void Select([In, Optional, MarshalAs(UnmanagedType.Struct)] object Replace);

        [DispId(1418)]
        IHorizontalPageBreaks HPageBreaks { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        [DispId(1419)]
        IVerticalPageBreaks VPageBreaks { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// On both accessors the locale ID is the first unmanaged argument: before the return value
        /// on get, and before the new value on set.
        /// </summary>
        [DispId(558)]
        object Visible
        {
            [LCIDConversion(0)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [LCIDConversion(0)]
            [param: In, MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// SpecialName with FNonBrowsable. It takes the same VARIANT Index as the indexer and also
        /// returns IDispatch.
        /// </summary>
        [SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get__Default([In, MarshalAs(UnmanagedType.Struct)] object Index);

        /// <summary>
        /// Adds PrToFileName to the _PrintOut parameters. The locale ID therefore moves to index 8,
        /// after all eight of them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [LCIDConversion(8)]
        [TypeLibFunc(1088)]
        void PrintOut([In, Optional, MarshalAs(UnmanagedType.Struct)] object From, [In, Optional, MarshalAs(UnmanagedType.Struct)] object To, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Copies, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Preview, [In, Optional, MarshalAs(UnmanagedType.Struct)] object ActivePrinter, [In, Optional, MarshalAs(UnmanagedType.Struct)] object PrintToFile, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Collate, [In, Optional, MarshalAs(UnmanagedType.Struct)] object PrToFileName);

        /// <summary>
        /// Same eight parameters as PrintOut but with no LCIDConversion, so no locale ID is
        /// inserted into the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PrintOutLegacy([In, Optional, MarshalAs(UnmanagedType.Struct)] object From, [In, Optional, MarshalAs(UnmanagedType.Struct)] object To, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Copies, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Preview, [In, Optional, MarshalAs(UnmanagedType.Struct)] object ActivePrinter, [In, Optional, MarshalAs(UnmanagedType.Struct)] object PrintToFile, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Collate, [In, Optional, MarshalAs(UnmanagedType.Struct)] object PrToFileName);
    }

    #endregion
}
