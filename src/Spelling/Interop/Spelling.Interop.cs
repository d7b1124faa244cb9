/*
 * Declares a COM collection of custom spelling dictionaries that managed code can enumerate,
 * count, index, add to and clear. Callers can also read or replace its active dictionary, and it
 * reports a Maximum beside Count. Items come back as CustomDictionary interface pointers from the
 * native host, not as managed copies.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Spelling.Interop
{
    [ComImport]
    [Guid("000209AC-0000-0000-C000-000000000046")]
    [TypeLibType(4288)]
    [ComVisible(true)]
    public interface ISpellDictionaries : IEnumerable
    {
        [DispId(1000)]
        IApplication Application { [DispId(1000)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(1001)]
        int Creator { [DispId(1001)] [MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(1002)]
        object Parent { [DispId(1002)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// The custom marshaler wraps the native enumerator returned here as a .NET IEnumerator,
        /// and that wrapper is what lets foreach run over the collection. The new keyword hides
        /// IEnumerable.GetEnumerator so that this COM-backed version is the one called.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();

        [DispId(1)]
        int Count { [DispId(1)] [MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(2)]
        int Maximum { [DispId(2)] [MethodImpl(MethodImplOptions.InternalCall)] get; }

        [DispId(3)]
        CustomDictionary ActiveCustomDictionary { [DispId(3)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; [param: In] [param: MarshalAs(UnmanagedType.Interface)] [DispId(3)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// Index is sent as a VARIANT, so the getter accepts whatever key type the runtime can
        /// wrap.
        /// </summary>
        [DispId(0)]
        CustomDictionary this[[In] [MarshalAs(UnmanagedType.Struct)] object Index] { [DispId(0)] [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// FileName is marshaled as a BSTR, and the added dictionary comes back as an interface
        /// pointer.
        /// </summary>
        [DispId(101)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CustomDictionary Add([In] [MarshalAs(UnmanagedType.BStr)] string FileName);

        [DispId(102)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ClearAll();
    }
}
