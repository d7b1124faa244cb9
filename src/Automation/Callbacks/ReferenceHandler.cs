/*
 * Callback signature that receives one referenced object, passed in as a COM interface pointer.
 */
#pragma warning disable CS0108

namespace Automation.Callbacks
{
    using System.Runtime.InteropServices;


    [ComVisible(false)]
    public delegate void ReferenceHandler([In][MarshalAs(UnmanagedType.Interface)] ReferencedObject Reference);
}
