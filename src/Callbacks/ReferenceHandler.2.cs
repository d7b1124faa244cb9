/*
 * Callback signature that receives one referenced object, passed as a COM interface pointer.
 */
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace Callbacks
{
  [ComVisible(false)]
  public delegate void ReferenceHandler([MarshalAs(UnmanagedType.Interface)] ReferencedObject Reference);
}
