namespace ExcelEventSinks {
    internal sealed partial class ExcelEventSink {
        /// <summary>
        /// Dispose's cleanup: unadvises every entry still advised and releases the connection point,
        /// as the last remove does, so the next add finds the point again.
        /// </summary>
        private void ReleaseSink() {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint != null) {
                    foreach (AdviseEntry entry in entries) {
                        connectionPoint.Unadvise(entry.Cookie);
                    }
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                    connectionPoint = null;
                    entries = null;
                }
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }
    }
}
