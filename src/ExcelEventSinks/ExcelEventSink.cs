/*
 * Connects .NET handler delegates to COM connection-point events, with one advise per handler. The
 * constructor only stores the container object. The first add_ call for any event runs Initialize
 * under a lock on this instance; Initialize looks up a single connection point by a fixed
 * interface id and creates the shared entries list. Each add_ method advises a new AdviseEntry,
 * keeps its cookie and stores the handler in that entry's field for its own event. Each remove_
 * method, gated by a GetFlag check, unadvises the first matching entry and releases the connection
 * point once no entries remain, so the next add_ starts over.
 */
using System;

namespace ExcelEventSinks {
    internal sealed partial class ExcelEventSink : SinkBase, System.IDisposable {
        /// <summary>
        /// Container the sink was built on. Initialize queries it whenever the connection point has
        /// to be obtained again, so it must stay valid for as long as handlers may be added.
        /// </summary>
        private System.Runtime.InteropServices.UCOMIConnectionPointContainer connectionPointContainer;
        /// <summary>
        /// Holds one AdviseEntry per registered handler, of every event kind, in registration
        /// order. It is null before the first Initialize and again after the last entry is removed.
        /// Its Count across all events, not a per-event count, decides when a remove releases the
        /// connection point.
        /// </summary>
        private System.Collections.ArrayList entries;
        /// <summary>
        /// Connection point on which all entries are advised. Null also marks "not connected": each
        /// add_ method calls Initialize when it sees null, and the remove_ methods set it back to
        /// null after releasing it.
        /// </summary>
        private System.Runtime.InteropServices.UCOMIConnectionPoint connectionPoint;
        /// <summary>
        /// Obtains the connection point and starts a new entries list. Every caller holds the lock
        /// on this instance and calls it only while connectionPoint is null, so it never replaces a
        /// live connection point or drops advised entries.
        /// </summary>
        private void Initialize() {
            // The whole lookup depends on GetFlag(32128). When that returns false, connectionPoint
            // and entries keep the values they had before the call.
            if (Resources2.StringTable.GetFlag(32128)) {
                System.Runtime.InteropServices.UCOMIConnectionPoint point = null;
                // The array is passed whole to the Guid(byte[]) constructor, which requires
                // exactly 16 bytes. Resizing or reordering it changes the interface id that is
                // looked up.
                byte[] iid = new byte[16];
                iid[0] = 19;
                iid[1] = 68;
                iid[2] = 2;
                iid[3] = 0;
                iid[4] = 0;
                iid[5] = 0;
                iid[6] = 0;
                iid[7] = 0;
                iid[8] = 192;
                iid[9] = 0;
                iid[10] = 0;
                iid[11] = 0;
                iid[12] = 0;
                iid[13] = 0;
                iid[14] = 0;
                iid[15] = 70;
                System.Guid eventsId = new System.Guid(iid);
                // FindConnectionPoint asks the container for its connection point for that
                // interface id and hands it back through the out parameter. The field is assigned
                // only after the call returns.
                connectionPointContainer.FindConnectionPoint(ref eventsId, out point);
                connectionPoint = point;
                // Starts an empty list. Entries from any earlier connection were dropped together
                // with that connection point, so nothing advised is lost here.
                entries = new System.Collections.ArrayList();
            }
        }

