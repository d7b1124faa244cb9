/*
 * Declares a static Hashtable field for a COM-visible partial class.
 */
using System.Runtime.InteropServices;
namespace Registry 
{
[ComVisible(true)]
public partial class ObjectRegistry  
{
/// <summary>
/// Shared by all instances; readonly fixes the reference, not the contents.
/// </summary>
private static readonly System.Collections.Hashtable entries;
}
}
