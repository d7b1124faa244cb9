using System;
using System.Runtime;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// Dual interface: the vtable order of these members must match the type library.
/// </summary>
[ComVisible(true)]
[TypeLibType(4288)]
[Guid("914934C7-5A91-11CF-8700-00AA0060263B")]
[ComImport]
public interface IShapeItem
{
	[DispId(2001)]
	HostApplication Application
	{
		[DispId(2001)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		get;
	}

	[DispId(2002)]
	object Parent
	{
		[DispId(2002)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		get;
	}

	[DispId(2003)]
	ICellCollection Cells
	{
		[DispId(2003)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		get;
	}

	[DispId(2004)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	void Select();

	[DispId(2005)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	void Delete();

	/// <summary>
	/// Height is a float in the host's units. The set accessor takes the value by In only.
	/// </summary>
	[DispId(2006)]
	float Height
	{
		[DispId(2006)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
		[DispId(2006)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		set;
	}
}
