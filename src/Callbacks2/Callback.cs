/*
 * Declares a parameterless, void-returning delegate that is hidden from COM clients.
 */
using System.Runtime.InteropServices;

namespace Callbacks2
{
    [ComVisible(false)]
    public delegate void Callback();
}
