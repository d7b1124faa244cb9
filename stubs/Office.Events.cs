// Minimal stand-in for Office's event declarations (Excel AppEvents and ChartEvents, Word
// ApplicationEvents2 and ApplicationEvents4, PowerPoint EApplication), which can't be had here: the
// event interfaces the sink helpers implement and the host calls (their IIDs are the ones the providers
// find their connection points by), the providers' event bases, the handler delegates and the object
// types their parameters name. Each stands in the namespace of the file that names it; only the
// members used.
using System.Runtime.InteropServices;

namespace eq271xk1YJlCkamDQfnT { public interface SinkContractBase { } }
namespace FFmtCwksuTBvSU0JXp1t { public interface EventSinkBase { } }

namespace ChartEvents
{
    [Guid("0002440F-0000-0000-C000-000000000046")]
    public interface ChartEventsBase
    {
        void Calculate();
        void SeriesChange(int seriesIndex, int pointIndex);
        void Select(int elementId, int arg1, int arg2);
        void BeforeDoubleClick(int elementId, int arg1, int arg2, ref bool cancel);
        void DragOver();
        void DragPlot();
        void BeforeRightClick(ref bool cancel);
        void MouseMove(int button, int shift, int x, int y);
        void MouseUp(int button, int shift, int x, int y);
        void MouseDown(int button, int shift, int x, int y);
        void Resize();
        void Deactivate();
        void Activate();
    }
    public delegate void CalculateHandler();
    public delegate void SeriesChangeHandler(int SeriesIndex, int PointIndex);
    public delegate void SelectHandler(int ElementID, int Arg1, int Arg2);
    public delegate void BeforeDoubleClickHandler(int ElementID, int Arg1, int Arg2, ref bool Cancel);
    public delegate void DragOverHandler();
    public delegate void DragPlotHandler();
    public delegate void BeforeRightClickHandler(ref bool Cancel);
    public delegate void MouseMoveHandler(int Button, int Shift, int x, int y);
    public delegate void MouseUpHandler(int Button, int Shift, int x, int y);
    public delegate void MouseDownHandler(int Button, int Shift, int x, int y);
    public delegate void ResizeHandler();
    public delegate void DeactivateHandler();
    public delegate void ActivateHandler();
}

namespace ConnectionEntries
{
    using xf9pwPkNrKMxHgBClQm2;

    public interface XmlNode { }

