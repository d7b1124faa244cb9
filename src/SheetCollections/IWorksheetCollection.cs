/*
 * Declares a COM-imported interface over a collection: callers add, copy, move, delete, select and
 * print its members, read Count, fetch one by index, and enumerate with foreach. Most positional
 * and print arguments are optional VARIANTs, so callers pass only the ones they need. Several
 * members carry LCIDConversion, which makes the runtime insert the current thread's locale ID into
 * the native argument list at the given position. Declaration order fixes each vtable slot, with
 * _Dummy7 holding one open, so members must not be reordered.
 */
#pragma warning disable 1591

namespace SheetCollections
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, ComVisible(true), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable), Guid("0002086D-0001-0000-C000-000000000046")]
    public interface IWorksheetCollection : IEnumerable
    {
        [DispId(0x94)]
        IApplicationHost Application { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x95)]
        CreatorCode Creator { [MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(150)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// All three parameters are optional VARIANTs; a C# caller may leave any of them out, and
        /// the runtime then passes a missing-argument value. The result is wrapped as ISheet.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ISheet Add([In, Optional, MarshalAs(UnmanagedType.Struct)] object Before, [MarshalAs(UnmanagedType.Struct), In, Optional] object After, [Optional, In, MarshalAs(UnmanagedType.Struct)] object Count);

        /// <summary>
        /// LCIDConversion(2) inserts the locale ID as the third native argument, after Before and
        /// After.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(2)]
        void Copy([Optional, MarshalAs(UnmanagedType.Struct), In] object Before, [MarshalAs(UnmanagedType.Struct), In, Optional] object After);

        [DispId(0x76)]
        int Count { [MethodImpl(MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// LCIDConversion(0) makes the locale ID the only native argument.
        /// </summary>
        [LCIDConversion(0), MethodImpl(MethodImplOptions.InternalCall)]
        void Delete();
        /// <summary>
        /// Placeholder holding a vtable slot so the indexer and later members stay aligned with the
        /// COM object; PreserveSig skips the exception on a failed result.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FRestricted | TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FNonBrowsable)]
        void _Dummy7();
        /// <summary>
        /// Index is passed as a VARIANT, so any value the COM object accepts may be used; the item
        /// comes back through IDispatch as object and must be cast by the caller.
        /// </summary>
        [DispId(170)]
        object this[[In, MarshalAs(UnmanagedType.Struct)] object Index] { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// Same native layout as Copy: the locale ID follows Before and After.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(2)]
        void Move([MarshalAs(UnmanagedType.Struct), In, Optional] object Before, [MarshalAs(UnmanagedType.Struct), In, Optional] object After);

        /// <summary>
        /// The custom marshaler converts the COM enumerator into an IEnumerator, and new hides
        /// IEnumerable's method so foreach on this type calls the COM slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
        /// <summary>
        /// LCIDConversion(7) puts the locale ID after all seven arguments; this form lacks the
        /// PrToFileName argument that PrintOut adds.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(7)]
        void _PrintOut([Optional, In, MarshalAs(UnmanagedType.Struct)] object From, [Optional, In, MarshalAs(UnmanagedType.Struct)] object To, [MarshalAs(UnmanagedType.Struct), In, Optional] object Copies, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Preview, [MarshalAs(UnmanagedType.Struct), In, Optional] object ActivePrinter, [Optional, In, MarshalAs(UnmanagedType.Struct)] object PrintToFile, [MarshalAs(UnmanagedType.Struct), In, Optional] object Collate);

        /// <summary>
        /// LCIDConversion(1) places the locale ID after the single EnableChanges argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1)]
        void PrintPreview([Optional, In, MarshalAs(UnmanagedType.Struct)] object EnableChanges);

        /// <summary>
        /// As with PrintPreview, the locale ID follows the single optional argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(1)]
        void Select([MarshalAs(UnmanagedType.Struct), In, Optional] object Replace);

        [DispId(0x58a)]
        IHorizontalBreaks HPageBreaks { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x58b)]
        IVerticalBreaks VPageBreaks { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// Both accessors use LCIDConversion(0), so the locale ID comes first in each native call;
        /// the value is a VARIANT, not a bool.
        /// </summary>
        [DispId(0x22e)]
        object Visible { [MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0)] [return: MarshalAs(UnmanagedType.Struct)] get; [param: In, MarshalAs(UnmanagedType.Struct)] [MethodImpl(MethodImplOptions.InternalCall), LCIDConversion(0)] set; }

        /// <summary>
        /// SpecialName marks this accessor-shaped method; like the indexer, it takes a VARIANT
        /// Index and returns the item through IDispatch as object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get__Default([In, MarshalAs(UnmanagedType.Struct)] object Index);
        /// <summary>
        /// LCIDConversion(8) appends the locale ID after all eight arguments, including
        /// PrToFileName.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden | TypeLibFuncFlags.FNonBrowsable), LCIDConversion(8)]
        void PrintOut([Optional, In, MarshalAs(UnmanagedType.Struct)] object From, [In, MarshalAs(UnmanagedType.Struct), Optional] object To, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Copies, [MarshalAs(UnmanagedType.Struct), Optional, In] object Preview, [MarshalAs(UnmanagedType.Struct), Optional, In] object ActivePrinter, [In, MarshalAs(UnmanagedType.Struct), Optional] object PrintToFile, [Optional, In, MarshalAs(UnmanagedType.Struct)] object Collate, [Optional, In, MarshalAs(UnmanagedType.Struct)] object PrToFileName);
        /// <summary>
        /// Takes the same eight optional arguments as PrintOut but has no LCIDConversion, so no
        /// locale ID is inserted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PrintOutCompat([Optional, In, MarshalAs(UnmanagedType.Struct)] object From, [MarshalAs(UnmanagedType.Struct), Optional, In] object To, [In, MarshalAs(UnmanagedType.Struct), Optional] object Copies, [MarshalAs(UnmanagedType.Struct), Optional, In] object Preview, [In, MarshalAs(UnmanagedType.Struct), Optional] object ActivePrinter, [Optional, In, MarshalAs(UnmanagedType.Struct)] object PrintToFile, [MarshalAs(UnmanagedType.Struct), In, Optional] object Collate, [MarshalAs(UnmanagedType.Struct), Optional, In] object PrToFileName);
    }
}

#pragma warning restore 1591