        /// <summary>
        /// Registers one AfterCalculate handler. Under the lock it makes sure a connection point
        /// exists, advises a new AdviseEntry on it and records that entry. Adding the same delegate
        /// twice creates two entries with two cookies, and each later remove takes away only one of
        /// them.
        /// </summary>
        public void add_AfterCalculate(AfterCalculateHandler handler) {
            // Locking on this instance serializes this method with every other add_ and remove_
            // method. As a result, Initialize runs once per disconnected period and entries is
            // never changed by two threads at once.
            System.Threading.Monitor.Enter(this);
            try {
                // Connects lazily: the first handler of any event, or the first one after the last
                // handler was removed, triggers Initialize.
                if (connectionPoint == null) {
                    Initialize();
                }
                // Each handler gets its own sink object and its own advise, so every handler has a
                // separate cookie and can be detached without affecting the others.
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                // Advise registers the entry with the connection point and returns a cookie for
                // this connection. If Advise throws, the entry is never added to entries, and the
                // finally block still releases the lock.
                connectionPoint.Advise(entry, out cookie);
                // The cookie must be kept because remove_AfterCalculate passes it to Unadvise to
                // detach exactly this entry.
                entry.Cookie = cookie;
                // Only this one event field is set. Each remove method matches entries by the
                // field for its own event, so an AfterCalculate entry is never taken by another
                // event's remove.
                entry.AfterCalculate = handler;
                // The list keeps registration order, which decides which of several equal handlers
                // a remove finds first.
                entries.Add(entry);
            } finally {
                // Calling Exit in finally keeps the monitor balanced even when Initialize or
                // Advise throws.
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// When GetFlag(32132) returns true, the method returns at once without touching entries or
        /// the connection point. When it returns false, one matching AfterCalculate handler is
        /// unregistered under the lock.
        /// </summary>
        public void remove_AfterCalculate(AfterCalculateHandler handler) {
            if (Resources2.StringTable.GetFlag(32132)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    // Takes the list size before any removal. A null list, whether never connected
                    // or already released, gives 0, so removing a handler that was never added
                    // does nothing.
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    // This guard is needed because a do-while body runs before its condition is
                    // tested; with count 0 it would index an empty list.
                    if (0 < count) {
                        do {
                            // Entries of all event kinds share this list, so the cast holds for
                            // every element, but many elements checked here may belong to other
                            // events.
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            // Matching uses Delegate.Equals, which compares target and method
                            // (and, for multicast delegates, the whole invocation list). A
                            // delegate freshly built from the same instance method therefore
                            // matches the stored one. The null test skips entries registered for
                            // other events.
                            if (entry.AfterCalculate != null && entry.AfterCalculate.Equals(handler)) {
                                // The list becomes one shorter here. The loop exits right after,
                                // so the shifted indices are never read.
                                entries.RemoveAt(index);
                                // Detaches the entry from the connection point using the cookie
                                // saved by add_AfterCalculate.
                                connectionPoint.Unadvise(entry.Cookie);
                                // count is the size before removal, so count > 1 means entries of
                                // this or other events are still advised and the connection point
                                // must stay. Example: with three entries and the match at index 1,
                                // that entry is removed and unadvised, and two remain on a live
                                // connection point.
                                if (count > 1) {
                                    break;
                                }
                                // This is reached only when count was 1, so the list is now empty.
                                // ReleaseComObject drops this wrapper's reference to the
                                // connection point.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                // Nulling both fields returns the sink to its starting state. The
                                // next add_ call for any event then runs Initialize and gets a new
                                // connection point and a new list.
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            // The index advances only on a miss. If nothing matches, the loop ends
                            // with index equal to count and no state changes.
                            index++;
                        }while (index < count);
                    }
                } finally {
                    // Releasing the monitor in finally keeps the lock balanced even if Unadvise or
                    // ReleaseComObject throws.
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Registers a WorkbookRowsetComplete handler in the same way: lazy Initialize under the
        /// lock, then one new advised entry holding this handler and its cookie. It shares the
        /// single connection point and list with all other events.
        /// </summary>
        public void add_WorkbookRowsetComplete(WorkbookRowsetCompleteHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                // A connection point left over from handlers of other events is reused here; only
                // a null field leads to a new lookup.
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookRowsetComplete = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Does nothing when GetFlag(32136) returns true. Otherwise it removes the first entry
        /// whose WorkbookRowsetComplete handler equals the argument, unadvises it, and releases the
        /// connection point if that entry was the only one in the list.
        /// </summary>
        public void remove_WorkbookRowsetComplete(WorkbookRowsetCompleteHandler handler) {
            if (Resources2.StringTable.GetFlag(32136)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookRowsetComplete != null && entry.WorkbookRowsetComplete.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                // Example: entries holds one AfterCalculate entry and this one, so
                                // count is 2. This entry is removed and unadvised, and the loop
                                // breaks with the connection point still serving AfterCalculate.
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookAfterXmlExport handler as its own advised entry. The entry's cookie is
        /// stored before the entry is listed, so any entry in the list can be unadvised.
        /// </summary>
        public void add_WorkbookAfterXmlExport(WorkbookAfterXmlExportHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookAfterXmlExport = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Returns without change when GetFlag(32140) is true. On false, it scans entries in order
        /// and detaches only the first WorkbookAfterXmlExport entry equal to handler, even if the
        /// same delegate was added more than once.
        /// </summary>
        public void remove_WorkbookAfterXmlExport(WorkbookAfterXmlExportHandler handler) {
            if (Resources2.StringTable.GetFlag(32140)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookAfterXmlExport != null && entry.WorkbookAfterXmlExport.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                // The list held exactly this entry, so the connection point itself
                                // is released, and both fields are cleared so that a later add
                                // starts from Initialize.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookBeforeXmlExport handler. Like every add_ method, it depends on Initialize
        /// leaving both connectionPoint and entries set before Advise and Add run.
        /// </summary>
        public void add_WorkbookBeforeXmlExport(WorkbookBeforeXmlExportHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookBeforeXmlExport = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unlike several neighbouring remove methods, this one does its work only when
        /// GetFlag(32144) returns true. On false the call returns without locking or changing
        /// anything.
        /// </summary>
        public void remove_WorkbookBeforeXmlExport(WorkbookBeforeXmlExportHandler handler) {
            if (Resources2.StringTable.GetFlag(32144)) {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookBeforeXmlExport != null && entry.WorkbookBeforeXmlExport.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                // Example: a single WorkbookBeforeXmlExport entry gives count 1,
                                // so the test fails and execution falls through to release the
                                // connection point.
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookAfterXmlImport handler. Each call produces a distinct AdviseEntry, so the
        /// entries list grows by one per call whatever the handler value.
        /// </summary>
        public void add_WorkbookAfterXmlImport(WorkbookAfterXmlImportHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookAfterXmlImport = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Skips all work when GetFlag(32148) returns true. On false it locks, finds the first
        /// equal WorkbookAfterXmlImport handler and unadvises it. A null list or a missing handler
        /// leaves everything as it was.
        /// </summary>
        public void remove_WorkbookAfterXmlImport(WorkbookAfterXmlImportHandler handler) {
            if (Resources2.StringTable.GetFlag(32148)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            // An entry whose WorkbookAfterXmlImport field is null was registered
                            // for another event and is passed over.
                            if (entry.WorkbookAfterXmlImport != null && entry.WorkbookAfterXmlImport.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookBeforeXmlImport handler on the shared connection point, creating that
        /// connection point first if no handlers are currently registered.
        /// </summary>
        public void add_WorkbookBeforeXmlImport(WorkbookBeforeXmlImportHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookBeforeXmlImport = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Runs its search only when GetFlag(32152) returns true. On false the call returns
        /// immediately and the handler stays advised.
        /// </summary>
        public void remove_WorkbookBeforeXmlImport(WorkbookBeforeXmlImportHandler handler) {
            if (Resources2.StringTable.GetFlag(32152)) {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookBeforeXmlImport != null && entry.WorkbookBeforeXmlImport.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                // More entries remained before this removal, so the connection
                                // point is kept for them.
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookSync handler. The whole sequence of lazy Initialize, Advise, storing the
        /// cookie and listing the entry happens under one lock, so a concurrent remove cannot see a
        /// half-built entry in the list.
        /// </summary>
        public void add_WorkbookSync(WorkbookSyncHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookSync = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Searches and unadvises only when GetFlag(32156) returns true. Matching uses the
        /// WorkbookSync field and Delegate.Equals, and just one entry is removed per call.
        /// </summary>
        public void remove_WorkbookSync(WorkbookSyncHandler handler) {
            if (Resources2.StringTable.GetFlag(32156)) {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookSync != null && entry.WorkbookSync.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                // Example: if the list holds two WorkbookSync entries for the same
                                // delegate, count is 2. The first is removed and the loop breaks,
                                // leaving the second advised until another remove call.
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookPivotTableOpenConnection handler as a separately advised entry with its
        /// own cookie.
        /// </summary>
        public void add_WorkbookPivotTableOpenConnection(WorkbookPivotTableOpenConnectionHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookPivotTableOpenConnection = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Does nothing when GetFlag(32160) returns true. On false it removes the first matching
        /// WorkbookPivotTableOpenConnection entry and tears down the connection point when the list
        /// then becomes empty.
        /// </summary>
        public void remove_WorkbookPivotTableOpenConnection(WorkbookPivotTableOpenConnectionHandler handler) {
            if (Resources2.StringTable.GetFlag(32160)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    // With entries null or empty, count is 0 and the scan is skipped entirely.
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookPivotTableOpenConnection != null && entry.WorkbookPivotTableOpenConnection.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookPivotTableCloseConnection handler. If Advise fails, the exception
        /// propagates after the lock is released, and entries is unchanged.
        /// </summary>
        public void add_WorkbookPivotTableCloseConnection(WorkbookPivotTableCloseConnectionHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookPivotTableCloseConnection = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Active only when GetFlag(32164) returns true. It unregisters the first
        /// WorkbookPivotTableCloseConnection entry equal to handler and otherwise leaves the list
        /// as it was.
        /// </summary>
        public void remove_WorkbookPivotTableCloseConnection(WorkbookPivotTableCloseConnectionHandler handler) {
            if (Resources2.StringTable.GetFlag(32164)) {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookPivotTableCloseConnection != null && entry.WorkbookPivotTableCloseConnection.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                // The size taken before the scan decides this. Example: count 1
                                // with the match at index 0 means the list is now empty, so the
                                // connection point is released.
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a SheetPivotTableUpdate handler through the same lazy-connect and advise sequence
        /// as the other add_ methods.
        /// </summary>
        public void add_SheetPivotTableUpdate(SheetPivotTableUpdateHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.SheetPivotTableUpdate = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Performs the removal only when GetFlag(32168) returns true. On false the handler remains
        /// advised and listed.
        /// </summary>
        public void remove_SheetPivotTableUpdate(SheetPivotTableUpdateHandler handler) {
            if (Resources2.StringTable.GetFlag(32168)) {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.SheetPivotTableUpdate != null && entry.SheetPivotTableUpdate.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            // Example: with count 4 and no SheetPivotTableUpdate match, index runs
                            // through 0 to 3, the loop ends at 4, and nothing is removed.
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a SheetFollowHyperlink handler. Handlers for different events can share the one
        /// connection point because each lives in its own AdviseEntry.
        /// </summary>
        public void add_SheetFollowHyperlink(SheetFollowHyperlinkHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.SheetFollowHyperlink = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Works only when GetFlag(32172) returns true. It detaches one SheetFollowHyperlink entry
        /// and releases the connection point if no entries of any event remain.
        /// </summary>
        public void remove_SheetFollowHyperlink(SheetFollowHyperlinkHandler handler) {
            if (Resources2.StringTable.GetFlag(32172)) {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.SheetFollowHyperlink != null && entry.SheetFollowHyperlink.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                // The list is empty at this point, so the wrapper reference is
                                // dropped and the fields are reset for the next Initialize.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WindowDeactivate handler as a new advised entry.
        /// </summary>
        public void add_WindowDeactivate(WindowDeactivateHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WindowDeactivate = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// When GetFlag(32176) returns true the method returns unchanged. On false it performs the
        /// locked scan for an equal WindowDeactivate handler.
        /// </summary>
        public void remove_WindowDeactivate(WindowDeactivateHandler handler) {
            if (Resources2.StringTable.GetFlag(32176)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WindowDeactivate != null && entry.WindowDeactivate.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                // Example: entries hold a SheetChange entry and this
                                // WindowDeactivate entry, so count is 2. Removing the
                                // WindowDeactivate handler unadvises it and keeps the connection
                                // point live for SheetChange.
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WindowActivate handler. The cookie from Advise is stored on the entry so the
        /// matching remove can detach it.
        /// </summary>
        public void add_WindowActivate(WindowActivateHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WindowActivate = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Scans and unadvises only when GetFlag(32180) returns true. On false nothing is locked or
        /// changed.
        /// </summary>
        public void remove_WindowActivate(WindowActivateHandler handler) {
            if (Resources2.StringTable.GetFlag(32180)) {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            // A delegate built from a different method or target does not compare
                            // equal, so such a handler stays registered.
                            if (entry.WindowActivate != null && entry.WindowActivate.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WindowResize handler on the shared connection point.
        /// </summary>
        public void add_WindowResize(WindowResizeHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WindowResize = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Leaves everything untouched when GetFlag(32184) returns true. On false it removes one
        /// matching WindowResize entry under the lock.
        /// </summary>
        public void remove_WindowResize(WindowResizeHandler handler) {
            if (Resources2.StringTable.GetFlag(32184)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            // Only the WindowResize field is compared, so equal delegates
                            // registered for other events are not affected.
                            if (entry.WindowResize != null && entry.WindowResize.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookAddinUninstall handler as a separately advised entry.
        /// </summary>
        public void add_WorkbookAddinUninstall(WorkbookAddinUninstallHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookAddinUninstall = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Carries out the removal only when GetFlag(32188) returns true. On false the call has no
        /// effect.
        /// </summary>
        public void remove_WorkbookAddinUninstall(WorkbookAddinUninstallHandler handler) {
            if (Resources2.StringTable.GetFlag(32188)) {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookAddinUninstall != null && entry.WorkbookAddinUninstall.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                // Releasing happens only when this was the last entry, because
                                // other events' entries use the same connection point.
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookAddinInstall handler, running Initialize first if no connection point is
        /// held.
        /// </summary>
        public void add_WorkbookAddinInstall(WorkbookAddinInstallHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookAddinInstall = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Returns without change when GetFlag(32192) is true. On false it detaches the first
        /// matching WorkbookAddinInstall entry.
        /// </summary>
        public void remove_WorkbookAddinInstall(WorkbookAddinInstallHandler handler) {
            if (Resources2.StringTable.GetFlag(32192)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookAddinInstall != null && entry.WorkbookAddinInstall.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            // Example: if the match is at index 2 of 5, indices 0 and 1 are
                            // skipped here before the removal at 2.
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookNewSheet handler. Duplicate registrations are kept as separate entries.
        /// </summary>
        public void add_WorkbookNewSheet(WorkbookNewSheetHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookNewSheet = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Searches only when GetFlag(32196) returns true. It removes the first equal
        /// WorkbookNewSheet entry and stops.
        /// </summary>
        public void remove_WorkbookNewSheet(WorkbookNewSheetHandler handler) {
            if (Resources2.StringTable.GetFlag(32196)) {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookNewSheet != null && entry.WorkbookNewSheet.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                // With the last entry gone, the connection point wrapper is
                                // released and both fields are cleared.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookBeforePrint handler as one more advised entry on the shared connection
        /// point.
        /// </summary>
        public void add_WorkbookBeforePrint(WorkbookBeforePrintHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookBeforePrint = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Performs removal only when GetFlag(32200) returns true, and otherwise returns at once.
        /// </summary>
        public void remove_WorkbookBeforePrint(WorkbookBeforePrintHandler handler) {
            if (Resources2.StringTable.GetFlag(32200)) {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookBeforePrint != null && entry.WorkbookBeforePrint.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                // Entries of other events still need the connection point when
                                // count exceeds 1, so only this entry is detached.
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookBeforeSave handler. Its cookie is recorded on the entry before the entry
        /// enters the list.
        /// </summary>
        public void add_WorkbookBeforeSave(WorkbookBeforeSaveHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookBeforeSave = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Active only when GetFlag(32204) returns true. It unadvises the first WorkbookBeforeSave
        /// entry equal to handler.
        /// </summary>
        public void remove_WorkbookBeforeSave(WorkbookBeforeSaveHandler handler) {
            if (Resources2.StringTable.GetFlag(32204)) {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookBeforeSave != null && entry.WorkbookBeforeSave.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                // Example: with count 1 the single WorkbookBeforeSave entry was
                                // the whole list, so the test fails and the connection point is
                                // released next.
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookBeforeClose handler through the shared lazy-connect path.
        /// </summary>
        public void add_WorkbookBeforeClose(WorkbookBeforeCloseHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookBeforeClose = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Does nothing when GetFlag(32208) returns true. On false it removes one matching
        /// WorkbookBeforeClose entry under the lock.
        /// </summary>
        public void remove_WorkbookBeforeClose(WorkbookBeforeCloseHandler handler) {
            if (Resources2.StringTable.GetFlag(32208)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            // Only entries whose WorkbookBeforeClose field is set are compared
                            // with handler.
                            if (entry.WorkbookBeforeClose != null && entry.WorkbookBeforeClose.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookDeactivate handler as a separate advised entry.
        /// </summary>
        public void add_WorkbookDeactivate(WorkbookDeactivateHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookDeactivate = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Skipped entirely when GetFlag(32212) returns true. On false the first equal
        /// WorkbookDeactivate entry is unadvised and dropped from the list.
        /// </summary>
        public void remove_WorkbookDeactivate(WorkbookDeactivateHandler handler) {
            if (Resources2.StringTable.GetFlag(32212)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookDeactivate != null && entry.WorkbookDeactivate.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                // Example: three entries before removal keep the connection point
                                // open, leaving two entries afterwards.
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookActivate handler on the shared connection point.
        /// </summary>
        public void add_WorkbookActivate(WorkbookActivateHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookActivate = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Works only when GetFlag(32216) returns true. On false the handler stays advised.
        /// </summary>
        public void remove_WorkbookActivate(WorkbookActivateHandler handler) {
            if (Resources2.StringTable.GetFlag(32216)) {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookActivate != null && entry.WorkbookActivate.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                // This is reached after removing the only remaining entry, so the
                                // connection point is released and the sink returns to its
                                // unconnected state.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a WorkbookOpen handler, creating the connection point first if none is held.
        /// </summary>
        public void add_WorkbookOpen(WorkbookOpenHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.WorkbookOpen = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Returns unchanged when GetFlag(32220) is true. On false it detaches the first matching
        /// WorkbookOpen entry.
        /// </summary>
        public void remove_WorkbookOpen(WorkbookOpenHandler handler) {
            if (Resources2.StringTable.GetFlag(32220)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    // A list cleared by an earlier last-entry removal is null, which this treats
                    // the same as an empty list.
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.WorkbookOpen != null && entry.WorkbookOpen.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a SheetChange handler as its own advised entry with a stored cookie.
        /// </summary>
        public void add_SheetChange(SheetChangeHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.SheetChange = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Does nothing when GetFlag(32224) returns true. On false it removes one equal SheetChange
        /// entry and releases the connection point if the list was down to that entry.
        /// </summary>
        public void remove_SheetChange(SheetChangeHandler handler) {
            if (Resources2.StringTable.GetFlag(32224)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            // Example: a SheetChange delegate registered twice appears as two
                            // entries, and this test matches the earlier one first.
                            if (entry.SheetChange != null && entry.SheetChange.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a SheetCalculate handler on the shared connection point.
        /// </summary>
        public void add_SheetCalculate(SheetCalculateHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.SheetCalculate = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Searches only when GetFlag(32228) returns true; on false the call has no effect.
        /// </summary>
        public void remove_SheetCalculate(SheetCalculateHandler handler) {
            if (Resources2.StringTable.GetFlag(32228)) {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.SheetCalculate != null && entry.SheetCalculate.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                // Other entries existed before this removal, so the connection
                                // point stays in place.
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a SheetDeactivate handler as one more advised entry.
        /// </summary>
        public void add_SheetDeactivate(SheetDeactivateHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.SheetDeactivate = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Leaves state unchanged when GetFlag(32232) returns true. On false it detaches the first
        /// matching SheetDeactivate entry.
        /// </summary>
        public void remove_SheetDeactivate(SheetDeactivateHandler handler) {
            if (Resources2.StringTable.GetFlag(32232)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.SheetDeactivate != null && entry.SheetDeactivate.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                // Example: count 2 with the match at index 0 removes that entry,
                                // and the other entry moves to index 0 on the still-live
                                // connection point.
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a SheetActivate handler through the shared lazy-connect path.
        /// </summary>
        public void add_SheetActivate(SheetActivateHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.SheetActivate = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Returns at once when GetFlag(32236) returns true. On false one equal SheetActivate entry
        /// is unadvised under the lock.
        /// </summary>
        public void remove_SheetActivate(SheetActivateHandler handler) {
            if (Resources2.StringTable.GetFlag(32236)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.SheetActivate != null && entry.SheetActivate.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                // The list had only this entry, so the connection point is
                                // released and both fields are reset.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a SheetBeforeRightClick handler as a separately advised entry.
        /// </summary>
        public void add_SheetBeforeRightClick(SheetBeforeRightClickHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.SheetBeforeRightClick = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Does nothing when GetFlag(32240) returns true. On false it removes the first
        /// SheetBeforeRightClick entry equal to handler.
        /// </summary>
        public void remove_SheetBeforeRightClick(SheetBeforeRightClickHandler handler) {
            if (Resources2.StringTable.GetFlag(32240)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            // Entries belonging to other events have a null SheetBeforeRightClick
                            // field and are skipped.
                            if (entry.SheetBeforeRightClick != null && entry.SheetBeforeRightClick.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a SheetBeforeDoubleClick handler on the shared connection point.
        /// </summary>
        public void add_SheetBeforeDoubleClick(SheetBeforeDoubleClickHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.SheetBeforeDoubleClick = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Skips all work when GetFlag(32244) returns true. On false it detaches one matching
        /// SheetBeforeDoubleClick entry.
        /// </summary>
        public void remove_SheetBeforeDoubleClick(SheetBeforeDoubleClickHandler handler) {
            if (Resources2.StringTable.GetFlag(32244)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.SheetBeforeDoubleClick != null && entry.SheetBeforeDoubleClick.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    // Example: count 5 means four entries remain after this one,
                                    // so only Unadvise runs and the loop ends.
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a SheetSelectionChange handler as one more advised entry.
        /// </summary>
        public void add_SheetSelectionChange(SheetSelectionChangeHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.SheetSelectionChange = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Returns unchanged when GetFlag(32248) returns true. On false it removes the first equal
        /// SheetSelectionChange entry under the lock.
        /// </summary>
        public void remove_SheetSelectionChange(SheetSelectionChangeHandler handler) {
            if (Resources2.StringTable.GetFlag(32248)) {

            }
            else {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.SheetSelectionChange != null && entry.SheetSelectionChange.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            // The index advances only on a miss, so the entry at each position is
                            // examined exactly once.
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Adds a NewWorkbook handler, running Initialize first if no handlers are currently
        /// registered.
        /// </summary>
        public void add_NewWorkbook(NewWorkbookHandler handler) {
            System.Threading.Monitor.Enter(this);
            try {
                if (connectionPoint == null) {
                    Initialize();
                }
                AdviseEntry entry = new AdviseEntry();
                int cookie = 0;
                connectionPoint.Advise(entry, out cookie);
                entry.Cookie = cookie;
                entry.NewWorkbook = handler;
                entries.Add(entry);
            } finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes a matching NewWorkbook entry only when GetFlag(32252) returns true. On false the
        /// call returns without change.
        /// </summary>
        public void remove_NewWorkbook(NewWorkbookHandler handler) {
            if (Resources2.StringTable.GetFlag(32252)) {
                System.Threading.Monitor.Enter(this);
                try {
                    int count = entries == null ? 0 : entries.Count;
                    int index = 0;
                    if (0 < count) {
                        do {
                            AdviseEntry entry = (AdviseEntry)entries[index];
                            if (entry.NewWorkbook != null && entry.NewWorkbook.Equals(handler)) {
                                entries.RemoveAt(index);
                                connectionPoint.Unadvise(entry.Cookie);
                                if (count > 1) {
                                    break;
                                }
                                // This was the only entry left, so the connection point is
                                // released and the next add of any event reconnects through
                                // Initialize.
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                entries = null;
                                break;
                            }
                            index++;
                        }while (index < count);
                    }
                } finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        /// <summary>
        /// Only stores the container. No connection point is looked up and nothing is advised until
        /// the first add_ call. The cast throws InvalidCastException if container does not
        /// implement UCOMIConnectionPointContainer.
        /// </summary>
        public ExcelEventSink(object container) {
            connectionPointContainer = (System.Runtime.InteropServices.UCOMIConnectionPointContainer)container;
        }
        /// <summary>
        /// Calls ReleaseSink and then tells the runtime to skip this object's finalizer. It does
        /// not go through entries itself.
        /// </summary>
        public void Dispose() {
            ReleaseSink();
            // SuppressFinalize runs after ReleaseSink, so if ReleaseSink throws, the finalizer
            // stays registered.
            System.GC.SuppressFinalize(this);
        }
    }
}
