/*
 * A parameterless, void-returning callback delegate, kept hidden from COM through
 * ComVisible(false).
 */
namespace Wc4cX9kFCkiqo3OIpr1U
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void SimpleCallback();
}
