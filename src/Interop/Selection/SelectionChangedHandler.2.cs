/*
 * Handler signature that receives one ISelection marshaled as a COM interface and returns nothing.
 */
using System.Runtime.InteropServices;

namespace Interop.Selection
{
    #region Delegates

    [ComVisible(false)]
    public delegate void SelectionChangedHandler(
        [In] [MarshalAs(UnmanagedType.Interface)] ISelection Sel
        );

    #endregion
}
