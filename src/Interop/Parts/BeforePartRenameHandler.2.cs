/*
 * Handler signature that receives one IPart marshaled as a COM interface and returns nothing.
 */
using System.Runtime.InteropServices;

namespace Interop.Parts
{
    #region Delegates

    [ComVisible(false)]
    public delegate void BeforePartRenameHandler(
        [In] [MarshalAs(UnmanagedType.Interface)] IPart OldPart
        );

    #endregion
}
