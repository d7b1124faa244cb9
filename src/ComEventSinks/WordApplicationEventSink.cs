/*
 * Exposes Word application events as .NET events by attaching sink objects to one COM connection
 * point. The constructor only stores the connection point container. The first handler added to
 * any event looks up the connection point and creates the shared sink list, and every add advises
 * a new sink that carries just that one handler. A remove scans the shared list for the first sink
 * whose handler field for that event equals the given delegate and unadvises it. When that sink
 * was the only one, it also releases the connection point and clears both fields, so a later add
 * starts from scratch. Every add and remove accessor locks on the instance, and each remove runs
 * its search on only one outcome of a StringTable.IsEnabled check.
 */
using System;
using System.Runtime.InteropServices;
using System.Threading;
using ConnectionEntries;
using DocumentEvents2;
using DocumentEvents4;
using Interop.DocumentEvents2;

namespace ComEventSinks
{
  sealed partial class WordApplicationEventSink : FFmtCwksuTBvSU0JXp1t.EventSinkBase, IDisposable
  {
    /// <summary>
    /// Container handed in through the constructor. InitializeConnectionPoint queries it for the
    /// connection point, and it is never cleared, so it stays available for another lookup after
    /// the last sink has been removed.
    /// </summary>
    private UCOMIConnectionPointContainer connectionPointContainer;
    /// <summary>
    /// Holds one DocumentEventSink per successful add, across all events together, in order of
    /// subscription. It is null before the first add and again after the last sink is removed,
    /// which is why each remove treats null as an empty list.
    /// </summary>
    private System.Collections.ArrayList eventSinks;
    /// <summary>
    /// The single connection point that every sink is advised on. Null means it has not been looked
    /// up yet or was released after the last removal; each add tests it to decide whether to call
    /// InitializeConnectionPoint.
    /// </summary>
    private UCOMIConnectionPoint eventConnectionPoint;

    /// <summary>
    /// Looks up the connection point and starts an empty sink list. The add accessors call it while
    /// holding the instance lock, so two threads going through those paths cannot both run it for
    /// the same instance.
    /// </summary>
    private void InitializeConnectionPoint()
    {
      // All of the lookup work happens only when this check passes; otherwise neither field is
      // assigned and both keep their previous values.
      if(Resources2.StringTable.IsEnabled(32672)) {
      UCOMIConnectionPoint connectionPoint = null;
      // Builds the interface ID of the wanted connection point from a fixed 16-byte array, which
      // is the exact length the Guid(byte[]) constructor requires.
      Guid connectionPointGuid = new Guid (new byte[] {1,10,2,0,0,0,0,0,192,0,0,0,0,0,0,70});
      // The ID is passed by ref and the point comes back through the out argument. Because the
      // assignments come after this call, an exception from the lookup leaves both fields as they
      // were.
      this.connectionPointContainer.FindConnectionPoint(ref connectionPointGuid, out connectionPoint);
      this.eventConnectionPoint = connectionPoint;
      // Starts the tracking list empty. The add accessors reach this only when the connection
      // point is null, and after a full removal the list is null at that point too.
      this.eventSinks = new System.Collections.ArrayList();
      }
    }

