/*
 * Declares a COM-imported, indexable collection of items that also carries IOfficeObject's members
 * and can be walked with foreach. Its members are called through the runtime's COM wrapper, so
 * their declaration order must stay as it is to match the native interface layout.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace ObjectCollectionInterop
{
	[Guid("000C0366-0000-0000-C000-000000000046")]
	[ComImport]
	[ComVisible(true)]
	[TypeLibType(4160)]
	public interface IDocumentCollection : IOfficeObject, IEnumerable
	{
		[DispId(1610743808)]
		object Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1610743808)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[DispId(1610743809)]
		int Creator
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1610743809)]
			get;
		}

		/// <summary>
		/// The index is an int passed by value, unlike the collections here that take a VARIANT
		/// index.
		/// </summary>
		[DispId(0)]
		IItem this[[In] int Index]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(4)]
		int Count
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(4)]
			get;
		}

		/// <summary>
		/// The marshaled enumerator backs foreach, and new replaces the inherited
		/// IEnumerable.GetEnumerator for COM calls.
		/// </summary>
		[DispId(-4)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
	}
}
