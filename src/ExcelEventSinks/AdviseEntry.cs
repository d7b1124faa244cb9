namespace ExcelEventSinks
{
    /// <summary>
    /// The sink ExcelEventSink advises for each handler added: the spreadsheet application calls these
    /// methods through AppEvents, and each one calls the handler in the field of the same name, or does
    /// nothing while that field is null. No class interface is generated, so COM clients reach it only
    /// through AppEvents.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.ComVisible(true)]
    public sealed class AdviseEntry : AppEvents
    {
        /// <summary>
        /// The cookie Advise returned for this entry; Unadvise takes it back.
        /// </summary>
        public int Cookie;
        public NewWorkbookHandler NewWorkbook;
        public SheetSelectionChangeHandler SheetSelectionChange;
        public SheetBeforeDoubleClickHandler SheetBeforeDoubleClick;
        public SheetBeforeRightClickHandler SheetBeforeRightClick;
        public SheetActivateHandler SheetActivate;
        public SheetDeactivateHandler SheetDeactivate;
        public SheetCalculateHandler SheetCalculate;
        public SheetChangeHandler SheetChange;
        public WorkbookOpenHandler WorkbookOpen;
        public WorkbookActivateHandler WorkbookActivate;
        public WorkbookDeactivateHandler WorkbookDeactivate;
        public WorkbookBeforeCloseHandler WorkbookBeforeClose;
        public WorkbookBeforeSaveHandler WorkbookBeforeSave;
        public WorkbookBeforePrintHandler WorkbookBeforePrint;
        public WorkbookNewSheetHandler WorkbookNewSheet;
        public WorkbookAddinInstallHandler WorkbookAddinInstall;
        public WorkbookAddinUninstallHandler WorkbookAddinUninstall;
        public WindowResizeHandler WindowResize;
        public WindowActivateHandler WindowActivate;
        public WindowDeactivateHandler WindowDeactivate;
        public SheetFollowHyperlinkHandler SheetFollowHyperlink;
        public SheetPivotTableUpdateHandler SheetPivotTableUpdate;
        public WorkbookPivotTableCloseConnectionHandler WorkbookPivotTableCloseConnection;
        public WorkbookPivotTableOpenConnectionHandler WorkbookPivotTableOpenConnection;
        public WorkbookSyncHandler WorkbookSync;
        public WorkbookBeforeXmlImportHandler WorkbookBeforeXmlImport;
        public WorkbookAfterXmlImportHandler WorkbookAfterXmlImport;
        public WorkbookBeforeXmlExportHandler WorkbookBeforeXmlExport;
        public WorkbookAfterXmlExportHandler WorkbookAfterXmlExport;
        public WorkbookRowsetCompleteHandler WorkbookRowsetComplete;
        public AfterCalculateHandler AfterCalculate;

        void AppEvents.NewWorkbook(Workbook Wb)
        {
            if (NewWorkbook != null)
                NewWorkbook(Wb);
        }

        void AppEvents.SheetSelectionChange(object Sh, Range Target)
        {
            if (SheetSelectionChange != null)
                SheetSelectionChange(Sh, Target);
        }

        void AppEvents.SheetBeforeDoubleClick(object Sh, Range Target, ref bool Cancel)
        {
            if (SheetBeforeDoubleClick != null)
                SheetBeforeDoubleClick(Sh, Target, ref Cancel);
        }

        void AppEvents.SheetBeforeRightClick(object Sh, Range Target, ref bool Cancel)
        {
            if (SheetBeforeRightClick != null)
                SheetBeforeRightClick(Sh, Target, ref Cancel);
        }

        void AppEvents.SheetActivate(object Sh)
        {
            if (SheetActivate != null)
                SheetActivate(Sh);
        }

        void AppEvents.SheetDeactivate(object Sh)
        {
            if (SheetDeactivate != null)
                SheetDeactivate(Sh);
        }

        void AppEvents.SheetCalculate(object Sh)
        {
            if (SheetCalculate != null)
                SheetCalculate(Sh);
        }

        void AppEvents.SheetChange(object Sh, Range Target)
        {
            if (SheetChange != null)
                SheetChange(Sh, Target);
        }

        void AppEvents.WorkbookOpen(Workbook Wb)
        {
            if (WorkbookOpen != null)
                WorkbookOpen(Wb);
        }

        void AppEvents.WorkbookActivate(Workbook Wb)
        {
            if (WorkbookActivate != null)
                WorkbookActivate(Wb);
        }

        void AppEvents.WorkbookDeactivate(Workbook Wb)
        {
            if (WorkbookDeactivate != null)
                WorkbookDeactivate(Wb);
        }

        void AppEvents.WorkbookBeforeClose(Workbook Wb, ref bool Cancel)
        {
            if (WorkbookBeforeClose != null)
                WorkbookBeforeClose(Wb, ref Cancel);
        }

        void AppEvents.WorkbookBeforeSave(Workbook Wb, bool SaveAsUI, ref bool Cancel)
        {
            if (WorkbookBeforeSave != null)
                WorkbookBeforeSave(Wb, SaveAsUI, ref Cancel);
        }

        void AppEvents.WorkbookBeforePrint(Workbook Wb, ref bool Cancel)
        {
            if (WorkbookBeforePrint != null)
                WorkbookBeforePrint(Wb, ref Cancel);
        }

        void AppEvents.WorkbookNewSheet(Workbook Wb, object Sh)
        {
            if (WorkbookNewSheet != null)
                WorkbookNewSheet(Wb, Sh);
        }

        void AppEvents.WorkbookAddinInstall(Workbook Wb)
        {
            if (WorkbookAddinInstall != null)
                WorkbookAddinInstall(Wb);
        }

        void AppEvents.WorkbookAddinUninstall(Workbook Wb)
        {
            if (WorkbookAddinUninstall != null)
                WorkbookAddinUninstall(Wb);
        }

        void AppEvents.WindowResize(Workbook Wb, Window Wn)
        {
            if (WindowResize != null)
                WindowResize(Wb, Wn);
        }

        void AppEvents.WindowActivate(Workbook Wb, Window Wn)
        {
            if (WindowActivate != null)
                WindowActivate(Wb, Wn);
        }

        void AppEvents.WindowDeactivate(Workbook Wb, Window Wn)
        {
            if (WindowDeactivate != null)
                WindowDeactivate(Wb, Wn);
        }

        void AppEvents.SheetFollowHyperlink(object Sh, Hyperlink Target)
        {
            if (SheetFollowHyperlink != null)
                SheetFollowHyperlink(Sh, Target);
        }

        void AppEvents.SheetPivotTableUpdate(object Sh, PivotTable Target)
        {
            if (SheetPivotTableUpdate != null)
                SheetPivotTableUpdate(Sh, Target);
        }

        void AppEvents.WorkbookPivotTableCloseConnection(Workbook Wb, PivotTable Target)
        {
            if (WorkbookPivotTableCloseConnection != null)
                WorkbookPivotTableCloseConnection(Wb, Target);
        }

        void AppEvents.WorkbookPivotTableOpenConnection(Workbook Wb, PivotTable Target)
        {
            if (WorkbookPivotTableOpenConnection != null)
                WorkbookPivotTableOpenConnection(Wb, Target);
        }

        void AppEvents.WorkbookSync(Workbook Wb, DocumentSyncState SyncEventType)
        {
            if (WorkbookSync != null)
                WorkbookSync(Wb, SyncEventType);
        }

        void AppEvents.WorkbookBeforeXmlImport(Workbook Wb, XmlMap Map, string Url, bool IsRefresh, ref bool Cancel)
        {
            if (WorkbookBeforeXmlImport != null)
                WorkbookBeforeXmlImport(Wb, Map, Url, IsRefresh, ref Cancel);
        }

        void AppEvents.WorkbookAfterXmlImport(Workbook Wb, XmlMap Map, bool IsRefresh, XlXmlImportResult Result)
        {
            if (WorkbookAfterXmlImport != null)
                WorkbookAfterXmlImport(Wb, Map, IsRefresh, Result);
        }

        void AppEvents.WorkbookBeforeXmlExport(Workbook Wb, XmlMap Map, string Url, ref bool Cancel)
        {
            if (WorkbookBeforeXmlExport != null)
                WorkbookBeforeXmlExport(Wb, Map, Url, ref Cancel);
        }

        void AppEvents.WorkbookAfterXmlExport(Workbook Wb, XmlMap Map, string Url, XlXmlExportResult Result)
        {
            if (WorkbookAfterXmlExport != null)
                WorkbookAfterXmlExport(Wb, Map, Url, Result);
        }

        void AppEvents.WorkbookRowsetComplete(Workbook Wb, string Description, string Sheet, bool Success)
        {
            if (WorkbookRowsetComplete != null)
                WorkbookRowsetComplete(Wb, Description, Sheet, Success);
        }

        void AppEvents.AfterCalculate()
        {
            if (AfterCalculate != null)
                AfterCalculate();
        }
    }
}
