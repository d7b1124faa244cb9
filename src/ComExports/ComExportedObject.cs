/*
 * COM-visible sealed class with no generated class interface, holding one public integer field
 * that the internal constructor sets to zero.
 */
using System.Runtime.InteropServices;
using SvFySxkPLMk3kCsq9unn;
namespace ComExports;
[ComVisible(true)]
[ClassInterface(ClassInterfaceType.None)]
public sealed class ComExportedObject
    : ExportedComBase
{
    public int ExportState;
    internal ComExportedObject()
    {
        ExportState = 0;
    }
}
