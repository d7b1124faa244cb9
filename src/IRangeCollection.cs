using System;
using System.Runtime;
using System.Collections;
using System.Runtime.InteropServices.CustomMarshalers;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// Dual interface: keep the members in this order, or the vtable slots will no longer line up.
/// </summary>
[Guid("00020940-0000-0000-C000-000000000046")]
[ComVisible(true)]
[TypeLibType(4288)]
[ComImport]
public interface IRangeCollection : IEnumerable
{
	/// <summary>
	/// DispId -4 is the standard enumerator slot. The custom marshaler wraps the COM IEnumVARIANT
	/// so that foreach works. TypeLibFunc 1024 hides it from browsing.
	/// </summary>
	[DispId(-4)]
	[TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef = typeof(EnumeratorToEnumVariantMarshaler), MarshalCookie = "")]
	new IEnumerator GetEnumerator();

	[DispId(2)]
	int Count
	{
		[DispId(2)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
	}

	[DispId(1000)]
	IApplication Application
	{
		[DispId(1000)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		get;
	}

	[DispId(1001)]
	int Creator
	{
		[DispId(1001)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
	}

	[DispId(1002)]
	object Parent
	{
		[DispId(1002)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		get;
	}

	[DispId(1003)]
	string ShowBy
	{
		[DispId(1003)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		get;
		[DispId(1003)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.BStr)]
		set;
	}

	/// <summary>
	/// DispId 0 makes this the default indexer. Index is an int passed straight to the host, which
	/// checks its range.
	/// </summary>
	[DispId(0)]
	IRangeItem this[[In] int Index]
	{
		[DispId(0)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		get;
	}

	/// <summary>
	/// Text is an optional VARIANT. Pass Type.Missing to let the host choose the text.
	/// </summary>
	[DispId(4)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[return: MarshalAs(UnmanagedType.Interface)]
	IRangeItem Add([In][MarshalAs(UnmanagedType.Interface)] IRange Range, [In][MarshalAs(UnmanagedType.Struct)][Optional] ref object Text);
}
