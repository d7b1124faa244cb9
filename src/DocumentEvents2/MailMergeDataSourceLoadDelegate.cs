/*
 * Delegate for a handler that receives a Document marshaled as a COM interface.
 */
namespace DocumentEvents2
{
    using xf9pwPkNrKMxHgBClQm2;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void MailMergeDataSourceLoadDelegate([In, MarshalAs(UnmanagedType.Interface)] Document Doc);
}