    [Guid("00020A01-0000-0000-C000-000000000046")]
    public interface IDocumentEvents
    {
        void Startup();
        void Quit();
        void DocumentChange();
        void DocumentOpen(Document document);
        void DocumentBeforeClose(Document document, ref bool cancel);
        void DocumentBeforePrint(Document document, ref bool cancel);
        void DocumentBeforeSave(Document document, ref bool saveAsUi, ref bool cancel);
        void NewDocument(Document document);
        void WindowActivate(Document document, IWindow window);
        void WindowDeactivate(Document document, IWindow window);
        void WindowSelectionChange(Window window);
        void WindowBeforeRightClick(Window window, ref bool cancel);
        void WindowBeforeDoubleClick(Window window, ref bool cancel);
        void EPostagePropertyDialog(Document document);
        void EPostageInsert(Document document);
        void MailMergeAfterMerge(Document document, Document resultDocument);
        void MailMergeAfterRecordMerge(Document document);
        void MailMergeBeforeMerge(Document document, int startRecord, int endRecord, ref bool cancel);
        void MailMergeBeforeRecordMerge(Document document, ref bool cancel);
        void MailMergeDataSourceLoad(Document document);
        void MailMergeDataSourceValidate(Document document, ref bool handled);
        void MailMergeWizardSendToCustom(Document document);
        void MailMergeWizardStateChange(Document document, ref int fromState, ref int toState, ref bool handled);
        void WindowSize(Document document, IWindow window);
        void XMLSelectionChange(Window window, XmlNode oldNode, XmlNode newNode, ref int reason);
        void XMLValidationError(XmlNode node);
        void DocumentSync(Document document, DocumentSyncState syncState);
        void EPostageInsertEx(Document document, int deliveryStart, int deliveryEnd, int returnStart, int returnEnd, int width, int height, string printerName, string paperFeed, bool print, ref bool cancel);
        void MailMergeDataSourceValidate2(Document document, ref bool handled);
    }
    public delegate void StartupDelegate();
    public delegate void QuitDelegate();
    public delegate void DocumentChangeDelegate();
    public delegate void DocumentBeforeCloseDelegate(Document Doc, ref bool Cancel);
    public delegate void DocumentBeforePrintDelegate(Document Doc, ref bool Cancel);
    public delegate void DocumentBeforeSaveDelegate(Document Doc, ref bool SaveAsUI, ref bool Cancel);
    public delegate void NewDocumentDelegate(Document Doc);
    public delegate void WindowDeactivateDelegate(Document Doc, IWindow Wn);
    public delegate void WindowSelectionChangeDelegate(Window Sel);
    public delegate void WindowBeforeRightClickDelegate(Window Sel, ref bool Cancel);
    public delegate void WindowBeforeDoubleClickDelegate(Window Sel, ref bool Cancel);
    public delegate void EPostageInsertDelegate(Document Doc);
    public delegate void MailMergeAfterMergeDelegate(Document Doc, Document DocResult);
    public delegate void MailMergeAfterRecordMergeDelegate(Document Doc);
    public delegate void MailMergeBeforeMergeDelegate(Document Doc, int StartRecord, int EndRecord, ref bool Cancel);
    public delegate void MailMergeBeforeRecordMergeDelegate(Document Doc, ref bool Cancel);
    public delegate void MailMergeWizardSendToCustomDelegate(Document Doc);
    public delegate void MailMergeWizardStateChangeDelegate(Document Doc, ref int FromState, ref int ToState, ref bool Handled);
    public delegate void WindowSizeDelegate(Document Doc, IWindow Wn);
    public delegate void XmlSelectionChangeDelegate(Window Sel, XmlNode OldXMLNode, XmlNode NewXMLNode, ref int Reason);
    public delegate void XmlValidationErrorDelegate(XmlNode XMLNode);
    public delegate void DocumentSyncDelegate(Document Doc, DocumentSyncState SyncEventType);
    public delegate void EPostageInsertExDelegate(Document Doc, int cpDeliveryAddrStart, int cpDeliveryAddrEnd, int cpReturnAddrStart, int cpReturnAddrEnd, int xaWidth, int yaHeight, string bstrPrinterName, string bstrPaperFeed, bool fPrint, ref bool fCancel);
    public delegate void MailMergeDataSourceValidate2Delegate(Document Doc, ref bool Handled);
}

namespace EventForwarding
{
    using xf9pwPkNrKMxHgBClQm2;

    public interface IApplicationEvents
    {
        void Startup();
        void Quit();
        void DocumentChange();
        void DocumentOpen(Document document);
        void DocumentBeforeClose(Document document, ref bool cancel);
        void DocumentBeforePrint(Document document, ref bool cancel);
        void DocumentBeforeSave(Document document, ref bool saveAsUi, ref bool cancel);
        void NewDocument(Document document);
        void WindowActivate(Document document, IWindow window);
        void WindowDeactivate(Document document, IWindow window);
        void WindowSelectionChange(Window window);
        void WindowBeforeRightClick(Window window, ref bool cancel);
        void WindowBeforeDoubleClick(Window window, ref bool cancel);
    }
    public delegate void StartupHandler();
    public delegate void QuitHandler();
    public delegate void DocumentChangeHandler();
    public delegate void DocumentOpenHandler(Document Doc);
    public delegate void DocumentBeforePrintHandler(Document Doc, ref bool Cancel);
    public delegate void DocumentBeforeSaveHandler(Document Doc, ref bool SaveAsUI, ref bool Cancel);
    public delegate void NewDocumentHandler(Document Doc);
    public delegate void WindowActivateHandler(Document Doc, IWindow Wn);
    public delegate void WindowDeactivateHandler(Document Doc, IWindow Wn);
    public delegate void WindowSelectionChangeHandler(Window Sel);
    public delegate void WindowBeforeRightClickHandler(Window Sel, ref bool Cancel);
    public delegate void WindowBeforeDoubleClickHandler(Window Sel, ref bool Cancel);
}

namespace ExcelEventSinks
{
    public interface SinkBase { }
    public interface Workbook { }
    public interface Range { }
    public interface Hyperlink { }
    public interface PivotTable { }
    public interface XmlMap { }
    public enum XlXmlImportResult { }
    public enum XlXmlExportResult { }

