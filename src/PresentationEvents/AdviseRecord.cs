using Interop.Selection;
using WordWindowInterop;

namespace PresentationEvents
{
    /// <summary>
    /// The sink PresentationEventSink advises for each handler added: the presentation application
    /// calls these methods through EApplication, and each one calls the handler its field holds, or
    /// does nothing while that field is null. No class interface is generated, so COM clients reach it
    /// only through EApplication.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.ComVisible(true)]
    public sealed class AdviseRecord : EApplication
    {
        /// <summary>
        /// The cookie Advise returned for this record; Unadvise takes it back.
        /// </summary>
        public int cookie;
        public SelectionChangedHandler WindowSelectionChangeEventHandler;
        public WindowBeforeRightClickHandler WindowBeforeRightClickEventHandler;
        public WindowBeforeDoubleClickHandler WindowBeforeDoubleClickEventHandler;
        public PresentationCloseHandler PresentationCloseEventHandler;
        public PresentationSaveHandler PresentationSaveEventHandler;
        public PresentationOpenHandler PresentationOpenEventHandler;
        public NewPresentationHandler NewPresentationEventHandler;
        public PresentationNewSlideHandler PresentationNewSlideEventHandler;
        public WindowActivateHandler WindowActivateEventHandler;
        public WindowDeactivateHandler WindowDeactivateEventHandler;
        public SlideShowBeginHandler SlideShowBeginEventHandler;
        public SlideShowNextBuildHandler SlideShowNextBuildEventHandler;
        public SlideShowNextSlideHandler SlideShowNextSlideEventHandler;
        public SlideShowEndHandler SlideShowEndEventHandler;
        public PresentationPrintHandler PresentationPrintEventHandler;
        public SlideSelectionChangedHandler SlideSelectionChangedEventHandler;
        public ColorSchemeChangedHandler ColorSchemeChangedEventHandler;
        public PresentationBeforeSaveHandler PresentationBeforeSaveEventHandler;
        public SlideShowNextClickHandler SlideShowNextClickEventHandler;
        public AfterNewPresentationHandler AfterNewPresentationEventHandler;
        public AfterPresentationOpenHandler AfterPresentationOpenEventHandler;
        public PresentationSyncHandler PresentationSyncEventHandler;
        public SlideShowOnNextHandler SlideShowOnNextEventHandler;
        public SlideShowOnPreviousHandler SlideShowOnPreviousEventHandler;

        public void WindowSelectionChange(ISelection Sel)
        {
            if (WindowSelectionChangeEventHandler != null)
                WindowSelectionChangeEventHandler(Sel);
        }

        public void WindowBeforeRightClick(ISelection Sel, ref bool Cancel)
        {
            if (WindowBeforeRightClickEventHandler != null)
                WindowBeforeRightClickEventHandler(Sel, ref Cancel);
        }

        public void WindowBeforeDoubleClick(ISelection Sel, ref bool Cancel)
        {
            if (WindowBeforeDoubleClickEventHandler != null)
                WindowBeforeDoubleClickEventHandler(Sel, ref Cancel);
        }

        public void PresentationClose(IPresentation Pres)
        {
            if (PresentationCloseEventHandler != null)
                PresentationCloseEventHandler(Pres);
        }

        public void PresentationSave(IPresentation Pres)
        {
            if (PresentationSaveEventHandler != null)
                PresentationSaveEventHandler(Pres);
        }

        public void PresentationOpen(IPresentation Pres)
        {
            if (PresentationOpenEventHandler != null)
                PresentationOpenEventHandler(Pres);
        }

        public void NewPresentation(IPresentation Pres)
        {
            if (NewPresentationEventHandler != null)
                NewPresentationEventHandler(Pres);
        }

        public void PresentationNewSlide(Slide Sld)
        {
            if (PresentationNewSlideEventHandler != null)
                PresentationNewSlideEventHandler(Sld);
        }

        public void WindowActivate(IPresentation Pres, IDocumentWindow Wn)
        {
            if (WindowActivateEventHandler != null)
                WindowActivateEventHandler(Pres, Wn);
        }

        public void WindowDeactivate(IPresentation Pres, IDocumentWindow Wn)
        {
            if (WindowDeactivateEventHandler != null)
                WindowDeactivateEventHandler(Pres, Wn);
        }

        public void SlideShowBegin(SlideShowWindow Wn)
        {
            if (SlideShowBeginEventHandler != null)
                SlideShowBeginEventHandler(Wn);
        }

        public void SlideShowNextBuild(SlideShowWindow Wn)
        {
            if (SlideShowNextBuildEventHandler != null)
                SlideShowNextBuildEventHandler(Wn);
        }

        public void SlideShowNextSlide(SlideShowWindow Wn)
        {
            if (SlideShowNextSlideEventHandler != null)
                SlideShowNextSlideEventHandler(Wn);
        }

        public void SlideShowEnd(IPresentation Pres)
        {
            if (SlideShowEndEventHandler != null)
                SlideShowEndEventHandler(Pres);
        }

        public void PresentationPrint(IPresentation Pres)
        {
            if (PresentationPrintEventHandler != null)
                PresentationPrintEventHandler(Pres);
        }

        public void SlideSelectionChanged(SlideRange SldRange)
        {
            if (SlideSelectionChangedEventHandler != null)
                SlideSelectionChangedEventHandler(SldRange);
        }

        public void ColorSchemeChanged(SlideRange SldRange)
        {
            if (ColorSchemeChangedEventHandler != null)
                ColorSchemeChangedEventHandler(SldRange);
        }

        public void PresentationBeforeSave(IPresentation Pres, ref bool Cancel)
        {
            if (PresentationBeforeSaveEventHandler != null)
                PresentationBeforeSaveEventHandler(Pres, ref Cancel);
        }

        public void SlideShowNextClick(SlideShowWindow Wn, Effect nEffect)
        {
            if (SlideShowNextClickEventHandler != null)
                SlideShowNextClickEventHandler(Wn, nEffect);
        }

        public void AfterNewPresentation(IPresentation Pres)
        {
            if (AfterNewPresentationEventHandler != null)
                AfterNewPresentationEventHandler(Pres);
        }

        public void AfterPresentationOpen(IPresentation Pres)
        {
            if (AfterPresentationOpenEventHandler != null)
                AfterPresentationOpenEventHandler(Pres);
        }

        public void PresentationSync(IPresentation Pres, DocumentSyncState SyncEventType)
        {
            if (PresentationSyncEventHandler != null)
                PresentationSyncEventHandler(Pres, SyncEventType);
        }

        public void SlideShowOnNext(SlideShowWindow Wn)
        {
            if (SlideShowOnNextEventHandler != null)
                SlideShowOnNextEventHandler(Wn);
        }

        public void SlideShowOnPrevious(SlideShowWindow Wn)
        {
            if (SlideShowOnPreviousEventHandler != null)
                SlideShowOnPreviousEventHandler(Wn);
        }
    }
}
