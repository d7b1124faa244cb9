namespace App.Collections
{
	using System.Runtime.InteropServices;
	using System.Collections;
	using System.Runtime.CompilerServices;

	/// <summary>
	/// Members carry no DispId on their accessors, so calls go through vtable order; adding or
	/// reordering members shifts every later slot.
	/// </summary>
	[ComImport, Guid("000244A0-0001-0000-C000-000000000046"), TypeLibType(4112), ComVisible(true)]
	public interface IItemCollection : IEnumerable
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
		/// Index is marshalled as a VARIANT, so callers may pass a number or a name and the host
		/// decides how to resolve it.
		/// </summary>
		[IndexerName("_Default"), DispId(0)]
		IItemEntry this[[In, MarshalAs(UnmanagedType.Struct)] object Index]
		{
			[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// The custom marshaler wraps the host's IEnumVARIANT so foreach works over the collection.
		/// </summary>
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();

		/// <summary>
		/// get_Item duplicates the indexer as an explicit method and occupies its own vtable slot,
		/// so it must stay in this position.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), SpecialName]
		[return: MarshalAs(UnmanagedType.Interface)]
		IItemEntry get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index);

		[DispId(118)]
		int Count
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}
	}
}
