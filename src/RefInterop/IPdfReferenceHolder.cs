/*
 * Exposes to COM two read-only properties: a reference object and a PDF object.
 */
using System.Runtime.InteropServices;

namespace RefInterop
{
    [ComVisible(true)]
    public interface IPdfReferenceHolder
    {
        ReferenceObject Ref { get; }
        EnumBase PdfObject { get; }
    }
}
