/*
 * Declares a COM-imported collection of elements that can be counted, enumerated, looked up by an
 * object index, extended with Add, and deleted with Delete. Calls reach the native object through
 * the runtime's COM wrapper, which dispatches by slot, so the declaration order of members must
 * match the native interface.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObjectListInterop
{
	[Guid("0002442B-0001-0000-C000-000000000046")]
	[ComImport]
	[TypeLibType(4112)]
	[ComVisible(true)]
	public interface IObjectCollection : IEnumerable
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

		[DispId(150)]
		object Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		/// <summary>
		/// Name goes across as a BSTR. iDataType is boxed into a VARIANT and may be left out by the
		/// caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IElement Add(
			[In][MarshalAs(UnmanagedType.BStr)] string Name, 
			[In][MarshalAs(UnmanagedType.Struct)][Optional] object iDataType);

		[DispId(118)]
		int Count
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// Item and the default indexer declare the same VARIANT-marshaled index and the same
		/// IElement return type, so either form can be used for a lookup.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IElement Item(
			[In][MarshalAs(UnmanagedType.Struct)] object Index);

		/// <summary>
		/// IndexerName gives the indexer the CLR name _Default, so its getter is emitted as
		/// get__Default. DispId 0 marks it as the default member for late-bound callers.
		/// </summary>
		[DispId(0)]
		[IndexerName("_Default")]
		IElement this[[In][MarshalAs(UnmanagedType.Struct)] object Index]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[MethodImpl(MethodImplOptions.InternalCall)]
		void Delete();

		/// <summary>
		/// Returns the native enumeration wrapped as an IEnumerator by the custom marshaler, so
		/// foreach works on the collection.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
	}
}
