/*
 * A read-only COM view of animation settings: every member is a property getter, and the runtime
 * forwards each call to the underlying COM object by DispId instead of running managed code.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace AnimationInterop
{
	/// <summary>
	/// The Guid picks the COM interface this binds to. With no InterfaceType attribute the
	/// interface defaults to dual, so the member order here must match the COM vtable.
	/// </summary>
	[Guid("914934E2-5A91-11CF-8700-00AA0060263B")]
	[TypeLibType(4288), ComVisible(true)]
	[ComImport]
	public interface IAnimationSettings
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
		AfterEffectKind AfterEffect
		{
			[DispId(2003)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[DispId(2004)]
		IFlagValue AnimateBackground
		{
			[DispId(2004)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[DispId(2005)]
		IFlagValue AnimateTextInReverse
		{
			[DispId(2005)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		[DispId(2006)]
		BuildLevelKind BuildByLevelEffect
		{
			[DispId(2006)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// Dim, PlaySettings and SoundEffect are marshalled as interface pointers, so each returns
		/// another COM object rather than a plain value.
		/// </summary>
		[DispId(2007)]
		ColorValue Dim
		{
			[DispId(2007)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(2008)]
		PlaySettingsInfo PlaySettings
		{
			[DispId(2008)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(2009)]
		SoundEffectInfo SoundEffect
		{
			[DispId(2009)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(2010)]
		TextUnitKind TextUnitEffect
		{
			[DispId(2010)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			get;
		}
	}
}
