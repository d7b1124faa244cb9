using System;
using System.Runtime;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// Dual interface (TypeLibType 4288), so calls go through the vtable: members must stay in this
/// order, and each DispId must match the type library.
/// </summary>
[ComVisible(true)]
[TypeLibType(4288)]
[DefaultMember("Item")]
[Guid("39709229-56A0-4E29-9112-B31DD067EBFD")]
[ComImport]
public interface IObjectCollection
{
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

	[DispId(1)]
	int Count
	{
		[DispId(1)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		get;
	}

	/// <summary>
	/// DispId 0 makes this the default member. The Index is passed as a VARIANT, so it can hold a
	/// number or a name.
	/// </summary>
	[DispId(0)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[return: MarshalAs(UnmanagedType.Interface)]
	IBuildingBlock Item([In][MarshalAs(UnmanagedType.Struct)] ref object Index);

	/// <summary>
	/// Pass Type.Missing for Description to leave it out. InsertOptions defaults to the first
	/// InsertMode value.
	/// </summary>
	[DispId(101)]
	[MethodImpl(MethodImplOptions.InternalCall)]
	[return: MarshalAs(UnmanagedType.Interface)]
	IBuildingBlock Add([In][MarshalAs(UnmanagedType.BStr)] string Name, [In] BuildingBlockKind Type, [In][MarshalAs(UnmanagedType.BStr)] string Category, [In][MarshalAs(UnmanagedType.Interface)] IRange Range, [In][MarshalAs(UnmanagedType.Struct)][Optional] ref object Description, [In] InsertMode InsertOptions = default(InsertMode));
}
