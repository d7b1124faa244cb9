/*
 * A named text item over COM: Value is the default member for reading and writing its text, Name
 * has both a getter and a setter, and Index and StyleName are read-only. Delete takes no
 * arguments, and Insert takes a target IRange and returns an IRange.
 */
using System;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace TextRangeInterop
{
	/// <summary>
	/// No InterfaceType attribute, so this is a dual interface and its members must stay in vtable
	/// order.
	/// </summary>
	[Guid("00020936-0000-0000-C000-000000000046")]
	[TypeLibType(4288), ComVisible(true)]
	[ComImport]
	[DefaultMember("Value")]
	public interface ITextRange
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
		int Index
		{
			[DispId(1)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[DispId(2)]
		string Name
		{
			[DispId(2)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			[DispId(2)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			set;
		}

		[DispId(3)]
		string StyleName
		{
			[DispId(3)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// DispId 0 and DefaultMember("Value") together make Value the default property. Both
		/// accessors marshal the string as a BSTR.
		/// </summary>
		[DispId(0)]
		string Value
		{
			[DispId(0)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[DispId(0)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[DispId(101)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Delete();

		/// <summary>
		/// RichText is optional and is marshalled as a VARIANT passed by reference, so callers may
		/// leave it out or pass any value COM can carry.
		/// </summary>
		[DispId(102)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.Interface)]
		IRange Insert([In][MarshalAs(UnmanagedType.Interface)] IRange Where, [Optional][In][MarshalAs(UnmanagedType.Struct)] ref object RichText);
	}
}
