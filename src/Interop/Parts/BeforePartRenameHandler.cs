using System.Runtime.InteropServices;
using fa2pR5arWO2whVgAWci;

namespace Interop.Parts
{
    /// <summary>
    /// Delegate for a COM connectable object's event sink.
    /// </summary>
    [global::System.Runtime.InteropServices.ComVisible(false)]
    public delegate void BeforePartRenameHandler([In, MarshalAs(UnmanagedType.Interface)] gNOSQhaQLin1iZDawty OldPart);
}
