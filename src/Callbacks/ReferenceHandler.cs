/*
 * Callback signature that receives a ReferencedObject as a COM interface pointer and is itself
 * hidden from COM.
 */
using System.Runtime.InteropServices;

namespace Callbacks
{
	[ComVisible(false)]
	public delegate void ReferenceHandler([MarshalAs(UnmanagedType.Interface)] ReferencedObject Reference);
}
