/*
 * Ties .NET handlers for the events declared here to one COM connection point, taken from the
 * container object given to the constructor. Every add accessor locks the instance and looks up
 * the connection point if it is not held yet. It then advises a new AdviseRecord as the sink and
 * appends the record, with its cookie and one handler, to a list that all events share. Every
 * remove accessor is gated by a StringTable.IsEnabled check, unadvises the first record holding an
 * equal handler of its own kind, and releases the connection point and the list when that record
 * was the last one of any kind.
 */
using System;
using System.Collections;
using System.Threading;
using System.Runtime.InteropServices;
using eq271xk1YJlCkamDQfnT;
using ChartEvents;
using Resources2;
namespace ConnectionPointEvents;
internal sealed partial class EventSink
    : SinkContractBase, IDisposable
{
    /// <summary>
    /// The constructor's argument, cast to the connection-point container interface;
    /// FindChartEventsConnectionPoint asks it for the connection point each time that lookup runs.
    /// </summary>
    private UCOMIConnectionPointContainer container;
    /// <summary>
    /// One AdviseRecord per successful add, for all event kinds together. Its Count before a
    /// removal decides whether the connection point is also released. It is null before the first
    /// lookup and again after the last record is removed.
    /// </summary>
    private ArrayList sinks;
    /// <summary>
    /// Shared by every event. Null means no lookup has succeeded yet or the last record was
    /// removed, and each add accessor takes null as its cue to run the lookup.
    /// </summary>
    private UCOMIConnectionPoint connectionPoint;
    /// <summary>
    /// Gets the connection point for a fixed interface id and starts an empty record list; every
    /// caller here already holds the instance lock.
    /// </summary>
    private void FindChartEventsConnectionPoint()
    {
        // The lookup runs only when IsEnabled(32308) returns true; otherwise connectionPoint and
        // sinks keep the values they had.
        if (Resources2.StringTable.IsEnabled(32308))
        {
            byte[] array;
            UCOMIConnectionPoint point;
            // Sixteen bytes, the exact length the Guid(byte[]) constructor needs; any other length
            // would make it throw ArgumentException.
            array = new byte[16];
            array[0] = 15;
            array[1] = 68;
            array[2] = 2;
            array[3] = 0;
            array[4] = 0;
            array[5] = 0;
            array[6] = 0;
            array[7] = 0;
            array[8] = 192;
            array[9] = 0;
            array[10] = 0;
            array[11] = 0;
            array[12] = 0;
            array[13] = 0;
            array[14] = 0;
            array[15] = 70;
            Guid riid = new(array);
            // If this call throws, the two assignments below are skipped, so connectionPoint stays
            // null and the next add tries the lookup again.
            container.FindConnectionPoint(
                ref riid,
                out point
            );
            connectionPoint = point;
            // Created together with connectionPoint, and cleared together with it in every remove
            // accessor, so the list and the connection point live as a pair.
            sinks = new ArrayList();
        }
    }

    /// <summary>
    /// Each add makes its own connection-point subscription. Adding the same handler twice gives
    /// two records with two cookies, and each remove takes away only one of them.
    /// </summary>
    public event CalculateHandler Calculate
    {
        add
        {
            // Locks on the instance, so adds and removes of all events on this sink run one at a
            // time and see connectionPoint and sinks in a consistent state.
            Monitor.Enter(this);
            try
            {
                // Runs on the first subscription, and again on the first one after the last
                // removal released the connection point.
                if (connectionPoint == null)
                {
                    FindChartEventsConnectionPoint();
                }
                // The record is both the sink object handed to the event source and the place
                // where the cookie and handler are kept.
                var record = new AdviseRecord();
                // Advise registers the record as the sink and returns the cookie that Unadvise
                // needs later. If Advise throws, nothing is added to the list and the finally
                // block still releases the lock.
                connectionPoint.Advise(record, out var dwCookie);
                record.AdviseCookie = dwCookie;
                // Only the Calculate slot is filled, which is how the remove accessors tell this
                // record's event apart. The handler is set after Advise returns, so the record
                // holds no handler during the Advise call.
                record.CalculateHandler = value;
                // Added last, so the list only ever gains records whose Advise call succeeded.
                sinks.Add(record);
            }
            finally
            {
                // Runs on every path, including a failed lookup or a failed Advise, so a failure
                // does not leave the instance locked.
                Monitor.Exit(this);
            }
        }

        remove
        {
            // Removal goes ahead only when IsEnabled(32312) returns true; otherwise the call
            // returns and the subscription stays advised.
            if (Resources2.StringTable.IsEnabled(32312))
            {
                Monitor.Enter(this);
                try
                {
                    // Counts records of every event kind, not just Calculate ones. A null list
                    // gives 0, so a remove before any add, or after the final removal, does
                    // nothing.
                    var count = sinks?.Count ?? 0;
                    var i = 0;
                    // The if together with the do-while acts as a plain while loop; with count 0
                    // the body does not run.
                    if (i < count)
                        do
                        {
                            var record = (AdviseRecord)sinks[i];
                            // Delegate Equals compares target and method, so a different delegate
                            // instance wrapping the same method on the same object still matches.
                            // Records of other events have this slot null and are skipped.
                            if (record.CalculateHandler != null && record.CalculateHandler.Equals(value))
                            {
                                // The entry leaves the list before Unadvise runs, so if Unadvise
                                // throws, the record is already gone. The break that follows means
                                // no index shifted by the removal is ever read.
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(record.AdviseCookie);
                                // count was read before RemoveAt. With records A (Calculate) and B
                                // (Select), count is 2, so removing A breaks here and keeps the
                                // connection point for B.
                                if (count > 1)
                                {
                                    break;
                                }

                                // Reached only when count was 1, meaning this was the last record
                                // of any kind. The runtime wrapper is released and both fields are
                                // cleared, so the next add of any event looks the connection point
                                // up again.
                                Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                sinks = null;
                                break;
                            }

                            // At most one record is removed per call. If nothing matches, i
                            // reaches count and the list is left unchanged.
                            ++i;
                        } while (i < count);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }
    }

    /// <summary>
    /// Uses the same subscription scheme as Calculate, with records marked through
    /// SeriesChangeHandler, and shares the list and connection point with every other event.
    /// </summary>
    public event SeriesChangeHandler SeriesChange
    {
        add
        {
            Monitor.Enter(this);
            try
            {
                if (connectionPoint == null)
                {
                    FindChartEventsConnectionPoint();
                }
                var record = new AdviseRecord();
                connectionPoint.Advise(record, out var dwCookie);
                record.AdviseCookie = dwCookie;
                // Only SeriesChangeHandler is set, so removals for Calculate, Select or any other
                // event pass over this record.
                record.SeriesChangeHandler = value;
                sinks.Add(record);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            // The guard id here is 32316; a true result lets the removal run.
            if (Resources2.StringTable.IsEnabled(32316))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks?.Count ?? 0;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var record = (AdviseRecord)sinks[i];
                            // The first record whose SeriesChangeHandler equals value is the one
                            // removed; a later duplicate stays advised until another remove call.
                            if (record.SeriesChangeHandler != null &&
                                record.SeriesChangeHandler.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(record.AdviseCookie);
                                if (count > 1)
                                {
                                    break;
                                }

                                // Example: when the list holds a single SeriesChange record, count
                                // is 1, so after Unadvise the connection point is released and
                                // sinks becomes null.
                                Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                sinks = null;
                                break;
                            }

                            ++i;
                        } while (i < count);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }
    }

    /// <summary>
    /// Select subscriptions go into the same shared list, so they count toward whether a removal of
    /// any event releases the connection point.
    /// </summary>
    public event SelectHandler Select
    {
        add
        {
            Monitor.Enter(this);
            try
            {
                if (connectionPoint == null)
                {
                    FindChartEventsConnectionPoint();
                }
                var record = new AdviseRecord();
                // Unadvise identifies the subscription only by this cookie, so it has to be stored
                // in the same record that holds the handler.
                connectionPoint.Advise(record, out var dwCookie);
                record.AdviseCookie = dwCookie;
                record.SelectHandler = value;
                sinks.Add(record);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            // Removal runs only when IsEnabled(32320) returns true.
            if (Resources2.StringTable.IsEnabled(32320))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks?.Count ?? 0;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var record = (AdviseRecord)sinks[i];
                            if (record.SelectHandler != null &&
                                record.SelectHandler.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(record.AdviseCookie);
                                // Example: with three records and the Select one at index 2, i
                                // runs 0, 1, 2. The match at index 2 is removed, and since count 3
                                // is greater than 1 the loop breaks, leaving two records and the
                                // connection point.
                                if (count > 1)
                                {
                                    break;
                                }

                                Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                sinks = null;
                                break;
                            }

                            ++i;
                        } while (i < count);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }
    }

    /// <summary>
    /// Follows the same add and remove pattern, keyed on BeforeDoubleClickHandler.
    /// </summary>
    public event BeforeDoubleClickHandler BeforeDoubleClick
    {
        add
        {
            Monitor.Enter(this);
            try
            {
                // If the lookup is skipped or fails, connectionPoint is still null when Advise is
                // called on the next line.
                if (connectionPoint == null)
                {
                    FindChartEventsConnectionPoint();
                }
                var record = new AdviseRecord();
                connectionPoint.Advise(record, out var dwCookie);
                record.AdviseCookie = dwCookie;
                record.BeforeDoubleClickHandler = value;
                sinks.Add(record);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            // Removal runs only when IsEnabled(32324) returns true.
            if (Resources2.StringTable.IsEnabled(32324))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks?.Count ?? 0;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var record = (AdviseRecord)sinks[i];
                            if (record.BeforeDoubleClickHandler != null &&
                                record.BeforeDoubleClickHandler.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(record.AdviseCookie);
                                if (count > 1)
                                {
                                    break;
                                }

                                // The last-record path: the connection point's wrapper is
                                // released, and both fields are reset to the state they had before
                                // any add.
                                Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                sinks = null;
                                break;
                            }

                            ++i;
                        } while (i < count);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }
    }

    /// <summary>
    /// Same add pattern as the events above, with records marked through DragOverHandler.
    /// </summary>
    public event DragOverHandler DragOver
    {
        add
        {
            Monitor.Enter(this);
            try
            {
                if (connectionPoint == null)
                {
                    FindChartEventsConnectionPoint();
                }

                var record = new AdviseRecord();
                connectionPoint.Advise(record, out var dwCookie);
                record.AdviseCookie = dwCookie;
                record.DragOverHandler = value;
                sinks.Add(record);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            // This guard has the opposite sense to the Calculate one: it returns when
            // IsEnabled(32328) is true, so removal runs only when it returns false.
            if (Resources2.StringTable.IsEnabled(32328))
                return;
            Monitor.Enter(this);
            try
            {
                // A null list, as before any add or after the final release, gives a count of 0
                // and an immediate return from the lock block.
                var count = sinks?.Count ?? 0;
                var i = 0;
                if (i < count)
                    do
                    {
                        var record = (AdviseRecord)sinks[i];
                        if (record.DragOverHandler != null && record.DragOverHandler.Equals(value))
                        {
                            sinks.RemoveAt(i);
                            connectionPoint.Unadvise(record.AdviseCookie);
                            // Here too count is the total over all event kinds, so one DragOver
                            // record among several records of other events only breaks, without
                            // releasing anything.
                            if (count > 1)
                            {
                                break;
                            }

                            Marshal.ReleaseComObject(connectionPoint);
                            connectionPoint = null;
                            sinks = null;
                            break;
                        }

                        ++i;
                    } while (i < count);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    /// <summary>
    /// Adds DragPlot subscriptions to the shared list and connection point.
    /// </summary>
    public event DragPlotHandler DragPlot
    {
        add
        {
            Monitor.Enter(this);
            try
            {
                if (connectionPoint == null)
                {
                    FindChartEventsConnectionPoint();
                }

                var record = new AdviseRecord();
                connectionPoint.Advise(record, out var dwCookie);
                record.AdviseCookie = dwCookie;
                record.DragPlotHandler = value;
                sinks.Add(record);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            // Removal runs only when IsEnabled(32332) returns true.
            if (Resources2.StringTable.IsEnabled(32332))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks?.Count ?? 0;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var record = (AdviseRecord)sinks[i];
                            if (record.DragPlotHandler != null &&
                                record.DragPlotHandler.Equals(value))
                            {
                                // Taking the record out before Unadvise means a throwing Unadvise
                                // still leaves the list without it, and the finally block releases
                                // the lock.
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(record.AdviseCookie);
                                if (count > 1)
                                {
                                    break;
                                }

                                Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                sinks = null;
                                break;
                            }

                            ++i;
                        } while (i < count);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }
    }

    /// <summary>
    /// Adds BeforeRightClick subscriptions on the same shared connection point.
    /// </summary>
    public event BeforeRightClickHandler BeforeRightClick
    {
        add
        {
            Monitor.Enter(this);
            try
            {
                if (connectionPoint == null)
                {
                    FindChartEventsConnectionPoint();
                }

                var record = new AdviseRecord();
                connectionPoint.Advise(record, out var dwCookie);
                record.AdviseCookie = dwCookie;
                record.BeforeRightClickHandler = value;
                sinks.Add(record);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            // Like the DragOver remove, this returns when IsEnabled(32336) is true, so removal
            // runs only when it returns false.
            if (Resources2.StringTable.IsEnabled(32336))
                return;
            Monitor.Enter(this);
            try
            {
                var count = sinks?.Count ?? 0;
                var i = 0;
                if (i < count)
                    do
                    {
                        var record = (AdviseRecord)sinks[i];
                        if (record.BeforeRightClickHandler != null &&
                            record.BeforeRightClickHandler.Equals(value))
                        {
                            sinks.RemoveAt(i);
                            connectionPoint.Unadvise(record.AdviseCookie);
                            // Example: with two BeforeRightClick records for the same handler,
                            // count is 2. The first one is removed and the loop breaks, so the
                            // second stays advised.
                            if (count > 1)
                            {
                                break;
                            }

                            Marshal.ReleaseComObject(connectionPoint);
                            connectionPoint = null;
                            sinks = null;
                            break;
                        }

                        ++i;
                    } while (i < count);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    /// <summary>
    /// Adds MouseMove subscriptions, one record and one cookie per add.
    /// </summary>
    public event MouseMoveHandler MouseMove
    {
        add
        {
            Monitor.Enter(this);
            try
            {
                if (connectionPoint == null)
                {
                    FindChartEventsConnectionPoint();
                }

                var record = new AdviseRecord();
                connectionPoint.Advise(record, out var dwCookie);
                record.AdviseCookie = dwCookie;
                record.MouseMoveHandler = value;
                sinks.Add(record);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            // Removal runs only when IsEnabled(32340) returns true.
            if (Resources2.StringTable.IsEnabled(32340))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks?.Count ?? 0;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var record = (AdviseRecord)sinks[i];
                            // Records created by other events' add accessors leave
                            // MouseMoveHandler null, so the null check skips them before Equals is
                            // called.
                            if (record.MouseMoveHandler != null &&
                                record.MouseMoveHandler.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(record.AdviseCookie);
                                if (count > 1)
                                {
                                    break;
                                }

                                // Reached with count 1, which means the list held this MouseMove
                                // record and nothing else.
                                Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                sinks = null;
                                break;
                            }

                            ++i;
                        } while (i < count);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }
    }

    /// <summary>
    /// Adds MouseUp subscriptions to the shared list.
    /// </summary>
    public event MouseUpHandler MouseUp
    {
        add
        {
            Monitor.Enter(this);
            try
            {
                if (connectionPoint == null)
                {
                    FindChartEventsConnectionPoint();
                }

                var record = new AdviseRecord();
                connectionPoint.Advise(record, out var dwCookie);
                record.AdviseCookie = dwCookie;
                record.MouseUpHandler = value;
                sinks.Add(record);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            // Removal runs only when IsEnabled(32344) returns true.
            if (Resources2.StringTable.IsEnabled(32344))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks?.Count ?? 0;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var record = (AdviseRecord)sinks[i];
                            if (record.MouseUpHandler != null &&
                                record.MouseUpHandler.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(record.AdviseCookie);
                                // The break keeps the connection point whenever any other record,
                                // of any event, was in the list before this removal.
                                if (count > 1)
                                {
                                    break;
                                }

                                Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                sinks = null;
                                break;
                            }

                            ++i;
                        } while (i < count);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }
    }

    /// <summary>
    /// Adds MouseDown subscriptions to the shared list.
    /// </summary>
    public event MouseDownHandler MouseDown
    {
        add
        {
            Monitor.Enter(this);
            try
            {
                if (connectionPoint == null)
                {
                    FindChartEventsConnectionPoint();
                }

                var record = new AdviseRecord();
                connectionPoint.Advise(record, out var dwCookie);
                record.AdviseCookie = dwCookie;
                record.MouseDownHandler = value;
                sinks.Add(record);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            // Removal runs only when IsEnabled(32348) returns true.
            if (Resources2.StringTable.IsEnabled(32348))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks?.Count ?? 0;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var record = (AdviseRecord)sinks[i];
                            if (record.MouseDownHandler != null &&
                                record.MouseDownHandler.Equals(value))
                            {
                                // Removing by index before Unadvise keeps the list and the advised
                                // set in step when Unadvise succeeds.
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(record.AdviseCookie);
                                if (count > 1)
                                {
                                    break;
                                }

                                Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                sinks = null;
                                break;
                            }

                            ++i;
                        } while (i < count);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }
    }

    /// <summary>
    /// Adds Resize subscriptions to the shared list.
    /// </summary>
    public event ResizeHandler Resize
    {
        add
        {
            Monitor.Enter(this);
            try
            {
                if (connectionPoint == null)
                {
                    FindChartEventsConnectionPoint();
                }

                var record = new AdviseRecord();
                connectionPoint.Advise(record, out var dwCookie);
                record.AdviseCookie = dwCookie;
                record.ResizeHandler = value;
                sinks.Add(record);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            // Like the DragOver and BeforeRightClick removes, this returns when IsEnabled(32352)
            // is true, so removal runs only when it returns false.
            if (Resources2.StringTable.IsEnabled(32352))
                return;
            Monitor.Enter(this);
            try
            {
                var count = sinks?.Count ?? 0;
                var i = 0;
                if (i < count)
                    do
                    {
                        var record = (AdviseRecord)sinks[i];
                        if (record.ResizeHandler != null &&
                            record.ResizeHandler.Equals(value))
                        {
                            sinks.RemoveAt(i);
                            connectionPoint.Unadvise(record.AdviseCookie);
                            if (count > 1)
                            {
                                break;
                            }

                            // Clearing sinks together with connectionPoint makes the next add call
                            // FindChartEventsConnectionPoint, which creates a fresh list.
                            Marshal.ReleaseComObject(connectionPoint);
                            connectionPoint = null;
                            sinks = null;
                            break;
                        }

                        ++i;
                    } while (i < count);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    /// <summary>
    /// Adds Deactivate subscriptions to the shared list.
    /// </summary>
    public event DeactivateHandler Deactivate
    {
        add
        {
            Monitor.Enter(this);
            try
            {
                if (connectionPoint == null)
                {
                    FindChartEventsConnectionPoint();
                }

                var record = new AdviseRecord();
                connectionPoint.Advise(record, out var dwCookie);
                record.AdviseCookie = dwCookie;
                record.DeactivateHandler = value;
                sinks.Add(record);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            // Removal runs only when IsEnabled(32356) returns true.
            if (Resources2.StringTable.IsEnabled(32356))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks?.Count ?? 0;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var record = (AdviseRecord)sinks[i];
                            if (record.DeactivateHandler != null &&
                                record.DeactivateHandler.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(record.AdviseCookie);
                                // Example: when Deactivate and Activate records are both present,
                                // count is at least 2, so removing the Deactivate one breaks here.
                                if (count > 1)
                                {
                                    break;
                                }

                                Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                sinks = null;
                                break;
                            }

                            ++i;
                        } while (i < count);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }
    }

    /// <summary>
    /// Adds Activate subscriptions to the shared list.
    /// </summary>
    public event ActivateHandler Activate
    {
        add
        {
            Monitor.Enter(this);
            try
            {
                if (connectionPoint == null)
                {
                    FindChartEventsConnectionPoint();
                }

                var record = new AdviseRecord();
                connectionPoint.Advise(record, out var dwCookie);
                record.AdviseCookie = dwCookie;
                record.ActivateHandler = value;
                sinks.Add(record);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            // Removal runs only when IsEnabled(32360) returns true.
            if (Resources2.StringTable.IsEnabled(32360))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks?.Count ?? 0;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var record = (AdviseRecord)sinks[i];
                            if (record.ActivateHandler != null && record.ActivateHandler.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(record.AdviseCookie);
                                if (count > 1)
                                {
                                    break;
                                }

                                // Once this runs, any later add starts again from a new
                                // connection-point lookup and an empty list.
                                Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                sinks = null;
                                break;
                            }

                            ++i;
                        } while (i < count);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }
    }

    /// <summary>
    /// The explicit cast makes the runtime query a COM object for the container interface and
    /// throws InvalidCastException if it is missing; a null argument passes the cast and is stored
    /// as null.
    /// </summary>
    public EventSink(object container)
    {
        this.container = (UCOMIConnectionPointContainer)container;
    }

    /// <summary>
    /// ReleaseSink runs before SuppressFinalize, so if ReleaseSink throws, the finalizer is not
    /// suppressed.
    /// </summary>
    public void Dispose()
    {
        ReleaseSink();
        GC.SuppressFinalize(this);
    }
}
