/*
 * Declares a dual COM interface for a named text range. Its Value is the default member, so
 * late-bound callers reading or assigning the object itself get its text. Strings cross as BSTRs
 * in both directions. Delete and Insert act on the range through the native object, with Insert
 * returning an IRange.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Reflection;

namespace TextRangeInterop
{
  [ComImport, ComVisible(true), DefaultMember("Value"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual), Guid("00020936-0000-0000-C000-000000000046")]
  public interface ITextRange
  {
    [DispId(1000)]
    IApplication Application { [MethodImpl(MethodImplOptions.InternalCall), DispId(1000)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    [DispId(1001)]
    int Creator { [MethodImpl(MethodImplOptions.InternalCall), DispId(1001)] get; }

    [DispId(1002)]
    object Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(1002)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

    [DispId(1)]
    int Index { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] get; }

    /// <summary>
    /// Name can be read and assigned, while StyleName below is read-only.
    /// </summary>
    [DispId(2)]
    string Name { [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

    [DispId(3)]
    string StyleName { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] [return: MarshalAs(UnmanagedType.BStr)] get; }

    /// <summary>
    /// DispId 0 together with DefaultMember("Value") makes Value the default property for
    /// late-bound access.
    /// </summary>
    [DispId(0)]
    string Value { [MethodImpl(MethodImplOptions.InternalCall), DispId(0)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

    [MethodImpl(MethodImplOptions.InternalCall), DispId(101)]
    void Delete();

    /// <summary>
    /// RichText is an optional by-ref VARIANT (UnmanagedType.Struct). Pass Type.Missing to leave it
    /// unset when the call site cannot omit the ref argument.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), DispId(102)] [return: MarshalAs(UnmanagedType.Interface)]
    IRange Insert([In, MarshalAs(UnmanagedType.Interface)] IRange Where, [MarshalAs(UnmanagedType.Struct), Optional, In] ref object RichText);
  }
}
