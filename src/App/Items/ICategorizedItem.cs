namespace App.Items
{
	using System.Runtime.InteropServices;
	using System.Runtime.CompilerServices;

	/// <summary>
	/// Creator is a plain int here, unlike interfaces that expose a CreatorCode, so callers compare
	/// raw numbers.
	/// </summary>
	[ComImport, TypeLibType(4288), Guid("817F99FA-CCC4-4971-8E9D-1238F735AAFF"), ComVisible(true)]
	public interface ICategorizedItem
	{
		[DispId(1000)]
		IApplication Application
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(1000)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1001)]
		int Creator
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(1001)]
			get;
		}

		[DispId(1002)]
		object Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(1002)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[DispId(1)]
		int Index
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
			get;
		}

		[DispId(2)]
		string Name
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// Categories is returned as a separate interface object, not a copy of a string list.
		/// </summary>
		[DispId(20)]
		ICategoryList Categories
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(20)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
	}
}
