/*
 * Declares an imported dual COM interface for reading a comment: its host application, parent,
 * author name and initials, text, timestamp, author index and position, plus a Delete method.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[Guid("914934D5-5A91-11CF-8700-00AA0060263B")]
[TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
[ComImport]
[ComVisible(true)]
public interface ICommentInfo
{
    [DispId(2001)]
    HostApplication Application
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2001)]
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
    /// <summary>
    /// Parent comes back as a plain IDispatch object, so its concrete type is known only at run
    /// time.
    /// </summary>
    [DispId(2002)]
    object Parent
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2002)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        get;
    }
    /// <summary>
    /// Strings come back as BSTRs; the interop layer converts each one to a managed string and
    /// frees the native copy.
    /// </summary>
    [DispId(2003)]
    string Author
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2003)]
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }
    [DispId(2004)]
    string AuthorInitials
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2004)]
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }
    [DispId(2005)]
    string Text
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2005)]
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }
    /// <summary>
    /// By default, a DateTime return is marshalled from an OLE Automation DATE value.
    /// </summary>
    [DispId(2006)]
    System.DateTime DateTime
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2006)]
        get;
    }
    [DispId(2007)]
    int AuthorIndex
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2007)]
        get;
    }
    [DispId(2008)]
    float Left
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2008)]
        get;
    }
    [DispId(2009)]
    float Top
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2009)]
        get;
    }

    /// <summary>
    /// Delete is the only method, and member order fixes vtable slots, so it must stay after the
    /// Top getter.
    /// </summary>
    [DispId(2010)]
    [MethodImpl(MethodImplOptions.InternalCall)]
    void Delete();
}
