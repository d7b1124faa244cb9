/*
 * A collection of SlideItem objects that is reached only through IDispatch: Count gives its size,
 * Item and the default indexer both fetch an element by int index, and GetEnumerator supports
 * foreach.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace mkT9bskg2Zfldgi6phqR
{
	/// <summary>
	/// InterfaceIsIDispatch routes every call through IDispatch::Invoke by DispId, so the DispIds,
	/// not the member order, decide which COM member runs.
	/// </summary>
	[Guid("00024446-0000-0000-C000-000000000046")]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable), ComVisible(true)]
	[ComImport]
	public interface ISlideItems
	{
		[DispId(148)]
		IApplicationHost Application
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[DispId(148)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(149)]
		CreatorCode Creator
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[DispId(149)]
			get;
		}

		[DispId(150)]
		object Parent
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[DispId(150)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[DispId(118)]
		int Count
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[DispId(118)]
			get;
		}

		/// <summary>
		/// Item (DispId 170) and the indexer (DispId 0) take the same int index and return the same
		/// type. The indexer is the COM default member and appears to C# under the name _Default.
		/// </summary>
		[DispId(170)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		SlideItem Item([In] int Index);

		[IndexerName("_Default")]
		[DispId(0)]
		SlideItem this[[In] int Index]
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			[DispId(0)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// DispId -4 is the new-enumerator ID, and the custom marshaler turns the returned
		/// IEnumVARIANT into an IEnumerator.
		/// </summary>
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		System.Collections.IEnumerator GetEnumerator();
	}
}
