using System;
using System.Runtime.InteropServices;
using System.Threading;
using ConnectionEntries;
using DocumentEvents2;
using DocumentEvents4;
using Interop.DocumentEvents2;

namespace ComEventSinks
{
  /// <summary>
  /// Adapts the word processor's application events to .NET events. Every handler that is added
  /// gets its own sink object and its own Advise cookie, so each handler can be detached on its
  /// own.
  /// </summary>
  sealed partial class WordApplicationEventSink : FFmtCwksuTBvSU0JXp1t.EventSinkBase, IDisposable
  {
    /// <summary>
    /// Set once by the constructor. The connection point is looked up from it lazily, the first
    /// time a handler is added.
    /// </summary>
    private UCOMIConnectionPointContainer connectionPointContainer;
    /// <summary>
    /// One DocumentEventSink per handler that is attached, in the order added. It is null before
    /// the first add and again after the last handler is removed.
    /// </summary>
    private System.Collections.ArrayList eventSinks;
    /// <summary>
    /// Null until the first handler is added, and reset to null after the last one is removed.
    /// Every add accessor tests it for null to decide whether to look it up again.
    /// </summary>
    private UCOMIConnectionPoint eventConnectionPoint;

    /// <summary>
    /// Finds the application event connection point and starts an empty sink list. Callers hold the
    /// lock on this object, so two first adds cannot both create a list.
    /// </summary>
    private void InitializeConnectionPoint()
    {
      if(Resources2.StringTable.IsEnabled(32672)) {
      UCOMIConnectionPoint connectionPoint = null;
      // Interface ID of the event source interface that the connection point is found by.
      Guid connectionPointGuid = new Guid (new byte[] {1,10,2,0,0,0,0,0,192,0,0,0,0,0,0,70});
      this.connectionPointContainer.FindConnectionPoint(ref connectionPointGuid, out connectionPoint);
      this.eventConnectionPoint = (UCOMIConnectionPoint) connectionPoint;
      // A new list is only created together with a new connection point, so the list and the
      // connection point always start out empty and matched.
      this.eventSinks = new System.Collections.ArrayList();
      }
    }

    /// <summary>
    /// The same add/remove pattern as here is repeated for every event below. All accessors lock
    /// this same object, so adding and removing on different events are serialized against each
    /// other as well.
    /// </summary>
    public event MailMergeDataSourceValidate2Delegate 
      MailMergeDataSourceValidate2 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          // The connection point is null both before the first add and after the last remove. In
          // either case it is fetched again here, so re-subscribing after a full detach works.
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          // A fresh sink for each handler: two adds of the same delegate produce two separate COM
          // subscriptions, and each one needs its own remove.
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // Advise must come before the sink is stored. If it throws, nothing is added to the
          // list, and the lock is still released by the finally block.
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          // The cookie is kept on the sink because Unadvise needs exactly this value to detach
          // this one subscription.
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.MailMergeDataSourceValidate2Handler = value;
          // The list position has no meaning beyond lookup order. Remove detaches the first sink
          // whose handler matches.
          this.eventSinks.Add(connectionPointCookie);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }

