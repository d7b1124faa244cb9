namespace App.Elements
{
	using System.Runtime.InteropServices;
	using System.Runtime.CompilerServices;

	/// <summary>
	/// Type, Subtype and Reveal are settable; DispIds 2001 to 2005 must match the host's numbering
	/// exactly for the set calls to reach the right property.
	/// </summary>
	[ComImport, Guid("914934F0-5A91-11CF-8700-00AA0060263B"), TypeLibType(4288), ComVisible(true)]
	public interface IElementInfo
	{
		[DispId(2001)]
		HostApplication Application
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(2001)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(2002)]
		object Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(2002)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[DispId(2003)]
		ITypeCode Type
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(2003)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall), DispId(2003)]
			[param: In]
			set;
		}

		/// <summary>
		/// Setting Subtype goes to the host as-is; valid subtypes depend on the current Type value
		/// held by the host.
		/// </summary>
		[DispId(2004)]
		ISubtypeInfo Subtype
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(2004)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall), DispId(2004)]
			[param: In]
			set;
		}

		[DispId(2005)]
		IFlagValue Reveal
		{
			[MethodImpl(MethodImplOptions.InternalCall), DispId(2005)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall), DispId(2005)]
			[param: In]
			set;
		}
	}
}
