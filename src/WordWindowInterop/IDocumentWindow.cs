/*
 * Declares a COM-imported document window that gives access to its selection, view, panes and
 * presentation, and lets callers size, position, scroll, split, activate and close it. Calls go
 * through the runtime's COM wrapper, and the declared member order must match the native interface
 * layout. NewWindow returns another instance of this same interface.
 */
using System;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace WordWindowInterop
{
	/// <summary>
	/// DefaultMember names Caption, so reflection and late-bound callers that ask for the default
	/// member get the caption, which matches Caption's DispId 0.
	/// </summary>
	[DefaultMember("Caption")]
	[Guid("91493457-5A91-11CF-8700-00AA0060263B")]
	[ComImport]
	[TypeLibType(4288)]
	[ComVisible(true)]
	public interface IDocumentWindow
	{
		[DispId(2001)]
		HostApplication Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2001)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(2002)]
		object Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2002)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[DispId(2003)]
		ISelection Selection
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2003)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(2004)]
		IView View
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2004)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(2005)]
		IPresentation Presentation
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2005)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// ViewType and WindowState are enum-typed and writable, and the value that is set is
		/// passed to the native window as it is.
		/// </summary>
		[DispId(2006)]
		ViewKind ViewType
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2006)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2006)]
			[param: In]
			set;
		}

		[DispId(2007)]
		IFlagValue BlackAndWhite
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2007)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2007)]
			[param: In]
			set;
		}

		/// <summary>
		/// Active can only be read here. Making the window active goes through Activate instead.
		/// </summary>
		[DispId(2008)]
		IFlagValue Active
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2008)]
			get;
		}

		[DispId(2009)]
		WindowStateKind WindowState
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2009)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2009)]
			[param: In]
			set;
		}

		[DispId(0)]
		string Caption
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// Left, Top, Width and Height are floats, while the pixel conversion methods below return
		/// ints, so a converted result is a whole pixel count.
		/// </summary>
		[DispId(2010)]
		float Left
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2010)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2010)]
			[param: In]
			set;
		}

		[DispId(2011)]
		float Top
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2011)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2011)]
			[param: In]
			set;
		}

		[DispId(2012)]
		float Width
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2012)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2012)]
			[param: In]
			set;
		}

		[DispId(2013)]
		float Height
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2013)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2013)]
			[param: In]
			set;
		}

		[DispId(2014)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void FitToPage();

		[DispId(2015)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Activate();

		/// <summary>
		/// By default this scrolls down by one and nothing else. LargeScroll() sends (1, 0, 0, 0).
		/// LargeScroll(Up: 2) sends (1, 2, 0, 0), because Down keeps its default unless it is
		/// passed as 0.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2016)]
		void LargeScroll(
			[In] int Down = 1, 
			[In] int Up = 0, 
			[In] int ToRight = 0, 
			[In] int ToLeft = 0);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2017)]
		void SmallScroll([In] int Down = 1, [In] int Up = 0, [In] int ToRight = 0, [In] int ToLeft = 0);

		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2018)]
		IDocumentWindow NewWindow();

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2019)]
		void Close();

		/// <summary>
		/// The handle is returned as an int, and the getter is marked restricted in the type
		/// library.
		/// </summary>
		[DispId(2020)]
		int HWND
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2020)]
			[TypeLibFunc(TypeLibFuncFlags.FRestricted)]
			get;
		}

		[DispId(2021)]
		IPane ActivePane
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2021)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(2022)]
		IPanes Panes
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2022)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(2023)]
		int SplitVertical
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2023)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2023)]
			[param: In]
			set;
		}

		[DispId(2024)]
		int SplitHorizontal
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2024)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(2024)]
			[param: In]
			set;
		}

		/// <summary>
		/// The result is marshaled as IDispatch into a plain object, so callers cast it to the
		/// interface they expect.
		/// </summary>
		[DispId(2025)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.IDispatch)]
		object RangeFromPoint([In] int X, [In] int Y);

		[DispId(2026)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int PointsToScreenPixelsX(
			[In]
			float Points);

		[DispId(2027)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int PointsToScreenPixelsY(
			[In]
			float Points);

		/// <summary>
		/// Start defaults to the IFlagValue enum value -1 through the constant cast; pass another
		/// IFlagValue to override it.
		/// </summary>
		[DispId(2028)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ScrollIntoView(
			[In] float Left, 
			[In] float Top, 
			[In] float Width, 
			[In] float Height, 
			[In]
			IFlagValue Start = (IFlagValue)(-1));
	}
}