      remove
      {
        if(Resources2.StringTable.IsEnabled(32676)) {
        Monitor.Enter(this);
        try
        {
          // The count is taken before anything is removed. It tells whether this was the last
          // sink: a count of 1 means the list is empty after the RemoveAt.
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            // Only sinks that carry this event's handler can match. Sinks created for other events
            // have this handler field null and are skipped. A null value never matches, so nothing
            // is removed.
            if (connectionPointCookie.MailMergeDataSourceValidate2Handler != null && 
              connectionPointCookie.MailMergeDataSourceValidate2Handler.Equals(value))
            {
              // The loop always leaves right after this change, so the shifted indexes are never
              // read.
              this.eventSinks.RemoveAt(index);
              // Detaches only this handler's subscription. Other sinks stay advised.
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
              // Other sinks are still advised, so the connection point must stay alive.
              if (count > 1)
                break;
              // This was the last sink. The connection point is released and both fields are
              // cleared, so the next add starts over with InitializeConnectionPoint.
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
    /// Same pattern as MailMergeDataSourceValidate2, storing the handler in
    /// EPostageInsertExHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // Each add makes its own COM subscription. The returned cookie is required for the
          // matching Unadvise.
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.EPostageInsertExHandler = value;
          this.eventSinks.Add(connectionPointCookie);
        }
        finally
        {
          Monitor.Exit(this);
        }
      }
      remove
      {
        if(Resources2.StringTable.IsEnabled(32680)) return;
        Monitor.Enter(this);
        try
        {
          // Taken before removal. A count of 1 means this remove empties the list.
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            // Matches only sinks made for this event. A null or unknown handler leaves every sink
            // untouched.
            if (connectionPointCookie.EPostageInsertExHandler != null && 
              connectionPointCookie.EPostageInsertExHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
              // Other subscriptions remain, so the connection point is kept.
              if (count > 1)
                break;
              // Last subscription gone: release the connection point and reset the state for a
              // later add.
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
    /// Same add/remove pattern, storing the handler in DocumentSyncHandler.
    /// </summary>
    public event DocumentSyncDelegate DocumentSync
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          // The handler is kept on the sink so that remove can find the sink by delegate equality.
          connectionPointCookie.DocumentSyncHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.DocumentSyncHandler != null && 
              connectionPointCookie.DocumentSyncHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
              // More than one sink before removal means some are still advised.
              if (count > 1)
                break;
              // Releasing here pairs with the lookup in InitializeConnectionPoint; the next add
              // fetches the connection point again.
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
    /// Same pattern, storing the handler in XmlValidationErrorHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          // A failing Advise leaves the list unchanged, and the lock is still released.
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.XmlValidationErrorHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.XmlValidationErrorHandler != null && 
              connectionPointCookie.XmlValidationErrorHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in XmlSelectionChangeHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.XmlSelectionChangeHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
          // The count before RemoveAt decides whether the connection point is released.
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.XmlSelectionChangeHandler != null && 
              connectionPointCookie.XmlSelectionChangeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in WindowSizeHandler.
    /// </summary>
    public event WindowSizeDelegate 
      WindowSize 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.WindowSizeHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
          int count = this.eventSinks == null ? 0 : this.eventSinks.Count;
          for (int index = 0; index < count; ++index)
          {
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.WindowSizeHandler != null && 
              connectionPointCookie.WindowSizeHandler.Equals(value))
            {
              // Removed before Unadvise, so the list no longer holds this sink even if Unadvise
              // throws.
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in MailMergeWizardStateChangeHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.MailMergeWizardStateChangeHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.MailMergeWizardStateChangeHandler != null && 
              connectionPointCookie.MailMergeWizardStateChangeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in MailMergeWizardSendToCustomHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.MailMergeWizardSendToCustomHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.MailMergeWizardSendToCustomHandler != null && 
              connectionPointCookie.MailMergeWizardSendToCustomHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in MailMergeDataSourceValidateHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.MailMergeDataSourceValidateHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) 
              this.eventSinks[index];
            if (connectionPointCookie.MailMergeDataSourceValidateHandler != null && 
              connectionPointCookie.MailMergeDataSourceValidateHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in MailMergeDataSourceLoadHandler.
    /// </summary>
    public event MailMergeDataSourceLoadDelegate 
      MailMergeDataSourceLoad 
    {
      add 
      {
        Monitor.Enter(this);
        try
        {
          if (this.eventConnectionPoint == null)
            InitializeConnectionPoint();
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.MailMergeDataSourceLoadHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.MailMergeDataSourceLoadHandler != null && 
              connectionPointCookie.MailMergeDataSourceLoadHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in MailMergeBeforeRecordMergeHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.MailMergeBeforeRecordMergeHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.MailMergeBeforeRecordMergeHandler != null && 
              connectionPointCookie.MailMergeBeforeRecordMergeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in MailMergeBeforeMergeHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.MailMergeBeforeMergeHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.MailMergeBeforeMergeHandler != null && 
              connectionPointCookie.MailMergeBeforeMergeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in MailMergeAfterRecordMergeHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.MailMergeAfterRecordMergeHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.MailMergeAfterRecordMergeHandler != null && 
              connectionPointCookie.MailMergeAfterRecordMergeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in MailMergeAfterMergeHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.MailMergeAfterMergeHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.MailMergeAfterMergeHandler != null && 
              connectionPointCookie.MailMergeAfterMergeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in EPostageInsertHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.EPostageInsertHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.EPostageInsertHandler != null && 
              connectionPointCookie.EPostageInsertHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in EPostagePropertyDialogHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.EPostagePropertyDialogHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.EPostagePropertyDialogHandler != null && 
              connectionPointCookie.EPostagePropertyDialogHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in WindowBeforeDoubleClickHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.WindowBeforeDoubleClickHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.WindowBeforeDoubleClickHandler != null && 
              connectionPointCookie.WindowBeforeDoubleClickHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in WindowBeforeRightClickHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.WindowBeforeRightClickHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.WindowBeforeRightClickHandler != null && 
              connectionPointCookie.WindowBeforeRightClickHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in WindowSelectionChangeHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.WindowSelectionChangeHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.WindowSelectionChangeHandler != null && 
              connectionPointCookie.WindowSelectionChangeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in WindowDeactivateHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.WindowDeactivateHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.WindowDeactivateHandler != null && 
              connectionPointCookie.WindowDeactivateHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in WindowActivateHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.WindowActivateHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.WindowActivateHandler != null && 
              connectionPointCookie.WindowActivateHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in NewDocumentHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.NewDocumentHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            // If the same delegate was added twice, one remove detaches only the first matching
            // sink. The second subscription stays until removed again.
            if (connectionPointCookie.NewDocumentHandler != null && 
              connectionPointCookie.NewDocumentHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in DocumentBeforeSaveHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.DocumentBeforeSaveHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.DocumentBeforeSaveHandler != null && 
              connectionPointCookie.DocumentBeforeSaveHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in DocumentBeforePrintHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.DocumentBeforePrintHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.DocumentBeforePrintHandler != null && 
              connectionPointCookie.DocumentBeforePrintHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in DocumentBeforeCloseHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.DocumentBeforeCloseHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.DocumentBeforeCloseHandler != null && 
              connectionPointCookie.DocumentBeforeCloseHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in DocumentOpenHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.DocumentOpenHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.DocumentOpenHandler != null && 
              connectionPointCookie.DocumentOpenHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in DocumentChangeHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.DocumentChangeHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.DocumentChangeHandler != null && 
              connectionPointCookie.DocumentChangeHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in QuitHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.QuitHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.QuitHandler != null && 
              connectionPointCookie.QuitHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// Same pattern, storing the handler in StartupHandler.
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
          ConnectionEntries.DocumentEventSink connectionPointCookie = new ConnectionEntries.DocumentEventSink();
          int cookie = 0;
          this.eventConnectionPoint.Advise(connectionPointCookie, out cookie);
          connectionPointCookie.AdviseCookie = cookie;
          connectionPointCookie.StartupHandler = value;
          this.eventSinks.Add(connectionPointCookie);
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
            ConnectionEntries.DocumentEventSink connectionPointCookie = (ConnectionEntries.DocumentEventSink) this.eventSinks[index];
            if (connectionPointCookie.StartupHandler != null && 
              connectionPointCookie.StartupHandler.Equals(value))
            {
              this.eventSinks.RemoveAt(index);
              this.eventConnectionPoint.Unadvise(connectionPointCookie.AdviseCookie);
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
    /// The argument must implement the connection point container interface, or the cast throws
    /// InvalidCastException. No connection is made here; that waits for the first handler.
    /// </summary>
    public WordApplicationEventSink(object o)
    {
      this.connectionPointContainer = (UCOMIConnectionPointContainer) o;
    }

    public void Dispose()
    {
      this.ReleaseSink();
      GC.SuppressFinalize(this);
    }

  }
}
