/*
 * Callback signature reporting a map, a refresh flag and a result.
 */
#pragma warning disable CS0108

namespace Automation.MapCallbacks
{
    using System.Runtime.InteropServices;
#pragma warning restore CS0108

    [ComVisible(false)]
    public delegate void MapRefreshHandler([In] [MarshalAs(UnmanagedType.Interface)] IMap Map, [In] bool IsRefresh, [In] MapResult Result);
}
