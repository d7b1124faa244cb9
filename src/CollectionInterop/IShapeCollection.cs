/*
 * An indexed, enumerable COM collection: Count gives its size, Item(ItemIndex) fetches one
 * element, and GetEnumerator lets foreach walk it.
 */
using System;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace CollectionInterop
{
	[Guid("000C03A4-0000-0000-C000-000000000046")]
	[TypeLibType(4160), ComVisible(true)]
	[ComImport]
	[DefaultMember("Item")]
	public interface IShapeCollection : IOfficeObject, IEnumerable
	{
		/// <summary>
		/// Application and Parent both come back as IDispatch pointers, so they are typed only as
		/// object.
		/// </summary>
		[DispId(1610743808)]
		object Application
		{
			[DispId(1610743808)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[DispId(1610743809)]
		int Creator
		{
			[DispId(1610743809)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[DispId(1)]
		object Parent
		{
			[DispId(1)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[DispId(2)]
		int Count
		{
			[DispId(2)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// DispId 0 makes Item the COM default member, so late-bound callers can index the
		/// collection without naming Item.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		ItemObject Item([In] ItemIndex Index);

		/// <summary>
		/// DispId -4 is the standard new-enumerator ID. The custom marshaler wraps the returned
		/// IEnumVARIANT as a .NET IEnumerator.
		/// </summary>
		[DispId(-4)]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		IEnumerator GetEnumerator();
	}
}
