/*
 * Declares a callback that reports a map, a refresh flag and a result.
 */
namespace Automation.MapCallbacks
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void MapRefreshHandler([In, MarshalAs(UnmanagedType.Interface)] IMap Map, [In] bool IsRefresh, [In] MapResult Result);
}
