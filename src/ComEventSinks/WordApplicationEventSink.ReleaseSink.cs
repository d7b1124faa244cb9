using System.Runtime.InteropServices;
using System.Threading;

namespace ComEventSinks
{
  sealed partial class WordApplicationEventSink
  {
    /// <summary>
    /// Dispose's cleanup: unadvises every sink still advised and releases the connection point, as
    /// the last remove does, so the next add finds the point again.
    /// </summary>
    private void ReleaseSink()
    {
      Monitor.Enter(this);
      try
      {
        if (this.eventConnectionPoint != null)
        {
          foreach (ConnectionEntries.DocumentEventSink sink in this.eventSinks)
            this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
          Marshal.ReleaseComObject(this.eventConnectionPoint);
          this.eventConnectionPoint = null;
          this.eventSinks = null;
        }
      }
      finally
      {
        Monitor.Exit(this);
      }
    }
  }
}
