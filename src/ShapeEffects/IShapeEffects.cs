/*
 * Declares a COM dual interface for a shape's visual effects. Each of its four read-only
 * properties returns an interface pointer to a separate format object, reached through the vtable
 * or through IDispatch by the DispId given.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ShapeEffects
{
    /// <summary>
    /// Member order must match the COM vtable, so reordering or inserting properties here would
    /// send calls to the wrong slots.
    /// </summary>
    [ComImport]
    [ComVisible(true)]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("914934F8-5A91-11CF-8700-00AA0060263B")]
    public interface IShapeEffects
    {
        [DispId(2001)]
        FillFormat Fill { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2001)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get; }
        [DispId(2002)]
        dWOhDyk4vgOYMle5egJk.PictureFormat Picture { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2002)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get; }
        [DispId(2003)]
        pZiTWPabDvl3imbkut0.ReflectionFormat Reflection { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2003)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get; }
        [DispId(2004)]
        nXUsv2k4LHIwC9gF418U.ShadowFormat Shadow { [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2004)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get; }
    }
}
