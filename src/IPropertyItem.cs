using System;
using System.Runtime;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// Dual interface: keep this member order and these DispIds in step with the type library.
/// </summary>
[ComVisible(true)]
[Guid("D8779F01-4869-4403-B334-D60C5F9C9175")]
[TypeLibType(4288)]
[ComImport]
public interface IPropertyItem
{
	[DispId(100)]
	IApplication Application
	{
		[DispId(100)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		get;
	}

	[DispId(101)]
	int Creator
	{
		[DispId(101)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
	}

	[DispId(102)]
	object Parent
	{
		[DispId(102)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		get;
	}

	[DispId(103)]
	int Index
	{
		[DispId(103)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
	}

	/// <summary>
	/// Renaming writes through to the host. A duplicate name may be rejected there with a COM
	/// exception.
	/// </summary>
	[DispId(104)]
	string Name
	{
		[DispId(104)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		get;
		[DispId(104)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.BStr)]
		set;
	}

	/// <summary>
	/// Value is always passed as a BSTR string. Convert numbers or dates to text before assigning.
	/// </summary>
	[DispId(105)]
	string Value
	{
		[DispId(105)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		get;
		[DispId(105)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[param: In]
		[param: MarshalAs(UnmanagedType.BStr)]
		set;
	}

	/// <summary>
	/// Deletes the property from the document. After this, Index values of the other items may
	/// shift.
	/// </summary>
	[DispId(200)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	void Delete();
}
