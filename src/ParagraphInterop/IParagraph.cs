/*
 * Declares a COM-imported paragraph that exposes its text range, borders and HTML divisions,
 * read-write indent and spacing values, and a Delete operation. Each accessor is a separate native
 * call through the runtime's COM wrapper, so reading or writing several values costs one call
 * apiece. Member order must match the native interface.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace ParagraphInterop
{
	[Guid("000209E7-0000-0000-C000-000000000046")]
	[ComImport]
	[TypeLibType(4288)]
	[ComVisible(true)]
	public interface IParagraph
	{
		[DispId(1000)]
		IApplication Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1000)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1001)]
		int Creator
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1001)]
			get;
		}

		[DispId(1002)]
		object Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1002)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		[DispId(1)]
		IRange Range
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1100)]
		IBorders Borders
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1100)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// LeftIndent, RightIndent, SpaceBefore and SpaceAfter are plain floats passed by value.
		/// Nothing in this declaration limits their range; whatever is set goes straight to the
		/// native object.
		/// </summary>
		[DispId(3)]
		float LeftIndent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(3)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(3)]
			[param: In]
			set;
		}

		[DispId(4)]
		float RightIndent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(4)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(4)]
			[param: In]
			set;
		}

		[DispId(5)]
		float SpaceBefore
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(5)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(5)]
			[param: In]
			set;
		}

		[DispId(6)]
		float SpaceAfter
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(6)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(6)]
			[param: In]
			set;
		}

		[DispId(7)]
		IDivisions HTMLDivisions
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(7)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// LevelsUp is an optional VARIANT passed by reference, so C# callers who supply it need an
		/// object variable. The result is typed as another IParagraph.
		/// </summary>
		[DispId(8)]
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		IParagraph HTMLDivisionParent(
			[In][Optional][MarshalAs(UnmanagedType.Struct)] ref object LevelsUp);

		/// <summary>
		/// Delete takes no parameters and returns nothing, so a native failure shows up only as an
		/// exception thrown by the COM wrapper.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(101)]
		void Delete();
	}
}
