namespace App.Hyperlinks
{
	using System.Reflection;
	using System.Runtime.InteropServices;
	using System.Runtime.CompilerServices;

	/// <summary>
	/// InterfaceType 2 makes this a pure dispatch interface, so every call goes through IDispatch
	/// by DispId rather than a vtable slot.
	/// </summary>
	[ComImport, DefaultMember("_Default"), Guid("00024476-0000-0000-C000-000000000046")]
	[TypeLibType(TypeLibTypeFlags.FDispatchable), ComVisible(true), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	public interface IHyperlink
	{
		[DispId(148)]
		IApplicationHost Application
		{
			// PreserveSig suppresses HRESULT-to-exception translation here, so a failing getter
			// does not throw.
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(148)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(149)]
		CreatorCode Creator
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(149)]
			get;
		}

		[DispId(150)]
		object Parent
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(150)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		/// <summary>
		/// DispId 0 is the default member, which is why DefaultMember names _Default; late-bound
		/// callers reading the object itself get this value.
		/// </summary>
		[DispId(0)]
		string _Default
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(2325)]
		string Uri
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2325)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		[DispId(2326)]
		string Prefix
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2326)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
	}
}