    /// <summary>
    /// Each subscription gets its own sink, held through MailMergeDataSourceValidate2Handler.
    /// Unsubscribing searches only when StringTable.IsEnabled(32676) returns true.
    /// </summary>
    public event MailMergeDataSourceValidate2Delegate 
      MailMergeDataSourceValidate2 
    {
      add 
      {
        // Locking the instance serializes this add with every other add and remove on the same
        // object, so the null test, lookup, Advise and list insertion act as one step.
        Monitor.Enter(this);
        try
        {
          // Lazy lookup: the first subscription, or the first one after the last removal, finds
          // the connection point and creates the list.
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          // Every add gets a fresh sink even if the same delegate was added before. Adding one
          // handler twice therefore creates two advised sinks and needs two removes.
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // Advise registers the sink with the COM source and returns a cookie identifying this
          // connection. The cookie is the only value the remove accessor uses to unadvise the sink
          // later.
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          // Only this event's handler field is set on the new sink, and the remove accessor
          // identifies the sink by that field alone.
          sink.MailMergeDataSourceValidate2Handler = value;
          // The sink is tracked only after Advise returns. If Advise throws, the finally releases
          // the lock and the sink never enters the list.
          this.eventSinks.Add(sink);
        }
        finally
        {
          // Exit sits in finally so the lock is released even when the lookup or Advise throws,
          // and a failed subscription does not block later ones.
          Monitor.Exit(this);
        }
      }

      remove
      {
        // The whole removal sits inside this check, so when it returns false the call does nothing
        // and takes no lock.
        if(Resources2.StringTable.IsEnabled(32676)) {
        Monitor.Enter(this);
        try
        {
          // The count is read once, before the loop, and it still holds the pre-removal size when
          // it is compared below. A null list, meaning nothing was added or everything was
          // removed, gives zero and skips the loop.
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            // Delegate equality compares target and method, so a newly created delegate for the
            // same method on the same object matches. Sinks made for other events have null in
            // this field and are skipped.
            if (sink.MailMergeDataSourceValidate2Handler != null && 
              sink.MailMergeDataSourceValidate2Handler.Equals(value))
            {
              // The sink leaves the list before it is unadvised. The loop always exits right after
              // a match, so the indexes that RemoveAt shifts are never visited.
              this.eventSinks.RemoveAt(index);
              // Unadvise uses the cookie stored when this sink was advised, which detaches exactly
              // this connection.
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              // Here count is the size before RemoveAt. With 3 tracked sinks, count is 3 and 2
              // remain, so the connection point stays. With only 1, count is 1 and the code goes
              // on to release everything.
              if (count > 1)
                break;
              // Drops this object's runtime callable wrapper reference to the connection point
              // once no tracked sink uses it.
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              // Nulling both fields returns the object to its constructed state, so the next add
              // calls InitializeConnectionPoint again and builds a new list.
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              // Only the first matching sink is removed per call; duplicates of the same handler
              // stay advised until further removes.
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Same per-subscription scheme, keyed on EPostageInsertExHandler. Here the early return means
    /// the removal runs only when StringTable.IsEnabled(32680) returns false.
    /// </summary>
    public event EPostageInsertExDelegate 
      EPostageInsertEx 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // The cookie is stored on the sink itself, so the list entry carries everything the
          // remove accessor needs to detach it.
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.EPostageInsertExHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        // Returning before Monitor.Enter means a skipped removal never contends for the lock with
        // other accessors.
        if(Resources2.StringTable.IsEnabled(32680)) return;
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.EPostageInsertExHandler != null && 
              sink.EPostageInsertExHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              // Example: after two EPostageInsertEx adds, count is 2 at removal. The first match
              // is unadvised, the loop stops, and one sink remains on the still-live connection
              // point.
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
    }

    /// <summary>
    /// Handlers are stored in DocumentSyncHandler on a dedicated sink. The removal searches only
    /// when StringTable.IsEnabled(32684) returns true.
    /// </summary>
    public event DocumentSyncDelegate DocumentSync
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          // The test and the lookup run under the same lock, so concurrent first subscriptions on
          // this instance perform a single lookup.
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.DocumentSyncHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32684)) {
        Monitor.Enter(this);
        try
        {
          // With no tracked sinks the loop body never runs. Removing a handler that was never
          // added is then a no-op.
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.DocumentSyncHandler != null && 
              sink.DocumentSyncHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              // Reached only when this was the last tracked sink and its Unadvise returned without
              // throwing.
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Subscriptions go through XmlValidationErrorHandler on a fresh sink. The removal searches
    /// only when StringTable.IsEnabled(32688) returns true.
    /// </summary>
    public event XmlValidationErrorDelegate
      XMLValidationError 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // If Advise throws, the exception reaches the subscriber after the finally releases the
          // lock, and the sink object stays untracked.
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.XmlValidationErrorHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32688)) {
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            // A sink created for another event holds null here, so the null test skips it without
            // calling Equals on a null reference.
            if (sink.XmlValidationErrorHandler != null && 
              sink.XmlValidationErrorHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              // Unadvise comes after the list removal. If it throws, the sink is already out of
              // the list while the exception propagates through the finally.
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Uses XmlSelectionChangeHandler for matching. The removal runs only when
    /// StringTable.IsEnabled(32692) returns false.
    /// </summary>
    public event XmlSelectionChangeDelegate 
      XMLSelectionChange 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          // The delegate stored here is the value the remove accessor later compares with Equals.
          sink.XmlSelectionChangeHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32692)) return;
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.XmlSelectionChangeHandler != null && 
              sink.XmlSelectionChangeHandler.Equals(value))
            {
              // Example: with sinks [A, B] and B matching, index 1 is removed and B unadvised.
              // Count 2 is greater than 1, so the loop stops and A stays advised on the same
              // connection point.
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
    }

    /// <summary>
    /// Tracks subscribers through WindowSizeHandler. The removal runs only when
    /// StringTable.IsEnabled(32696) returns false.
    /// </summary>
    public event WindowSizeDelegate 
      WindowSize 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          // Once any event on this instance has a subscriber, the connection point is set, so
          // later adds skip straight to creating a sink.
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.WindowSizeHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32696)) return;
        Monitor.Enter(this);
        try
        {
          // The list is shared by all events, so this count includes their sinks too. With two
          // sinks for other events and one WindowSize sink, count is 3, and removing the
          // WindowSize handler keeps the connection point.
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.WindowSizeHandler != null && 
              sink.WindowSizeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
    }

