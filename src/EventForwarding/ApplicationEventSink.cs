/*
 * Receives application and document events through the IApplicationEvents interface and passes
 * each one, with its arguments unchanged, to the public delegate field of matching name. Each
 * handler method checks its field and does nothing when the field is null, so events nobody
 * subscribed to are silently dropped. Code inside the assembly creates the sink and then assigns
 * the delegate fields. Arguments passed by ref, such as cancel and saveAsUi, are shared with the
 * delegate, so a value it writes goes back to the event source.
 */
namespace EventForwarding
{
    using xf9pwPkNrKMxHgBClQm2;
    using Interop.Documents;

    /// <summary>
    /// With ClassInterfaceType.None, COM clients reach this class only through the interfaces it
    /// implements, such as IApplicationEvents, and no class interface is generated for it.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(true)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class ApplicationEventSink : IApplicationEvents
    {
        /// <summary>
        /// The callback can set cancel to true and the change reaches the caller through the ref
        /// parameter. With no callback, cancel keeps the value it arrived with.
        /// </summary>
        public void WindowBeforeDoubleClick(Window window, ref bool cancel)
        {
            if (WindowBeforeDoubleClickCallback != null)
            {
                WindowBeforeDoubleClickCallback(window, ref cancel);
                return;
            }
        }


        public void WindowBeforeRightClick(Window window, ref bool cancel)
        {
            if (WindowBeforeRightClickCallback != null)
            {
                WindowBeforeRightClickCallback(window, ref cancel);
                return;
            }
        }


        public void WindowSelectionChange(Window window)
        {
            if (WindowSelectionChangeCallback != null)
            {
                WindowSelectionChangeCallback(window);
                return;
            }
        }


        public void WindowDeactivate(Document document, IWindow window)
        {
            if (WindowDeactivateCallback != null)
            {
                WindowDeactivateCallback(document, window);
                return;
            }
        }


        public void WindowActivate(Document document, IWindow window)
        {
            if (WindowActivateCallback != null)
            {
                WindowActivateCallback(document, window);
                return;
            }
        }


        public void NewDocument(Document document)
        {
            if (NewDocumentCallback != null)
            {
                NewDocumentCallback(document);
                return;
            }
        }


        /// <summary>
        /// Both flags are ref parameters, so a callback can change either one before the save goes
        /// on. For example, it can set saveAsUi without touching cancel.
        /// </summary>
        public void DocumentBeforeSave(Document document, ref bool saveAsUi, ref bool cancel)
        {
            if (DocumentBeforeSaveCallback != null)
            {
                DocumentBeforeSaveCallback(document, ref saveAsUi, ref cancel);
                return;
            }
        }


        public void DocumentBeforePrint(Document document, ref bool cancel)
        {
            if (DocumentBeforePrintCallback != null)
            {
                DocumentBeforePrintCallback(document, ref cancel);
                return;
            }
        }


        public void DocumentBeforeClose(Document document, ref bool cancel)
        {
            if (DocumentBeforeCloseCallback != null)
            {
                DocumentBeforeCloseCallback(document, ref cancel);
                return;
            }
        }


        public void DocumentOpen(Document document)
        {
            if (DocumentOpenCallback != null)
            {
                DocumentOpenCallback(document);
                return;
            }
        }


        /// <summary>
        /// The callback gets no arguments, so it cannot tell which document changed from the call
        /// alone.
        /// </summary>
        public void DocumentChange()
        {
            if (DocumentChangeCallback != null)
            {
                DocumentChangeCallback();
                return;
            }
        }


        public void Quit()
        {
            if (QuitCallback != null)
            {
                QuitCallback();
                return;
            }
        }


        public void Startup()
        {
            if (StartupCallback != null)
            {
                StartupCallback();
                return;
            }
        }


        /// <summary>
        /// The constructor is internal, so only code in this assembly can create a sink. Every
        /// callback starts as null, which makes each event a no-op until a delegate is assigned.
        /// </summary>
        internal ApplicationEventSink()
        {
            Status = 0;
            WindowBeforeDoubleClickCallback = null;
            WindowBeforeRightClickCallback = null;
            WindowSelectionChangeCallback = null;
            WindowDeactivateCallback = null;
            WindowActivateCallback = null;
            NewDocumentCallback = null;
            DocumentBeforeSaveCallback = null;
            DocumentBeforePrintCallback = null;
            DocumentBeforeCloseCallback = null;
            DocumentOpenCallback = null;
            DocumentChangeCallback = null;
            QuitCallback = null;
            StartupCallback = null;
        }


        /// <summary>
        /// These are public fields, not events, so assigning with = replaces any earlier handler.
        /// Combining delegates with += calls them all in order, and with ref arguments each
        /// delegate sees the value the one before it left.
        /// </summary>
        public WindowBeforeDoubleClickHandler WindowBeforeDoubleClickCallback;

        public WindowBeforeRightClickHandler WindowBeforeRightClickCallback;

        public WindowSelectionChangeHandler WindowSelectionChangeCallback;

        public WindowDeactivateHandler WindowDeactivateCallback;

        public WindowActivateHandler WindowActivateCallback;

        public NewDocumentHandler NewDocumentCallback;

        public DocumentBeforeSaveHandler DocumentBeforeSaveCallback;

        public DocumentBeforePrintHandler DocumentBeforePrintCallback;

        public DocumentBeforeCloseHandler DocumentBeforeCloseCallback;

        public DocumentOpenHandler DocumentOpenCallback;

        public DocumentChangeHandler DocumentChangeCallback;

        public QuitHandler QuitCallback;

        public StartupHandler StartupCallback;

        /// <summary>
        /// Starts at 0 when the sink is constructed.
        /// </summary>
        public int Status;
    }
}
