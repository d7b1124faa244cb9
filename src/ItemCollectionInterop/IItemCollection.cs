/*
 * Declares a COM-imported collection of named items that the runtime binds to a native object by
 * its GUID. Every call goes through the COM wrapper. Callers read Count, enumerate with foreach,
 * or fetch one entry through get_Item.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ItemCollectionInterop
{
	[Guid("0002091A-0000-0000-C000-000000000046")]
	[ComImport]
	[TypeLibType(4288)]
	[ComVisible(true)]
	public interface IItemCollection : IEnumerable
	{
		[DispId(1000)]
		IApplication Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1000)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1001)]
		int Creator
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1001)]
			get;
		}

		[DispId(1002)]
		object Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1002)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		/// <summary>
		/// The custom marshaler wraps the native enumeration as an IEnumerator, which is what lets
		/// foreach walk the collection. The new modifier hides the inherited IEnumerable member
		/// with this marshaled one.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();

		[DispId(1)]
		int Count
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1)]
			get;
		}

		/// <summary>
		/// The index travels as a VARIANT passed by reference, so callers must pass an object
		/// variable, and the native side may write back into it.
		/// </summary>
		[DispId(0)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		Document.Items.INamedItem get_Item(
			[In][MarshalAs(UnmanagedType.Struct)] ref object Index);
	}
}
