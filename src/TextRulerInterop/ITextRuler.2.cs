/*
 * Declares a read-only COM interface for a text ruler, exposing its owning application, its parent
 * and its collections of tab stops and ruler levels. Each getter is an InternalCall forwarded
 * through the runtime-callable wrapper to the native object with this Guid.
 */
namespace TextRulerInterop
{
	/// <summary>
	/// Being dual by default, the vtable follows member order, while DispIds 2001 to 2004 let
	/// IDispatch callers reach the same getters; both must match the native type library.
	/// </summary>
	[System.Runtime.InteropServices.ComImport]
	[System.Runtime.InteropServices.Guid("91493490-5A91-11CF-8700-00AA0060263B")]
	[System.Runtime.InteropServices.TypeLibType(4288)]
	[System.Runtime.InteropServices.ComVisible(true)]
	public interface ITextRuler
	{
		[System.Runtime.InteropServices.DispId(2001)]
		HostApplication Application
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispId(2001)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
			get;
		}

		[System.Runtime.InteropServices.DispId(2002)]
		object Parent
		{
			// Arrives as an untyped IDispatch object, unlike Application, which is marshalled to a
			// typed interface.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispId(2002)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
			get;
		}

		[System.Runtime.InteropServices.DispId(2003)]
		ITabStopCollection TabStops
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispId(2003)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
			get;
		}

		[System.Runtime.InteropServices.DispId(2004)]
		IRulerLevelCollection Levels
		{
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[System.Runtime.InteropServices.DispId(2004)]
			[return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
			get;
		}
	}
}
