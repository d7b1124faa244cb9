/*
 * Handler signature taking a Document and a by-ref Cancel flag that the handler can set.
 */
using System.Runtime.InteropServices;

namespace Interop.Documents
{
    #region Delegates

    [ComVisible(false)]
    public delegate void DocumentBeforeCloseHandler(
        [In] [MarshalAs(UnmanagedType.Interface)] Document Doc,
        [In] ref bool Cancel
        );

    #endregion
}
