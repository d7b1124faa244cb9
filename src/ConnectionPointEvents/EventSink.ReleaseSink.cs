using System.Runtime.InteropServices;
using System.Threading;
using ChartEvents;
namespace ConnectionPointEvents;
internal sealed partial class EventSink
{
    /// <summary>
    /// Dispose's cleanup: unadvises every record still advised and releases the connection point, as
    /// the last remove does, so the next add finds the point again.
    /// </summary>
    private void ReleaseSink()
    {
        Monitor.Enter(this);
        try
        {
            if (connectionPoint != null)
            {
                foreach (AdviseRecord record in sinks)
                {
                    connectionPoint.Unadvise(record.AdviseCookie);
                }
                Marshal.ReleaseComObject(connectionPoint);
                connectionPoint = null;
                sinks = null;
            }
        }
        finally
        {
            Monitor.Exit(this);
        }
    }
}
