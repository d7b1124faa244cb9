/*
 * Describes how a connector attaches to shapes: BeginConnect and EndConnect each take a shape and
 * an integer connection site, BeginDisconnect and EndDisconnect take no arguments, and the Begin
 * and End properties read the connected flag, shape and site back for each end.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using DrawingShapes;

/// <summary>
/// Declared in the global namespace without an InterfaceType attribute, so it defaults to a dual
/// interface whose vtable follows the member order below.
/// </summary>
[TypeLibType(4304), ComVisible(true), Guid("000C0313-0000-0000-C000-000000000046")]
[ComImport]
public interface IConnectorFormat : IOfficeObject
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

	[DispId(1)]
	object Parent
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		get;
	}

	/// <summary>
	/// ConnectedShape is passed as an interface pointer, while ConnectionSite is a plain int that
	/// the managed side does not range-check.
	/// </summary>
	[DispId(10)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	void BeginConnect([In][MarshalAs(UnmanagedType.Interface)] IShape ConnectedShape, [In] int ConnectionSite);

	[MethodImpl(MethodImplOptions.InternalCall)]
	[DispId(11)]
	void BeginDisconnect();

	[DispId(12)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	void EndConnect([In][MarshalAs(UnmanagedType.Interface)] IShape ConnectedShape, [In] int ConnectionSite);

	[DispId(13)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	void EndDisconnect();

	[DispId(100)]
	IFlagValue BeginConnected
	{
		[DispId(100)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
	}

	[DispId(101)]
	IShape BeginConnectedShape
	{
		[DispId(101)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		get;
	}

	[DispId(102)]
	int BeginConnectionSite
	{
		[DispId(102)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
	}

	[DispId(103)]
	IFlagValue EndConnected
	{
		[DispId(103)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
	}

	[DispId(104)]
	IShape EndConnectedShape
	{
		[DispId(104)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		get;
	}

	[DispId(105)]
	int EndConnectionSite
	{
		[DispId(105)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
	}

	/// <summary>
	/// Type is the only member with a setter, and its value crosses to COM as an [In] parameter.
	/// </summary>
	[DispId(106)]
	IFormatType Type
	{
		[DispId(106)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
		[DispId(106)]
		[param: In]
		[MethodImpl(MethodImplOptions.InternalCall)]
		set;
	}
}
