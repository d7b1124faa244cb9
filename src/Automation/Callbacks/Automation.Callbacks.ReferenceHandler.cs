/*
 * Declares a callback that receives one object passed as a COM interface.
 */
using System.Runtime.InteropServices;

namespace Automation.Callbacks
{
	[ComVisible(false)]
	public delegate void ReferenceHandler([In, MarshalAs(UnmanagedType.Interface)] ReferencedObject Reference);
}
