/*
 * Declares a dual COM interface through which managed code reads an object's animation settings.
 * All ten properties are read-only getters, with no managed body. Each forwards by dispatch ID to
 * the native object behind the runtime-callable wrapper.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace AnimationInterop
{
  /// <summary>
  /// FNonExtensible means late-bound callers cannot add members at run time. FDual allows both
  /// vtable and IDispatch calls, so the member order here must match the native vtable.
  /// </summary>
  [ComImport, Guid("914934E2-5A91-11CF-8700-00AA0060263B"), ComVisible(true), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
  public interface IAnimationSettings
  {
    [DispId(2001)]
    HostApplication Application { [MethodImpl(MethodImplOptions.InternalCall), DispId(2001)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    /// <summary>
    /// Parent is marshaled as IDispatch, so callers get a late-bound object and must cast it or use
    /// dynamic to reach its members.
    /// </summary>
    [DispId(2002)]
    object Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(2002)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

    [DispId(2003)]
    AfterEffectKind AfterEffect { [MethodImpl(MethodImplOptions.InternalCall), DispId(2003)] get; }

    [DispId(2004)]
    IFlagValue AnimateBackground { [MethodImpl(MethodImplOptions.InternalCall), DispId(2004)] get; }

    [DispId(2005)]
    IFlagValue AnimateTextInReverse { [MethodImpl(MethodImplOptions.InternalCall), DispId(2005)] get; }

    [DispId(2006)]
    BuildLevelKind BuildByLevelEffect { [MethodImpl(MethodImplOptions.InternalCall), DispId(2006)] get; }

    /// <summary>
    /// Dim, PlaySettings and SoundEffect return COM interface pointers, unlike the enum-typed
    /// properties around them.
    /// </summary>
    [DispId(2007)]
    ColorValue Dim { [MethodImpl(MethodImplOptions.InternalCall), DispId(2007)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    [DispId(2008)]
    PlaySettingsInfo PlaySettings { [MethodImpl(MethodImplOptions.InternalCall), DispId(2008)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    [DispId(2009)]
    SoundEffectInfo SoundEffect { [MethodImpl(MethodImplOptions.InternalCall), DispId(2009)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    [DispId(2010)]
    TextUnitKind TextUnitEffect { [MethodImpl(MethodImplOptions.InternalCall), DispId(2010)] get; }
  }
}
