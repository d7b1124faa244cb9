/*
 * Dual COM interface of effect settings. Read-only accessors hand back the application, the
 * parent, and the dim colour, sound and play-settings objects, while the remaining properties can
 * be both read and assigned. Binding goes through the vtable in declaration order, and the DispIds
 * 2001 to 2016 follow that same order. Inserting or moving a property therefore shifts every later
 * slot and breaks calls.
 */
#pragma warning disable CS0108

namespace Automation.Slides
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Without an InterfaceType attribute, a ComImport interface defaults to dual, matching the
    /// FDual type-library flag.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("9149348B-5A91-11CF-8700-00AA0060263B")]
    [ComImport]
    [ComVisible(true)]
    public interface ISlideEffect
    {
        //
        // Summary:
        //     Returns the top-level Application object.
        //
        // Returns:
        //     The top-level Application object.
        [DispId(2001)]
        HostApplication Application { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2001)][return: MarshalAs(UnmanagedType.Interface)] get; }

        //
        // Summary:
        //     Returns the parent object.
        //
        // Returns:
        //     The parent object.
        [DispId(2002)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2002)][return: MarshalAs(UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// DimColor, SoundEffect and PlaySettings have getters only, and they return interface
        /// pointers rather than plain values.
        /// </summary>
        [DispId(2003)]
        ColorValue DimColor { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2003)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(2004)]
        SoundEffectInfo SoundEffect { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2004)][return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// Setters take their value as [In] only, so nothing is marshaled back to the caller after
        /// the call.
        /// </summary>
        [DispId(2005)]
        EntryEffectKind EntryEffect { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2005)] get; [param: In][DispId(2005)][MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(2006)]
        AfterEffectKind AfterEffect { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2006)] get; [DispId(2006)][param: In][MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(2007)]
        int AnimationOrder { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2007)] get; [DispId(2007)][param: In][MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(2008)]
        AdvanceModeKind AdvanceMode { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2008)] get; [DispId(2008)][param: In][MethodImpl(MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// AdvanceTime is a float, marshaled as a 4-byte single.
        /// </summary>
        [DispId(2009)]
        float AdvanceTime { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2009)] get; [DispId(2009)][param: In][MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(2010)]
        PlaySettingsInfo PlaySettings { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2010)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(2011)]
        TextLevelKind TextLevelEffect { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2011)] get; [DispId(2011)][param: In][MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(2012)]
        TextUnitKind TextUnitEffect { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2012)] get; [DispId(2012)][param: In][MethodImpl(MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// Animate, AnimateBackground and AnimateTextInReverse are typed IFlagValue rather than
        /// bool, and unlike the read-only interface getters they carry no MarshalAs attribute.
        /// </summary>
        [DispId(2013)]
        IFlagValue Animate { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2013)] get; [param: In][DispId(2013)][MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(2014)]
        IFlagValue AnimateBackground { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2014)] get; [param: In][DispId(2014)][MethodImpl(MethodImplOptions.InternalCall)] set; }

        [DispId(2015)]
        IFlagValue AnimateTextInReverse { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2015)] get; [DispId(2015)][param: In][MethodImpl(MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// As the last declared member, ChartUnitEffect occupies the final vtable slot of this
        /// interface.
        /// </summary>
        [DispId(2016)]
        ChartEffectKind ChartUnitEffect { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2016)] get; [param: In][DispId(2016)][MethodImpl(MethodImplOptions.InternalCall)] set; }
    }
}