    [Guid("00024413-0000-0000-C000-000000000046")]
    public interface AppEvents
    {
        void NewWorkbook(Workbook Wb);
        void SheetSelectionChange(object Sh, Range Target);
        void SheetBeforeDoubleClick(object Sh, Range Target, ref bool Cancel);
        void SheetBeforeRightClick(object Sh, Range Target, ref bool Cancel);
        void SheetActivate(object Sh);
        void SheetDeactivate(object Sh);
        void SheetCalculate(object Sh);
        void SheetChange(object Sh, Range Target);
        void WorkbookOpen(Workbook Wb);
        void WorkbookActivate(Workbook Wb);
        void WorkbookDeactivate(Workbook Wb);
        void WorkbookBeforeClose(Workbook Wb, ref bool Cancel);
        void WorkbookBeforeSave(Workbook Wb, bool SaveAsUI, ref bool Cancel);
        void WorkbookBeforePrint(Workbook Wb, ref bool Cancel);
        void WorkbookNewSheet(Workbook Wb, object Sh);
        void WorkbookAddinInstall(Workbook Wb);
        void WorkbookAddinUninstall(Workbook Wb);
        void WindowResize(Workbook Wb, Window Wn);
        void WindowActivate(Workbook Wb, Window Wn);
        void WindowDeactivate(Workbook Wb, Window Wn);
        void SheetFollowHyperlink(object Sh, Hyperlink Target);
        void SheetPivotTableUpdate(object Sh, PivotTable Target);
        void WorkbookPivotTableCloseConnection(Workbook Wb, PivotTable Target);
        void WorkbookPivotTableOpenConnection(Workbook Wb, PivotTable Target);
        void WorkbookSync(Workbook Wb, DocumentSyncState SyncEventType);
        void WorkbookBeforeXmlImport(Workbook Wb, XmlMap Map, string Url, bool IsRefresh, ref bool Cancel);
        void WorkbookAfterXmlImport(Workbook Wb, XmlMap Map, bool IsRefresh, XlXmlImportResult Result);
        void WorkbookBeforeXmlExport(Workbook Wb, XmlMap Map, string Url, ref bool Cancel);
        void WorkbookAfterXmlExport(Workbook Wb, XmlMap Map, string Url, XlXmlExportResult Result);
        void WorkbookRowsetComplete(Workbook Wb, string Description, string Sheet, bool Success);
        void AfterCalculate();
    }
    public delegate void NewWorkbookHandler(Workbook Wb);
    public delegate void SheetSelectionChangeHandler(object Sh, Range Target);
    public delegate void SheetBeforeDoubleClickHandler(object Sh, Range Target, ref bool Cancel);
    public delegate void SheetBeforeRightClickHandler(object Sh, Range Target, ref bool Cancel);
    public delegate void SheetActivateHandler(object Sh);
    public delegate void SheetDeactivateHandler(object Sh);
    public delegate void SheetCalculateHandler(object Sh);
    public delegate void SheetChangeHandler(object Sh, Range Target);
    public delegate void WorkbookOpenHandler(Workbook Wb);
    public delegate void WorkbookActivateHandler(Workbook Wb);
    public delegate void WorkbookDeactivateHandler(Workbook Wb);
    public delegate void WorkbookBeforeCloseHandler(Workbook Wb, ref bool Cancel);
    public delegate void WorkbookBeforeSaveHandler(Workbook Wb, bool SaveAsUI, ref bool Cancel);
    public delegate void WorkbookBeforePrintHandler(Workbook Wb, ref bool Cancel);
    public delegate void WorkbookNewSheetHandler(Workbook Wb, object Sh);
    public delegate void WorkbookAddinInstallHandler(Workbook Wb);
    public delegate void WorkbookAddinUninstallHandler(Workbook Wb);
    public delegate void WindowResizeHandler(Workbook Wb, Window Wn);
    public delegate void WindowActivateHandler(Workbook Wb, Window Wn);
    public delegate void WindowDeactivateHandler(Workbook Wb, Window Wn);
    public delegate void SheetFollowHyperlinkHandler(object Sh, Hyperlink Target);
    public delegate void SheetPivotTableUpdateHandler(object Sh, PivotTable Target);
    public delegate void WorkbookPivotTableCloseConnectionHandler(Workbook Wb, PivotTable Target);
    public delegate void WorkbookPivotTableOpenConnectionHandler(Workbook Wb, PivotTable Target);
    public delegate void WorkbookSyncHandler(Workbook Wb, DocumentSyncState SyncEventType);
    public delegate void WorkbookBeforeXmlImportHandler(Workbook Wb, XmlMap Map, string Url, bool IsRefresh, ref bool Cancel);
    public delegate void WorkbookAfterXmlImportHandler(Workbook Wb, XmlMap Map, bool IsRefresh, XlXmlImportResult Result);
    public delegate void WorkbookBeforeXmlExportHandler(Workbook Wb, XmlMap Map, string Url, ref bool Cancel);
    public delegate void WorkbookAfterXmlExportHandler(Workbook Wb, XmlMap Map, string Url, XlXmlExportResult Result);
    public delegate void WorkbookRowsetCompleteHandler(Workbook Wb, string Description, string Sheet, bool Success);
    public delegate void AfterCalculateHandler();
}

