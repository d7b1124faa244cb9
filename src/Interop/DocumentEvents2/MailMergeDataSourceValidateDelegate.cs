/*
 * Handler signature that takes a COM Document and a by-reference Handled flag the handler may set.
 */
namespace Interop.DocumentEvents2 {
    using System.Runtime.InteropServices;
    using xf9pwPkNrKMxHgBClQm2;
    
    
    [ComVisible(false)]
    public delegate void MailMergeDataSourceValidateDelegate([In()] [MarshalAs(UnmanagedType.Interface)] Document Doc, [In()] ref bool Handled);
}
