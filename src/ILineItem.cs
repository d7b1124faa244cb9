using System;
using System.Runtime;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// A pure dispinterface (InterfaceType 2), so calls bind by DispId, not by position.
/// </summary>
[ComVisible(true)]
[TypeLibType(TypeLibTypeFlags.FDispatchable)]
[Guid("00024480-0000-0000-C000-000000000046")]
[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
[ComImport]
public interface ILineItem
{
	[DispId(148)]
	IApplicationHost Application
	{
		[DispId(148)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[return: MarshalAs(UnmanagedType.Interface)]
		get;
	}

	[DispId(149)]
	CreatorCode Creator
	{
		[DispId(149)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		get;
	}

	[DispId(150)]
	object Parent
	{
		[DispId(150)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		get;
	}

	/// <summary>
	/// LineType tells whether this line is a row or a column line. Read it before treating Position
	/// as a row or a column.
	/// </summary>
	[DispId(2683)]
	LineKind LineType
	{
		[DispId(2683)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		get;
	}

	[DispId(133)]
	int Position
	{
		[DispId(133)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		get;
	}

	/// <summary>
	/// The cell collection belongs to this line, and is valid only while the line exists.
	/// </summary>
	[DispId(2684)]
	IPivotLineCells PivotLineCells
	{
		[DispId(2684)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[return: MarshalAs(UnmanagedType.Interface)]
		get;
	}
}
