/*
 * Declares a delegate, hidden from COM, that receives a Document marshalled as an interface.
 */
using System.Runtime.InteropServices;

namespace DocumentEvents2
{
    using xf9pwPkNrKMxHgBClQm2;
    [ComVisible(false)]
    public delegate void EPostagePropertyDialogDelegate(
        [In, MarshalAs(UnmanagedType.Interface)]
        Document Doc);
}
