/*
 * Declares the callback signature for a document-open event, which receives the opened Document.
 */
using System.Runtime.InteropServices;

namespace DocumentEvents4
{
	using xf9pwPkNrKMxHgBClQm2;
	[ComVisible(false)]
	public delegate void DocumentOpenDelegate([In][MarshalAs(UnmanagedType.Interface)] Document Doc);
}