namespace PresentationEvents
{
    using WordWindowInterop;

    public interface IPresentationEvents { }
    public interface SlideShowWindow { }
    public interface Slide { }
    public interface SlideRange { }
    public interface Effect { }

    [Guid("914934C2-5A91-11CF-8700-00AA0060263B")]
    public interface EApplication
    {
        void WindowSelectionChange(ISelection Sel);
        void WindowBeforeRightClick(ISelection Sel, ref bool Cancel);
        void WindowBeforeDoubleClick(ISelection Sel, ref bool Cancel);
        void PresentationClose(IPresentation Pres);
        void PresentationSave(IPresentation Pres);
        void PresentationOpen(IPresentation Pres);
        void NewPresentation(IPresentation Pres);
        void PresentationNewSlide(Slide Sld);
        void WindowActivate(IPresentation Pres, IDocumentWindow Wn);
        void WindowDeactivate(IPresentation Pres, IDocumentWindow Wn);
        void SlideShowBegin(SlideShowWindow Wn);
        void SlideShowNextBuild(SlideShowWindow Wn);
        void SlideShowNextSlide(SlideShowWindow Wn);
        void SlideShowEnd(IPresentation Pres);
        void PresentationPrint(IPresentation Pres);
        void SlideSelectionChanged(SlideRange SldRange);
        void ColorSchemeChanged(SlideRange SldRange);
        void PresentationBeforeSave(IPresentation Pres, ref bool Cancel);
        void SlideShowNextClick(SlideShowWindow Wn, Effect nEffect);
        void AfterNewPresentation(IPresentation Pres);
        void AfterPresentationOpen(IPresentation Pres);
        void PresentationSync(IPresentation Pres, DocumentSyncState SyncEventType);
        void SlideShowOnNext(SlideShowWindow Wn);
        void SlideShowOnPrevious(SlideShowWindow Wn);
    }
    public delegate void WindowBeforeRightClickHandler(ISelection Sel, ref bool Cancel);
    public delegate void WindowBeforeDoubleClickHandler(ISelection Sel, ref bool Cancel);
    public delegate void PresentationCloseHandler(IPresentation Pres);
    public delegate void PresentationSaveHandler(IPresentation Pres);
    public delegate void PresentationOpenHandler(IPresentation Pres);
    public delegate void NewPresentationHandler(IPresentation Pres);
    public delegate void PresentationNewSlideHandler(Slide Sld);
    public delegate void WindowActivateHandler(IPresentation Pres, IDocumentWindow Wn);
    public delegate void WindowDeactivateHandler(IPresentation Pres, IDocumentWindow Wn);
    public delegate void SlideShowBeginHandler(SlideShowWindow Wn);
    public delegate void SlideShowNextBuildHandler(SlideShowWindow Wn);
    public delegate void SlideShowNextSlideHandler(SlideShowWindow Wn);
    public delegate void SlideShowEndHandler(IPresentation Pres);
    public delegate void PresentationPrintHandler(IPresentation Pres);
    public delegate void SlideSelectionChangedHandler(SlideRange SldRange);
    public delegate void ColorSchemeChangedHandler(SlideRange SldRange);
    public delegate void PresentationBeforeSaveHandler(IPresentation Pres, ref bool Cancel);
    public delegate void SlideShowNextClickHandler(SlideShowWindow Wn, Effect nEffect);
    public delegate void AfterNewPresentationHandler(IPresentation Pres);
    public delegate void AfterPresentationOpenHandler(IPresentation Pres);
    public delegate void PresentationSyncHandler(IPresentation Pres, DocumentSyncState SyncEventType);
    public delegate void SlideShowOnNextHandler(SlideShowWindow Wn);
    public delegate void SlideShowOnPreviousHandler(SlideShowWindow Wn);
}
