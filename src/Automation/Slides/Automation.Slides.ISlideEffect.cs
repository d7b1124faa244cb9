/*
 * Describes the settings of one slide effect as properties that the runtime forwards to a COM
 * server. It is imported with ComImport and no InterfaceType attribute, so it is dual and called
 * through vtable slots in declaration order. Its sixteen properties must therefore keep this
 * order. Their DispIds run from 2001 to 2016.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Security;

namespace Automation.Slides
{
	[ComImport, Guid("9149348B-5A91-11CF-8700-00AA0060263B"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), ComVisible(true)]
	public interface ISlideEffect
	{
		/// <summary>
		/// Parent is returned as IDispatch, so its concrete type is known only at run time.
		/// </summary>
		[DispId(2001)]
		HostApplication Application
		{
			[DispId(2001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(2002)]
		object Parent
		{
			[DispId(2002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}

		/// <summary>
		/// DimColor, SoundEffect and PlaySettings have only getters and return COM interfaces. Any
		/// change to them goes through the returned object rather than through an assignment here.
		/// </summary>
		[DispId(2003)]
		ColorValue DimColor
		{
			[DispId(2003), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(2004)]
		SoundEffectInfo SoundEffect
		{
			[DispId(2004), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// Enum-typed setters such as EntryEffect pass whatever integer the enum holds, with no
		/// range check on the managed side. A value the server rejects comes back as an exception.
		/// </summary>
		[DispId(2005)]
		EntryEffectKind EntryEffect
		{
			[DispId(2005), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			// The In marker makes the value travel one way into the server, and nothing is copied
			// back after the set.
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(2005)]
			[param: In]
			set;
		}

		[DispId(2006)]
		AfterEffectKind AfterEffect
		{
			[DispId(2006), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[param: In]
			[DispId(2006), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			set;
		}

		/// <summary>
		/// AnimationOrder and AdvanceTime take a plain int and float with no managed check, so any
		/// range rule is left to the server.
		/// </summary>
		[DispId(2007)]
		int AnimationOrder
		{
			[DispId(2007), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[param: In]
			[DispId(2007), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			set;
		}

		[DispId(2008)]
		AdvanceModeKind AdvanceMode
		{
			[DispId(2008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[param: In]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(2008)]
			set;
		}

		[DispId(2009)]
		float AdvanceTime
		{
			[DispId(2009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(2009)]
			[param: In]
			set;
		}

		[DispId(2010)]
		PlaySettingsInfo PlaySettings
		{
			[DispId(2010), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(2011)]
		TextLevelKind TextLevelEffect
		{
			[DispId(2011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[DispId(2011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}

		[DispId(2012)]
		TextUnitKind TextUnitEffect
		{
			[DispId(2012), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[DispId(2012), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}

		/// <summary>
		/// Animate, AnimateBackground and AnimateTextInReverse use IFlagValue rather than bool.
		/// They have no MarshalAs attribute, so that type's default marshaling applies on both get
		/// and set.
		/// </summary>
		[DispId(2013)]
		IFlagValue Animate
		{
			[DispId(2013), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[param: In]
			[DispId(2013), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			set;
		}

		[DispId(2014)]
		IFlagValue AnimateBackground
		{
			[DispId(2014), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[DispId(2014), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}

		[DispId(2015)]
		IFlagValue AnimateTextInReverse
		{
			[DispId(2015), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[DispId(2015), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}

		/// <summary>
		/// This property ends the DispId run at 2016. A new member placed after it keeps every
		/// earlier vtable slot unchanged.
		/// </summary>
		[DispId(2016)]
		ChartEffectKind ChartUnitEffect
		{
			[DispId(2016), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			get;
			[DispId(2016), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[param: In]
			set;
		}
	}
}
