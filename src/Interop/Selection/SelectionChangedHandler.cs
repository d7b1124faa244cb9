using System.Runtime.InteropServices;

namespace Interop.Selection
{
    /// <summary>
    /// Delegate for a COM connectable object's event sink.
    /// </summary>
    [global::System.Runtime.InteropServices.ComVisible(false)]
    public delegate void SelectionChangedHandler([In, MarshalAs(UnmanagedType.Interface)] ISelection Sel);
}
