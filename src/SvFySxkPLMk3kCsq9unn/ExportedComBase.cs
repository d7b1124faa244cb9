using System.Runtime.InteropServices;

namespace SvFySxkPLMk3kCsq9unn
{
    /// <summary>
    /// Base of ComExports.ComExportedObject, not in the first commit; nothing calls a member of it.
    /// </summary>
    [ComVisible(true)]
    public abstract class ExportedComBase
    {
    }
}
