using System.Runtime.InteropServices;

namespace Interop.Documents
{
    using xf9pwPkNrKMxHgBClQm2;
    /// <summary>
    /// Delegate for a COM connectable object's event sink.
    /// </summary>
    [global::System.Runtime.InteropServices.ComVisible(false)]
    public delegate void DocumentBeforeCloseHandler([In, MarshalAs(UnmanagedType.Interface)] Document Doc, [In] ref bool Cancel);
}
