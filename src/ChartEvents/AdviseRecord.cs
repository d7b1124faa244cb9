/*
 * Forwards chart event notifications to optional delegates. Each public event method checks its
 * matching handler field and, if one is assigned, calls it with the same arguments; otherwise it
 * returns without effect. The handler fields and the cookie are public and set from outside, after
 * the assembly-internal constructor has left them all empty. The class is COM-visible but has no
 * generated class interface, so COM callers reach it only through the interfaces it implements.
 */
using System.Runtime.InteropServices;

namespace ChartEvents
{
    [ClassInterface(ClassInterfaceType.None)]
    [ComVisible(true)]
    public sealed class AdviseRecord : ChartEventsBase
    {
        /// <summary>
        /// There is one delegate per event method below, and null means that event is ignored. Each
        /// method reads its field anew on every call, so handlers can be swapped between events.
        /// </summary>
        public CalculateHandler CalculateHandler;
        public SeriesChangeHandler SeriesChangeHandler;
        public SelectHandler SelectHandler;
        public BeforeDoubleClickHandler BeforeDoubleClickHandler;
        public DragOverHandler DragOverHandler;
        public DragPlotHandler DragPlotHandler;
        public BeforeRightClickHandler BeforeRightClickHandler;
        public MouseMoveHandler MouseMoveHandler;
        public MouseUpHandler MouseUpHandler;
        public MouseDownHandler MouseDownHandler;
        public ResizeHandler ResizeHandler;
        public DeactivateHandler DeactivateHandler;
        public ActivateHandler ActivateHandler;
        /// <summary>
        /// Starts at 0 and is neither read nor changed by any method in this class; the value is
        /// only stored here.
        /// </summary>
        public int AdviseCookie;

        /// <summary>
        /// With CalculateHandler null, a call returns at once; after a delegate is assigned, the
        /// next call runs it.
        /// </summary>
        public void Calculate()
        {
            if (CalculateHandler != null)
            {
                CalculateHandler();
                return;
            }
        }

        public void SeriesChange(int seriesIndex, int pointIndex)
        {
            if (SeriesChangeHandler != null)
            {
                SeriesChangeHandler(seriesIndex, pointIndex);
                return;
            }
        }

        public void Select(int elementId, int arg1, int arg2)
        {
            if (SelectHandler != null)
            {
                SelectHandler(elementId, arg1, arg2);
                return;
            }
        }

        /// <summary>
        /// The cancel flag is passed by reference, so a handler that sets it hands that value back
        /// to the caller; with no handler, the caller's value comes back unchanged.
        /// </summary>
        public void BeforeDoubleClick(int elementId, int arg1, int arg2, ref bool cancel)
        {
            if (BeforeDoubleClickHandler != null)
            {
                BeforeDoubleClickHandler(elementId, arg1, arg2, ref cancel);
                return;
            }
        }

        public void DragOver()
        {
            if (DragOverHandler != null)
            {
                DragOverHandler();
                return;
            }
        }

        public void DragPlot()
        {
            if (DragPlotHandler != null)
            {
                DragPlotHandler();
                return;
            }
        }

        /// <summary>
        /// As with BeforeDoubleClick, the handler's change to cancel reaches the caller.
        /// </summary>
        public void BeforeRightClick(ref bool cancel)
        {
            if (BeforeRightClickHandler != null)
            {
                BeforeRightClickHandler(ref cancel);
                return;
            }
        }

        /// <summary>
        /// Button, shift and coordinates pass through untouched; this class does not interpret
        /// them.
        /// </summary>
        public void MouseMove(int button, int shift, int x, int y)
        {
            if (MouseMoveHandler != null)
            {
                MouseMoveHandler(button, shift, x, y);
                return;
            }
        }

        public void MouseUp(int button, int shift, int x, int y)
        {
            if (MouseUpHandler != null)
            {
                MouseUpHandler(button, shift, x, y);
                return;
            }
        }

        public void MouseDown(int button, int shift, int x, int y)
        {
            if (MouseDownHandler != null)
            {
                MouseDownHandler(button, shift, x, y);
                return;
            }
        }

        public void Resize()
        {
            if (ResizeHandler != null)
            {
                ResizeHandler();
                return;
            }
        }

        public void Deactivate()
        {
            if (DeactivateHandler != null)
            {
                DeactivateHandler();
                return;
            }
        }

        public void Activate()
        {
            if (ActivateHandler != null)
            {
                ActivateHandler();
                return;
            }
        }

        /// <summary>
        /// Only this assembly can create records. Every handler starts null, so until one is
        /// assigned each event method does nothing.
        /// </summary>
        internal AdviseRecord()
        {
            AdviseCookie = 0;
            CalculateHandler = null;
            SeriesChangeHandler = null;
            SelectHandler = null;
            BeforeDoubleClickHandler = null;
            DragOverHandler = null;
            DragPlotHandler = null;
            BeforeRightClickHandler = null;
            MouseMoveHandler = null;
            MouseUpHandler = null;
            MouseDownHandler = null;
            ResizeHandler = null;
            DeactivateHandler = null;
            ActivateHandler = null;
        }
    }
}
