using System;
using System.Runtime;
using System.Security;
using System.Runtime.Versioning;
using System.Runtime.InteropServices.Expando;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// InterfaceType 2 makes this a pure dispinterface, so every call is late bound through
/// IDispatch.Invoke. The DispIds matter here; member order does not.
/// </summary>
[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
[TypeLibType(TypeLibTypeFlags.FDispatchable)]
[Guid("00024407-0000-0000-C000-000000000046")]
[ComVisible(true)]
[ComImport]
public interface IDocumentItem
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

	[DispId(110)]
	string Name
	{
		[DispId(110)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[return: MarshalAs(UnmanagedType.BStr)]
		get;
	}

	[DispId(291)]
	string Path
	{
		[DispId(291)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		[return: MarshalAs(UnmanagedType.BStr)]
		get;
	}

	[DispId(486)]
	int Index
	{
		[DispId(486)]
		[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
		get;
	}

	/// <summary>
	/// Returns a new handle to the opened document. The caller is expected to release it when done.
	/// </summary>
	[DispId(1923)]
	[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
	[return: MarshalAs(UnmanagedType.Interface)]
	IDocumentHandle Open();

	/// <summary>
	/// Removes the item from the host's list. Don't use this object or its Index after the call.
	/// </summary>
	[DispId(117)]
	[MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
	void Delete();
}
