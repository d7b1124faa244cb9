/*
 * Declares a COM interface for a text ruler, exposing its application, parent, tab stop collection
 * and level collection as read-only properties. The runtime implements each getter by calling into
 * the COM object under the matching dispatch ID. For that reason, these IDs and this member order
 * must stay aligned with the component's type library.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
namespace TextRulerInterop{
    [ComImport, Guid("91493490-5A91-11CF-8700-00AA0060263B"), TypeLibType(4288)]
    [ComVisible(true)]
    public interface ITextRuler    {
        [DispId(2001)]
        xLDFoEkTlVU53L7t8yaL.HostApplication Application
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
        dyqme9k4z0fqk4b4q7Md.ITabStopCollection TabStops
        {
            // The interface marshalling gives the caller a runtime-callable wrapper around the
            // returned collection object, not a managed copy.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2003)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(2004)]
        LFqsvYk4XO8IaFTlm3kL.IRulerLevelCollection Levels
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2004)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }
}
