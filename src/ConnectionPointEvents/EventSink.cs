using System;
using System.Collections;
using System.Threading;
using System.Runtime.InteropServices;
using eq271xk1YJlCkamDQfnT;
using Resources2;
namespace ConnectionPointEvents;
internal sealed partial class EventSink
    : SinkContractBase, IDisposable
{
    /// <summary>
    /// Cast from the object passed to the constructor; every connection point lookup goes through
    /// it.
    /// </summary>
    private UCOMIConnectionPointContainer container;
    /// <summary>
    /// One AdviseRecord per subscribed handler, in subscription order. It is null until the first
    /// lookup and set back to null when the last record is removed.
    /// </summary>
    private ArrayList sinks;
    /// <summary>
    /// Shared by all the events below. It is null before the first subscription and again after the
    /// last handler is removed, so the next add looks it up afresh.
    /// </summary>
    private UCOMIConnectionPoint connectionPoint;
    /// <summary>
    /// Looks up the chart-events connection point on the container and starts a new, empty record
    /// list. Callers hold the lock on this object, and they call this only when connectionPoint is
    /// null.
    /// </summary>
    private void FindChartEventsConnectionPoint()
    {
        if (Resources2.StringTable.gY62FreJWsP(32308))
        {
            byte[] array;
            UCOMIConnectionPoint point;
            // The 16 bytes form the interface ID that is passed to FindConnectionPoint. The IID
            // passed to FindConnectionPoint must match the connection point the container exposes.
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
            // If the container has no connection point for this IID, the call fails and the fields
            // stay as they were.
            container.FindConnectionPoint(
                ref riid,
                out point
            );
            connectionPoint = (UCOMIConnectionPoint)point;
            // A fresh list replaces any earlier one. This only happens when connectionPoint was
            // null, and in that state no live records remain.
            sinks = new ArrayList();
        }
    }

    /// <summary>
    /// Each subscriber gets its own Advise call and cookie, so n handlers mean n live connections
    /// on the same point.
    /// </summary>
    public event DKbDyVkEmpbfyZIyCoNb.CalculateHandler Calculate
    {
        add
        {
            // Locks on this object, so adds and removes on every event here, which all share
            // connectionPoint and sinks, run one at a time.
            Monitor.Enter(this);
            try
            {
                if (connectionPoint == null)
                {
                    FindChartEventsConnectionPoint();
                }
                // The record is what gets advised. It holds the cookie and the handler for later
                // lookup on remove.
                var nvobj = new s8mPaykuH9rtPRK3iop6.AdviseRecord();
                // Advise comes before the cookie and handler are stored. If Advise throws, nothing
                // is added to sinks.
                connectionPoint.Advise(nvobj, out var dwCookie);
                nvobj.nDjMear8U0S = dwCookie;
                nvobj.IdKMeTykjPl = value;
                // The record is appended only after Advise has succeeded, so every entry in sinks
                // has a live cookie.
                sinks.Add(nvobj);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            if (Resources2.StringTable.gY62FreJWsP(32312))
            {
                Monitor.Enter(this);
                try
                {
                    // The count is taken before any removal. Later, count > 1 means other records
                    // still remain after this one is removed.
                    var count = sinks.Count;
                    var i = 0;
                    // With an empty list the loop body never runs and remove does nothing.
                    if (i < count)
                        do
                        {
                            var obj = (s8mPaykuH9rtPRK3iop6.AdviseRecord)sinks[i];
                            // Delegate Equals matches on the same target and method. Records for
                            // other events leave this field null and are skipped.
                            if (obj.IdKMeTykjPl != null && obj.IdKMeTykjPl.Equals(value))
                            {
                                // Only the first matching record is removed. If the same handler
                                // was added twice, a second remove is needed for the second one.
                                sinks.RemoveAt(i);
                                // The cookie stored at Advise time is what identifies this
                                // connection to Unadvise.
                                connectionPoint.Unadvise(obj.nDjMear8U0S);
                                // Other records are still advised on the shared point, so it must
                                // stay alive. For example, with count 3, two records remain after
                                // this one goes.
                                if (count > 1)
                                {
                                    break;
                                }

                                // This was the last record, so the COM reference is released and
                                // both fields are cleared. The next add then finds the point again
                                // and builds a new list.
                                Marshal.ReleaseComObject(connectionPoint);
                                connectionPoint = null;
                                sinks = null;
                                // The loop stops right after the removal, so the shifted indexes
                                // of the list are never read.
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
    /// Same pattern as Calculate; the handler is kept in its own field of AdviseRecord.
    /// </summary>
    public event RogZkWkEraMU7RYiA91E.SeriesChangeHandler SeriesChange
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
                var nvobj = new s8mPaykuH9rtPRK3iop6.AdviseRecord();
                connectionPoint.Advise(nvobj, out var dwCookie);
                nvobj.nDjMear8U0S = dwCookie;
                nvobj.jC7MeI9cVMe = value;
                sinks.Add(nvobj);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            if (Resources2.StringTable.gY62FreJWsP(32316))
            {
                Monitor.Enter(this);
                try
                {
                    // Count before removal; it decides whether the shared point is released below.
                    var count = sinks.Count;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var obj = (s8mPaykuH9rtPRK3iop6.AdviseRecord)sinks[i];
                            if (obj.jC7MeI9cVMe != null &&
                                obj.jC7MeI9cVMe.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(obj.nDjMear8U0S);
                                if (count > 1)
                                {
                                    break;
                                }

                                // Last record gone: the point is released, and the next add looks
                                // it up again.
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
    /// Same add and remove pattern as Calculate, for the Select handler.
    /// </summary>
    public event fZRnBukE2vtXMSOqWwgO.SelectHandler Select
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
                var nvobj = new s8mPaykuH9rtPRK3iop6.AdviseRecord();
                connectionPoint.Advise(nvobj, out var dwCookie);
                nvobj.nDjMear8U0S = dwCookie;
                nvobj.pwUMe9nd3W0 = value;
                sinks.Add(nvobj);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            if (Resources2.StringTable.gY62FreJWsP(32320))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks.Count;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var obj = (s8mPaykuH9rtPRK3iop6.AdviseRecord)sinks[i];
                            if (obj.pwUMe9nd3W0 != null &&
                                obj.pwUMe9nd3W0.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(obj.nDjMear8U0S);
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
    /// Same pattern as Calculate, for BeforeDoubleClick.
    /// </summary>
    public event XwhKe4kEGAdGckR6GRiG.QchVFekE8bQNDRribykS BeforeDoubleClick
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
                var nvobj = new s8mPaykuH9rtPRK3iop6.AdviseRecord();
                connectionPoint.Advise(nvobj, out var dwCookie);
                nvobj.nDjMear8U0S = dwCookie;
                nvobj.yPcMeHgoTtF = value;
                sinks.Add(nvobj);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            if (Resources2.StringTable.gY62FreJWsP(32324))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks.Count;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var obj = (s8mPaykuH9rtPRK3iop6.AdviseRecord)sinks[i];
                            if (obj.yPcMeHgoTtF != null &&
                                obj.yPcMeHgoTtF.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(obj.nDjMear8U0S);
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
    /// Same pattern as Calculate, for DragOver.
    /// </summary>
    public event c6oaU5kEk8hp5JlDAQlM.DragOverHandler DragOver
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

                var nvobj = new s8mPaykuH9rtPRK3iop6.AdviseRecord();
                connectionPoint.Advise(nvobj, out var dwCookie);
                nvobj.nDjMear8U0S = dwCookie;
                nvobj.h4TMenhfc47 = value;
                sinks.Add(nvobj);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            if (Resources2.StringTable.gY62FreJWsP(32328))
                return;
            Monitor.Enter(this);
            try
            {
                var count = sinks.Count;
                var i = 0;
                if (i < count)
                    do
                    {
                        var obj = (s8mPaykuH9rtPRK3iop6.AdviseRecord)sinks[i];
                        if (obj.h4TMenhfc47 != null && obj.h4TMenhfc47.Equals(value))
                        {
                            sinks.RemoveAt(i);
                            connectionPoint.Unadvise(obj.nDjMear8U0S);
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
    /// Same pattern as Calculate, for DragPlot.
    /// </summary>
    public event gtkQYUk1zkfubMbV0ov4.DragPlotHandler DragPlot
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

                var nvobj = new s8mPaykuH9rtPRK3iop6.AdviseRecord();
                connectionPoint.Advise(nvobj, out var dwCookie);
                nvobj.nDjMear8U0S = dwCookie;
                nvobj.waVMeUZV6UF = value;
                sinks.Add(nvobj);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            if (Resources2.StringTable.gY62FreJWsP(32332))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks.Count;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var obj = (s8mPaykuH9rtPRK3iop6.AdviseRecord)sinks[i];
                            if (obj.waVMeUZV6UF != null &&
                                obj.waVMeUZV6UF.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(obj.nDjMear8U0S);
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
    /// Same pattern as Calculate, for BeforeRightClick.
    /// </summary>
    public event MklGf4k1hI6XS9TkfFvO.BeforeRightClickHandler BeforeRightClick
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

                var nvobj = new s8mPaykuH9rtPRK3iop6.AdviseRecord();
                connectionPoint.Advise(nvobj, out var dwCookie);
                nvobj.nDjMear8U0S = dwCookie;
                nvobj.yevMetUb2oe = value;
                sinks.Add(nvobj);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            if (Resources2.StringTable.gY62FreJWsP(32336))
                return;
            Monitor.Enter(this);
            try
            {
                var count = sinks.Count;
                var i = 0;
                if (i < count)
                    do
                    {
                        var obj = (s8mPaykuH9rtPRK3iop6.AdviseRecord)sinks[i];
                        if (obj.yevMetUb2oe != null &&
                            obj.yevMetUb2oe.Equals(value))
                        {
                            sinks.RemoveAt(i);
                            connectionPoint.Unadvise(obj.nDjMear8U0S);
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
    /// Same pattern as Calculate, for MouseMove.
    /// </summary>
    public event ArKoPlk1XSfBrmj5Cfc3.MouseMoveHandler MouseMove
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

                var nvobj = new s8mPaykuH9rtPRK3iop6.AdviseRecord();
                connectionPoint.Advise(nvobj, out var dwCookie);
                nvobj.nDjMear8U0S = dwCookie;
                nvobj.mL0MeikBhfj = value;
                sinks.Add(nvobj);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            if (Resources2.StringTable.gY62FreJWsP(32340))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks.Count;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var obj = (s8mPaykuH9rtPRK3iop6.AdviseRecord)sinks[i];
                            if (obj.mL0MeikBhfj != null &&
                                obj.mL0MeikBhfj.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(obj.nDjMear8U0S);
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
    /// Same pattern as Calculate, for MouseUp.
    /// </summary>
    public event zp8L7Mk1aH8QytPhfXGg.MouseUpHandler MouseUp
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

                var nvobj = new s8mPaykuH9rtPRK3iop6.AdviseRecord();
                connectionPoint.Advise(nvobj, out var dwCookie);
                nvobj.nDjMear8U0S = dwCookie;
                nvobj.YRNMeg78Yyy = value;
                sinks.Add(nvobj);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            if (Resources2.StringTable.gY62FreJWsP(32344))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks.Count;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var obj = (s8mPaykuH9rtPRK3iop6.AdviseRecord)sinks[i];
                            if (obj.YRNMeg78Yyy != null &&
                                obj.YRNMeg78Yyy.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(obj.nDjMear8U0S);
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
    /// Same pattern as Calculate, for MouseDown.
    /// </summary>
    public event SkrcZSk1N90ptqCsvjMn.MouseDownHandler MouseDown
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

                var nvobj = new s8mPaykuH9rtPRK3iop6.AdviseRecord();
                connectionPoint.Advise(nvobj, out var dwCookie);
                nvobj.nDjMear8U0S = dwCookie;
                nvobj.mNSMeqEPBxO = value;
                sinks.Add(nvobj);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            if (Resources2.StringTable.gY62FreJWsP(32348))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks.Count;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var obj = (s8mPaykuH9rtPRK3iop6.AdviseRecord)sinks[i];
                            if (obj.mNSMeqEPBxO != null &&
                                obj.mNSMeqEPBxO.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(obj.nDjMear8U0S);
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
    /// Same pattern as Calculate, for Resize.
    /// </summary>
    public event jocLQik1sBYxG55HRrOM.ResizeHandler Resize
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

                var nvobj = new s8mPaykuH9rtPRK3iop6.AdviseRecord();
                connectionPoint.Advise(nvobj, out var dwCookie);
                nvobj.nDjMear8U0S = dwCookie;
                nvobj.U6sMej8rNmN = value;
                sinks.Add(nvobj);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            if (Resources2.StringTable.gY62FreJWsP(32352))
                return;
            Monitor.Enter(this);
            try
            {
                var count = sinks.Count;
                var i = 0;
                if (i < count)
                    do
                    {
                        var obj = (s8mPaykuH9rtPRK3iop6.AdviseRecord)sinks[i];
                        if (obj.U6sMej8rNmN != null &&
                            obj.U6sMej8rNmN.Equals(value))
                        {
                            sinks.RemoveAt(i);
                            connectionPoint.Unadvise(obj.nDjMear8U0S);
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
    /// Same pattern as Calculate, for Deactivate.
    /// </summary>
    public event DaK5jek1i2FI7tYuCJaq.DeactivateHandler Deactivate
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

                var nvobj = new s8mPaykuH9rtPRK3iop6.AdviseRecord();
                connectionPoint.Advise(nvobj, out var dwCookie);
                nvobj.nDjMear8U0S = dwCookie;
                nvobj.kfZMerfIH2R = value;
                sinks.Add(nvobj);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            if (Resources2.StringTable.gY62FreJWsP(32356))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks.Count;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var obj = (s8mPaykuH9rtPRK3iop6.AdviseRecord)sinks[i];
                            if (obj.kfZMerfIH2R != null &&
                                obj.kfZMerfIH2R.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(obj.nDjMear8U0S);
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
    /// Same pattern as Calculate, for Activate.
    /// </summary>
    public event pxH0t6k1CAnXEIwZrV9d.ActivateHandler Activate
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

                var nvobj = new s8mPaykuH9rtPRK3iop6.AdviseRecord();
                connectionPoint.Advise(nvobj, out var dwCookie);
                nvobj.nDjMear8U0S = dwCookie;
                nvobj.zdvMe7ZOmDL = value;
                sinks.Add(nvobj);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        remove
        {
            if (Resources2.StringTable.gY62FreJWsP(32360))
            {
                Monitor.Enter(this);
                try
                {
                    var count = sinks.Count;
                    var i = 0;
                    if (i < count)
                        do
                        {
                            var obj = (s8mPaykuH9rtPRK3iop6.AdviseRecord)sinks[i];
                            if (obj.zdvMe7ZOmDL != null && obj.zdvMe7ZOmDL.Equals(value))
                            {
                                sinks.RemoveAt(i);
                                connectionPoint.Unadvise(obj.nDjMear8U0S);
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
    /// No lookup happens here. The connection point is found lazily on the first add, and the cast
    /// throws InvalidCastException if the object does not implement the container interface.
    /// </summary>
    public EventSink(object container)
    {
        this.container = (UCOMIConnectionPointContainer)container;
    }

    public void Dispose()
    {
        // GC.SuppressFinalize runs after the cleanup, so the object is not finalized a second time
        // by the collector.
        Finalize();
        GC.SuppressFinalize(this);
    }
}