    /// <summary>
    /// Uses MailMergeWizardStateChangeHandler on a per-subscription sink. The removal searches only
    /// when StringTable.IsEnabled(32700) returns true.
    /// </summary>
    public event MailMergeWizardStateChangeDelegate 
      MailMergeWizardStateChange 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // Each Advise yields its own cookie, so two adds of this event leave two list entries
          // with two distinct cookies.
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.MailMergeWizardStateChangeHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32700)) {
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.MailMergeWizardStateChangeHandler != null && 
              sink.MailMergeWizardStateChangeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              // When count was 1, the list held only this sink and is now empty, so it is
              // discarded together with the connection point.
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Keyed on MailMergeWizardSendToCustomHandler. The early return means the removal runs only
    /// when StringTable.IsEnabled(32704) returns false.
    /// </summary>
    public event MailMergeWizardSendToCustomDelegate 
      MailMergeWizardSendToCustom 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          // Every other handler field on this new sink stays unset, so no remove accessor for
          // another event will match it.
          sink.MailMergeWizardSendToCustomHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32704)) return;
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.MailMergeWizardSendToCustomHandler != null && 
              sink.MailMergeWizardSendToCustomHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              // Breaking here keeps the connection point for the sinks still in the list,
              // including sinks that belong to other events.
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
    }

    /// <summary>
    /// Keyed on MailMergeDataSourceValidateHandler, which is separate from the
    /// MailMergeDataSourceValidate2 field. The removal runs only when StringTable.IsEnabled(32708)
    /// returns false.
    /// </summary>
    public event MailMergeDataSourceValidateDelegate 
      MailMergeDataSourceValidate 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // Advise is called while the lock is held, so the list order always matches the order in
          // which Advise calls completed on this instance.
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.MailMergeDataSourceValidateHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32708)) return;
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) 
              this.eventSinks[index];
            // A handler added to MailMergeDataSourceValidate2 is stored in a different field and
            // is never found by this comparison.
            if (sink.MailMergeDataSourceValidateHandler != null && 
              sink.MailMergeDataSourceValidateHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              // Reached only for the final tracked sink, so the wrapper is released only when
              // nothing else needs it.
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
    }

    /// <summary>
    /// Subscribers live in MailMergeDataSourceLoadHandler. The removal runs only when
    /// StringTable.IsEnabled(32712) returns false.
    /// </summary>
    public event MailMergeDataSourceLoadDelegate 
      MailMergeDataSourceLoad 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          // After a full removal has nulled the point, this test sends the next subscriber back
          // through InitializeConnectionPoint.
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.MailMergeDataSourceLoadHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32712)) return;
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.MailMergeDataSourceLoadHandler != null && 
              sink.MailMergeDataSourceLoadHandler.Equals(value))
            {
              // Example: sinks [A, B, C] with A matching. RemoveAt(0) shifts B and C down, A is
              // unadvised, and count 3 ends the loop before the shifted entries are read.
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
    }

    /// <summary>
    /// Uses MailMergeBeforeRecordMergeHandler. The removal searches only when
    /// StringTable.IsEnabled(32716) returns true.
    /// </summary>
    public event MailMergeBeforeRecordMergeDelegate 
      MailMergeBeforeRecordMerge 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // The out cookie starts at 0 and is overwritten by Advise; a sink is stored only when
          // Advise returns normally.
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.MailMergeBeforeRecordMergeHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32716)) {
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            // Only a sink holding an equal delegate in this field is unadvised; a delegate with a
            // different target or method leaves the list untouched.
            if (sink.MailMergeBeforeRecordMergeHandler != null && 
              sink.MailMergeBeforeRecordMergeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Stores subscribers in MailMergeBeforeMergeHandler. The removal runs only when
    /// StringTable.IsEnabled(32720) returns false.
    /// </summary>
    public event MailMergeBeforeMergeDelegate 
      MailMergeBeforeMerge 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
           InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // All sinks share this one connection point, so no sink has its own reference to release
          // on removal; only the shared point is released, with the last sink.
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.MailMergeBeforeMergeHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32720)) return;
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.MailMergeBeforeMergeHandler != null && 
              sink.MailMergeBeforeMergeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              // The comparison uses the size captured before the loop, not the live Count, which
              // is already one smaller after RemoveAt.
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
    }

    /// <summary>
    /// Keyed on MailMergeAfterRecordMergeHandler. The removal runs only when
    /// StringTable.IsEnabled(32724) returns false.
    /// </summary>
    public event MailMergeAfterRecordMergeDelegate 
      MailMergeAfterRecordMerge 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          // Since each add makes its own sink, one delegate added to two different events also
          // ends up in two separate sinks.
          sink.MailMergeAfterRecordMergeHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32724)) return;
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.MailMergeAfterRecordMergeHandler != null && 
              sink.MailMergeAfterRecordMergeHandler.Equals(value))
            {
              // Removing by index of the found entry takes out exactly that sink, even when an
              // equal delegate sits later in the list.
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
    }

    /// <summary>
    /// Uses MailMergeAfterMergeHandler. The removal searches only when StringTable.IsEnabled(32728)
    /// returns true.
    /// </summary>
    public event MailMergeAfterMergeDelegate MailMergeAfterMerge 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.MailMergeAfterMergeHandler = value;
          // From here on the sink is owned by this object's list until a matching remove takes it
          // out.
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32728)) {
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.MailMergeAfterMergeHandler != null && 
              sink.MailMergeAfterMergeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              // Example: one MailMergeAfterMerge sink and nothing else tracked gives count 1, so
              // after Unadvise the connection point is released and both fields become null.
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Tracks subscribers through EPostageInsertHandler, separate from EPostageInsertEx. The
    /// removal runs only when StringTable.IsEnabled(32732) returns false.
    /// </summary>
    public event EPostageInsertDelegate 
      EPostageInsert 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // This is the only place where the cookie for an EPostageInsert subscription is
          // produced; the remove accessor relies on the copy kept on the sink.
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.EPostageInsertHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove 
      {
        if(Resources2.StringTable.IsEnabled(32732)) return;
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            // A handler subscribed to EPostageInsertEx lives in another field and is not matched
            // here.
            if (sink.EPostageInsertHandler != null && 
              sink.EPostageInsertHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
    }

    /// <summary>
    /// Keyed on EPostagePropertyDialogHandler. The removal runs only when
    /// StringTable.IsEnabled(32736) returns false.
    /// </summary>
    public event EPostagePropertyDialogDelegate 
      EPostagePropertyDialog 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // Advise runs under the lock, so no remove on this instance can release the connection
          // point between the null test and this call.
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.EPostagePropertyDialogHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32736)) return;
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.EPostagePropertyDialogHandler != null && 
              sink.EPostagePropertyDialogHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              // When count is above 1, the tracked sinks outside the matched one still need the
              // point, so the code skips release and stops searching.
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
    }

    /// <summary>
    /// Uses WindowBeforeDoubleClickHandler. The removal searches only when
    /// StringTable.IsEnabled(32740) returns true.
    /// </summary>
    public event WindowBeforeDoubleClickDelegate 
      WindowBeforeDoubleClick 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          // The delegate instance is kept as given, and later removal matches it by delegate
          // equality rather than by reference identity.
          sink.WindowBeforeDoubleClickHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32740)) {
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.WindowBeforeDoubleClickHandler != null && 
              sink.WindowBeforeDoubleClickHandler.Equals(value))
            {
              // RemoveAt runs before Unadvise, so even if Unadvise throws, this sink is no longer
              // counted for later removals.
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Stores subscribers in WindowBeforeRightClickHandler. The removal searches only when
    /// StringTable.IsEnabled(32744) returns true.
    /// </summary>
    public event WindowBeforeRightClickDelegate 
      WindowBeforeRightClick 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // A subscription to this event adds exactly one entry to the shared list, raising the
          // count that later removals compare against.
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.WindowBeforeRightClickHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32744)) {
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.WindowBeforeRightClickHandler != null && 
              sink.WindowBeforeRightClickHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              // Example: one WindowBeforeRightClick sink plus one DocumentOpen sink gives count 2,
              // so removing the right-click handler leaves the DocumentOpen sink and the
              // connection point in place.
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Keyed on WindowSelectionChangeHandler. The removal searches only when
    /// StringTable.IsEnabled(32748) returns true.
    /// </summary>
    public event WindowSelectionChangeDelegate 
      WindowSelectionChange 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // Advise is called on the field, not on a local copy, so it always targets the point set
          // up for the current list.
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.WindowSelectionChangeHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32748)) {
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.WindowSelectionChangeHandler != null && 
              sink.WindowSelectionChangeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              // After release the field is nulled right away, so no later accessor calls into the
              // released wrapper through this object.
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Tracks subscribers through WindowDeactivateHandler. The removal runs only when
    /// StringTable.IsEnabled(32752) returns false.
    /// </summary>
    public event WindowDeactivateDelegate 
      WindowDeactivate 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // As with every add, the connection point must be non-null by here, which the lazy
          // lookup above provides when its check passes.
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.WindowDeactivateHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32752)) return;
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.WindowDeactivateHandler != null && 
              sink.WindowDeactivateHandler.Equals(value))
            {
              // The match removes one entry; if the same handler was added three times, three
              // removes are needed to detach all three sinks.
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
    }

    /// <summary>
    /// Uses the WindowActivateEvents.DocumentWindowEventHandler delegate type stored in
    /// WindowActivateHandler. The removal searches only when StringTable.IsEnabled(32756) returns
    /// true.
    /// </summary>
    public event WindowActivateEvents.DocumentWindowEventHandler 
      WindowActivate 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          // The handler type here comes from WindowActivateEvents, and the sink field must accept
          // that delegate type.
          sink.WindowActivateHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32756)) {
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.WindowActivateHandler != null && 
              sink.WindowActivateHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              // The count test is the same for every event because the list mixes all of them; the
              // point is kept whenever any other sink remains.
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Keyed on NewDocumentHandler. The removal runs only when StringTable.IsEnabled(32760) returns
    /// false.
    /// </summary>
    public event NewDocumentDelegate NewDocument 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // Subscriptions to NewDocument and to any other event share the connection point
          // obtained by whichever add ran first.
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.NewDocumentHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32760)) return;
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.NewDocumentHandler != null && 
              sink.NewDocumentHandler.Equals(value))
            {
              // Because the shared list holds sinks of every kind, the index of a NewDocument sink
              // depends on subscriptions made to all events.
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
    }

    /// <summary>
    /// Uses DocumentBeforeSaveHandler. The removal searches only when StringTable.IsEnabled(32764)
    /// returns true.
    /// </summary>
    public event DocumentBeforeSaveDelegate 
      DocumentBeforeSave 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          // Setting the handler and adding the sink both happen inside the locked region, so a
          // concurrent remove cannot see the sink before its handler is assigned.
          sink.DocumentBeforeSaveHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32764)) {
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.DocumentBeforeSaveHandler != null && 
              sink.DocumentBeforeSaveHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              // Reached after the last sink of any kind is unadvised; a later DocumentBeforeSave
              // add will look up a new connection point.
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Stores subscribers in DocumentBeforePrintHandler. The removal searches only when
    /// StringTable.IsEnabled(32768) returns true.
    /// </summary>
    public event DocumentBeforePrintDelegate 
      DocumentBeforePrint 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          // Each sink holds one handler, so the list length equals the number of successful adds
          // minus the number of matched removes.
          sink.DocumentBeforePrintHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32768)) {
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.DocumentBeforePrintHandler != null && 
              sink.DocumentBeforePrintHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              // With count 1 there is nothing left to keep advised, so the shared wrapper is
              // released here.
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Keyed on DocumentBeforeCloseHandler. The removal searches only when
    /// StringTable.IsEnabled(32772) returns true.
    /// </summary>
    public event DocumentBeforeCloseDelegate 
      DocumentBeforeClose 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          // Only this field identifies the sink as belonging to DocumentBeforeClose when a remove
          // scans the list.
          sink.DocumentBeforeCloseHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32772)) {
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.DocumentBeforeCloseHandler != null && 
              sink.DocumentBeforeCloseHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              // Example: three DocumentBeforeClose adds of the same delegate give count 3; one
              // remove detaches the first, and the next two removes see counts of 2 and then 1.
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Tracks subscribers through DocumentOpenHandler. The removal runs only when
    /// StringTable.IsEnabled(32776) returns false.
    /// </summary>
    public event DocumentOpenDelegate 
      DocumentOpen 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // A failing Advise leaves the list and connection point as they were, apart from a
          // lookup done just before in this same call.
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.DocumentOpenHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32776)) return;
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.DocumentOpenHandler != null && 
              sink.DocumentOpenHandler.Equals(value))
            {
              // The scan starts at index 0, so among equal handlers the earliest-added sink is the
              // one removed.
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
    }

    /// <summary>
    /// Uses DocumentChangeHandler. The removal searches only when StringTable.IsEnabled(32780)
    /// returns true.
    /// </summary>
    public event DocumentChangeDelegate DocumentChange 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          sink.DocumentChangeHandler = value;
          // The list grows by one here; it shrinks only in remove accessors, or is replaced
          // wholesale when InitializeConnectionPoint runs again.
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32780)) {
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.DocumentChangeHandler != null && 
              sink.DocumentChangeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              // Nothing is released while count exceeds 1, so the connection point lives as long
              // as any sink of any event is tracked.
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Keyed on QuitHandler. The removal runs only when StringTable.IsEnabled(32784) returns false.
    /// </summary>
    public event QuitDelegate Quit 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          // The Quit handler is held by the sink, which stays advised until a matching remove
          // unadvises it.
          sink.QuitHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32784)) return;
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.QuitHandler != null && 
              sink.QuitHandler.Equals(value))
            {
              // Both RemoveAt and Unadvise run under the lock, so a concurrent add cannot slip a
              // sink into the list between them.
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
    }

    /// <summary>
    /// Subscribers are stored in StartupHandler. The removal searches only when
    /// StringTable.IsEnabled(32788) returns true.
    /// </summary>
    public event StartupDelegate 
      Startup 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink sink = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(sink, out cookie);
          sink.AdviseCookie = cookie;
          // As in every add, the sink gets its cookie before its handler; both are set before the
          // lock is released.
          sink.StartupHandler = value;
          this.eventSinks.Add(sink);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32788)) {
        Monitor.Enter(this);
        try
        {
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink sink = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (sink.StartupHandler != null && 
              sink.StartupHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(sink.AdviseCookie);
              if (count > 1)
                break;
              // Example: if Startup was the only subscribed event with one handler, count is 1, so
              // this call releases the point and both fields become null.
              Marshal.ReleaseComObject(this.eventConnectionPoint);
              this.eventConnectionPoint = null;
              this.eventSinks = null;
              break;
            }
          }
        }
        finally
        {
          Monitor.Exit(this);
        }
        }
      }
    }

    /// <summary>
    /// Stores the container after casting it to UCOMIConnectionPointContainer; a COM object that
    /// does not support that interface makes the cast throw InvalidCastException. No connection
    /// point is looked up until the first add.
    /// </summary>
    public WordApplicationEventSink(object container)
    {
      this.connectionPointContainer = (UCOMIConnectionPointContainer) container;
    }

    public void Dispose()
    {
      // Cleanup is handed to ReleaseSink. Unlike the remove accessors, this call takes no lock on
      // the instance.
      this.ReleaseSink();
      // SuppressFinalize runs after ReleaseSink, so if ReleaseSink throws, finalization stays
      // registered for this instance.
      GC.SuppressFinalize(this);
    }

  }
}
