Namespace PrintSettings
Partial Public Class MainForm
    Inherits BaseForm

    Private Sub InitializeComponent3()
        Me.components = New System.ComponentModel.Container
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.FPrintMode = New System.Windows.Forms.CheckBox
        Me.sgsPlugins = New System.Windows.Forms.Panel
        Me.cbx_AllInOne = New System.Windows.Forms.CheckBox
        Me.sbMain = New System.Windows.Forms.StatusStrip
        Me.tsbServiceProgress = New System.Windows.Forms.ToolStripProgressBar
        Me.tsbCount = New System.Windows.Forms.ToolStripStatusLabel
        Me.lvAllFiles = New System.Windows.Forms.ListView
        Me.colFileName = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colFileDate = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colFileSize = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colFilePath = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colTempPages = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colDocuPages = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colFileStatus = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.sccPrintProgress = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowPrintFiles = New System.Windows.Forms.ToolStripMenuItem
        Me.StopPrintingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintMethodToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.pnlMethods = New System.Windows.Forms.Panel
        Me.cbHideMethods = New System.Windows.Forms.CheckBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.tcOptions = New System.Windows.Forms.TabControl
        Me.tpgExcel = New System.Windows.Forms.TabPage
        Me.cbExcelColor = New System.Windows.Forms.ComboBox
        Me.cbExcelZoom = New System.Windows.Forms.ComboBox
        Me.cbExcelPaperBin = New System.Windows.Forms.ComboBox
        Me.lblExcelColor = New System.Windows.Forms.Label
        Me.cmbExcelOrientation = New System.Windows.Forms.ComboBox
        Me.lblExcelZoom = New System.Windows.Forms.Label
        Me.cbExcelPaperSize = New System.Windows.Forms.ComboBox
        Me.lblExcelOrient = New System.Windows.Forms.Label
        Me.lblExcelPaper = New System.Windows.Forms.Label
        Me.lblExcelBin = New System.Windows.Forms.Label
        Me.tpgWord = New System.Windows.Forms.TabPage
        Me.cbWordUseLineNumbering = New System.Windows.Forms.CheckBox
        Me.cbWordColor = New System.Windows.Forms.ComboBox
        Me.cbWordOrientation = New System.Windows.Forms.ComboBox
        Me.cbWordPaperBin = New System.Windows.Forms.ComboBox
        Me.lblWordColor = New System.Windows.Forms.Label
        Me.cbWordPaperSize = New System.Windows.Forms.ComboBox
        Me.lblWordOrient = New System.Windows.Forms.Label
        Me.lblWordPaper = New System.Windows.Forms.Label
        Me.lblWordBin = New System.Windows.Forms.Label
        Me.tpgPDF = New System.Windows.Forms.TabPage
        Me.chkForceBitmapExport = New System.Windows.Forms.CheckBox
        Me.nudImageResolution = New System.Windows.Forms.NumericUpDown
        Me.lblResolution = New System.Windows.Forms.Label
        Me.lblImageCompression = New System.Windows.Forms.Label
        Me.cbPDFImageCompression = New System.Windows.Forms.ComboBox
        Me.cmbPrintMethod = New System.Windows.Forms.ComboBox
        Me.btnPrintAll = New System.Windows.Forms.Button
        Me.btnPrintNext = New ImageButton
        Me.btnPrintSelected = New ImageButton
        Me.btnSelectFolder = New System.Windows.Forms.Button
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.btnStopPrint = New System.Windows.Forms.Button
        Me.btnConvert = New System.Windows.Forms.Button
        Me.sccListViewContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsbRefreshList = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsListviewDoc = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenFileLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StopPrintingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OforFDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FBDirDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.sfdExportTab = New System.Windows.Forms.SaveFileDialog
        Me.DetailsPanel = New System.Windows.Forms.Panel
        Me.delimiter3 = New Divider(Me.components)
        Me.delimiter6 = New Divider(Me.components)
        Me.delimiter5 = New Divider(Me.components)
        Me.delimiter4 = New Divider(Me.components)
        Me.btOffice2007 = New ImageButton
        Me.btnDdls = New ImageButton
        Me.btExcel2003 = New ImageButton
        Me.buttonItem45 = New ImageButton
        Me.buttonItem34 = New ImageButton
        Me.buttonItem33 = New ImageButton
        Me.buttonItem44 = New ImageButton
        Me.buttonItem28 = New ImageButton
        Me.buttonItem65 = New ImageButton
        Me.ptsRemPrints = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RemovePrintingFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearEntireListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lblDropNotice = New System.Windows.Forms.Label
        Me.sgsPlugins.SuspendLayout()
        Me.sbMain.SuspendLayout()
        Me.sccPrintProgress.SuspendLayout()
        Me.pnlMethods.SuspendLayout()
        Me.tcOptions.SuspendLayout()
        Me.tpgExcel.SuspendLayout()
        Me.tpgWord.SuspendLayout()
        Me.tpgPDF.SuspendLayout()
        CType(Me.nudImageResolution, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sccListViewContext.SuspendLayout()
        Me.cmsListviewDoc.SuspendLayout()
        Me.ptsRemPrints.SuspendLayout()
        Me.SuspendLayout()
        '
        'FPrintMode
        '
        Me.FPrintMode.AutoSize = True
        Me.FPrintMode.Location = New System.Drawing.Point(6, 20)
        Me.FPrintMode.Name = "FPrintMode"
        Me.FPrintMode.Size = New System.Drawing.Size(79, 20)
        Me.FPrintMode.TabIndex = 2
        Me.FPrintMode.Text = "PrintMode"
        Me.FPrintMode.UseVisualStyleBackColor = True
        '
        'sgsPlugins
        '
        Me.sgsPlugins.Controls.Add(Me.cbx_AllInOne)
        Me.sgsPlugins.Controls.Add(Me.FPrintMode)
        Me.sgsPlugins.Location = New System.Drawing.Point(124, 34)
        Me.sgsPlugins.Name = "sgsPlugins"
        Me.sgsPlugins.Size = New System.Drawing.Size(78, 76)
        Me.sgsPlugins.TabIndex = 10
        '
        'cbx_AllInOne
        '
        Me.cbx_AllInOne.AutoSize = True
        Me.cbx_AllInOne.Location = New System.Drawing.Point(3, 43)
        Me.cbx_AllInOne.Name = "cbx_AllInOne"
        Me.cbx_AllInOne.Size = New System.Drawing.Size(81, 21)
        Me.cbx_AllInOne.TabIndex = 3
        Me.cbx_AllInOne.Text = "All In One"
        Me.cbx_AllInOne.UseVisualStyleBackColor = True
        AddHandler Me.cbx_AllInOne.CheckedChanged, AddressOf Me.cbx_AllInOne_CheckedChanged
        '
        'sbMain
        '
        Me.sbMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbServiceProgress, Me.tsbCount})
        Me.sbMain.Location = New System.Drawing.Point(4, 202)
        Me.sbMain.Name = "sbMain"
        Me.sbMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.sbMain.Size = New System.Drawing.Size(155, 26)
        Me.sbMain.SizingGrip = False
        Me.sbMain.TabIndex = 8
        Me.sbMain.Text = "EmployeeStatus"
        '
        'tsbServiceProgress
        '
        Me.tsbServiceProgress.Name = "tsbServiceProgress"
        Me.tsbServiceProgress.Size = New System.Drawing.Size(27, 20)
        '
        'tsbCount
        '
        Me.tsbCount.Name = "tsbCount"
        Me.tsbCount.Size = New System.Drawing.Size(70, 20)
        Me.tsbCount.Text = "Documents"
        '
        'lvAllFiles
        '
        Me.lvAllFiles.AllowDrop = True
        Me.lvAllFiles.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvAllFiles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvAllFiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colFileName, Me.colFileDate, Me.colFileSize, Me.colFilePath, Me.colTempPages, Me.colDocuPages, Me.colFileStatus})
        Me.lvAllFiles.ContextMenuStrip = Me.sccPrintProgress
        Me.lvAllFiles.FullRowSelect = True
        Me.lvAllFiles.Location = New System.Drawing.Point(9, 116)
        Me.lvAllFiles.Name = "lvAllFiles"
        Me.lvAllFiles.Size = New System.Drawing.Size(140, 7)
        Me.lvAllFiles.TabIndex = 20
        Me.lvAllFiles.UseCompatibleStateImageBehavior = False
        Me.lvAllFiles.View = System.Windows.Forms.View.Details
        AddHandler Me.lvAllFiles.ColumnClick, AddressOf Me.lvAllFiles_ColumnClick
        AddHandler Me.lvAllFiles.ItemDrag, AddressOf Me.lvAllFiles_ItemDrag
        AddHandler Me.lvAllFiles.SelectedIndexChanged, AddressOf Me.lvAllFiles_SelectedIndexChanged
        AddHandler Me.lvAllFiles.DragDrop, AddressOf Me.lvAllFiles_DragDrop
        AddHandler Me.lvAllFiles.DragEnter, AddressOf Me.lvAllFiles_DragEnter
        AddHandler Me.lvAllFiles.DragOver, AddressOf Me.lvAllFiles_DragOver
        AddHandler Me.lvAllFiles.DragLeave, AddressOf Me.lvAllFiles_DragLeave
        AddHandler Me.lvAllFiles.KeyDown, AddressOf Me.lvAllFiles_KeyDown
        AddHandler Me.lvAllFiles.Resize, AddressOf Me.lvAllFiles_Resize
        '
        'colFileName
        '
        Me.colFileName.Text = "File Name"
        Me.colFileName.Width = 122
        '
        'colFileDate
        '
        Me.colFileDate.Text = "File Modified Date"
        Me.colFileDate.Width = 171
        '
        'colFileSize
        '
        Me.colFileSize.Text = "Size (KB)"
        Me.colFileSize.Width = 74
        '
        'colFilePath
        '
        Me.colFilePath.Text = "File Location"
        Me.colFilePath.Width = 101
        '
        'colTempPages
        '
        Me.colTempPages.Text = "Pages"
        Me.colTempPages.Width = 74
        '
        'colDocuPages
        '
        Me.colDocuPages.Text = "Printed"
        Me.colDocuPages.Width = 72
        '
        'colFileStatus
        '
        Me.colFileStatus.Text = "Status"
        Me.colFileStatus.Width = 84
        '
        'sccPrintProgress
        '
        Me.sccPrintProgress.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowPrintFiles, Me.StopPrintingToolStripMenuItem, Me.PrintMethodToolStripMenuItem})
        Me.sccPrintProgress.Name = "PrintZreir"
        Me.sccPrintProgress.Size = New System.Drawing.Size(134, 78)
        '
        'ShowPrintFiles
        '
        Me.ShowPrintFiles.Enabled = False
        Me.ShowPrintFiles.Image = Global.OfficePrinter.Properties.Resources.PrintMenuIcon
        Me.ShowPrintFiles.Name = "ShowPrintFiles"
        Me.ShowPrintFiles.Size = New System.Drawing.Size(129, 27)
        Me.ShowPrintFiles.Text = "Print"
        AddHandler Me.ShowPrintFiles.Click, AddressOf Me.ShowPrintFiles_Click
        '
        'StopPrintingToolStripMenuItem
        '
        Me.StopPrintingToolStripMenuItem.Enabled = False
        Me.StopPrintingToolStripMenuItem.Image = Global.OfficePrinter.Properties.Resources.StopMenuIcon
        Me.StopPrintingToolStripMenuItem.Name = "StopPrintingToolStripMenuItem"
        Me.StopPrintingToolStripMenuItem.Size = New System.Drawing.Size(129, 25)
        Me.StopPrintingToolStripMenuItem.Text = "Stop Printing"
        AddHandler Me.StopPrintingToolStripMenuItem.Click, AddressOf Me.StopPrintingToolStripMenuItem_Click
        '
        'PrintMethodToolStripMenuItem
        '
        Me.PrintMethodToolStripMenuItem.Enabled = False
        Me.PrintMethodToolStripMenuItem.Image = Global.OfficePrinter.Properties.Resources.MethodMenuIcon
        Me.PrintMethodToolStripMenuItem.Name = "PrintMethodToolStripMenuItem"
        Me.PrintMethodToolStripMenuItem.Size = New System.Drawing.Size(130, 27)
        Me.PrintMethodToolStripMenuItem.Text = "Show &Method"
        AddHandler Me.PrintMethodToolStripMenuItem.Click, AddressOf Me.PrintMethodToolStripMenuItem_Click
        '
        'pnlMethods
        '
        Me.pnlMethods.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMethods.Controls.Add(Me.cbHideMethods)
        Me.pnlMethods.Controls.Add(Me.btnClose)
        Me.pnlMethods.Controls.Add(Me.tcOptions)
        Me.pnlMethods.Controls.Add(Me.nudImageResolution)
        Me.pnlMethods.Controls.Add(Me.lblResolution)
        Me.pnlMethods.Controls.Add(Me.lblImageCompression)
        Me.pnlMethods.Controls.Add(Me.cbPDFImageCompression)
        Me.pnlMethods.Controls.Add(Me.cmbPrintMethod)
        Me.pnlMethods.Controls.Add(Me.btnPrintAll)
        Me.pnlMethods.Location = New System.Drawing.Point(74, 115)
        Me.pnlMethods.Name = "pnlMethods"
        Me.pnlMethods.Size = New System.Drawing.Size(202, 148)
        Me.pnlMethods.TabIndex = 20
        '
        'cbHideMethods
        '
        Me.cbHideMethods.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbHideMethods.AutoSize = True
        Me.cbHideMethods.Location = New System.Drawing.Point(109, 75)
        Me.cbHideMethods.Name = "cbHideMethods"
        Me.cbHideMethods.Size = New System.Drawing.Size(93, 18)
        Me.cbHideMethods.TabIndex = 11
        Me.cbHideMethods.Text = "Hide Panel"
        Me.cbHideMethods.UseVisualStyleBackColor = True
        AddHandler Me.cbHideMethods.CheckedChanged, AddressOf Me.cbHideMethods_CheckedChanged
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(3, 155)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 27)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "CLOSE"
        Me.btnClose.UseVisualStyleBackColor = True
        AddHandler Me.btnClose.Click, AddressOf Me.btnClose_Click
        '
        'tcOptions
        '
        Me.tcOptions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcOptions.Controls.Add(Me.tpgExcel)
        Me.tcOptions.Controls.Add(Me.tpgWord)
        Me.tcOptions.Controls.Add(Me.tpgPDF)
        Me.tcOptions.Location = New System.Drawing.Point(4, 141)
        Me.tcOptions.Name = "tcOptions"
        Me.tcOptions.SelectedIndex = 3
        Me.tcOptions.Size = New System.Drawing.Size(195, 148)
        Me.tcOptions.TabIndex = 9
        '
        'tpgExcel
        '
        Me.tpgExcel.BackColor = System.Drawing.SystemColors.Control
        Me.tpgExcel.Controls.Add(Me.cbExcelColor)
        Me.tpgExcel.Controls.Add(Me.cbExcelZoom)
        Me.tpgExcel.Controls.Add(Me.cbExcelPaperBin)
        Me.tpgExcel.Controls.Add(Me.lblExcelColor)
        Me.tpgExcel.Controls.Add(Me.cmbExcelOrientation)
        Me.tpgExcel.Controls.Add(Me.lblExcelZoom)
        Me.tpgExcel.Controls.Add(Me.cbExcelPaperSize)
        Me.tpgExcel.Controls.Add(Me.lblExcelOrient)
        Me.tpgExcel.Controls.Add(Me.lblExcelPaper)
        Me.tpgExcel.Controls.Add(Me.lblExcelBin)
        Me.tpgExcel.Location = New System.Drawing.Point(5, 22)
        Me.tpgExcel.Name = "tpgExcel"
        Me.tpgExcel.Padding = New System.Windows.Forms.Padding(6)
        Me.tpgExcel.Size = New System.Drawing.Size(188, 168)
        Me.tpgExcel.TabIndex = 4
        Me.tpgExcel.Text = "Excel Settings"
        '
        'cbExcelColor
        '
        Me.cbExcelColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbExcelColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbExcelColor.FormattingEnabled = True
        Me.cbExcelColor.Items.AddRange(New Object() {"Default", "Color", "Monochrome", "", "", ""})
        Me.cbExcelColor.Location = New System.Drawing.Point(11, 230)
        Me.cbExcelColor.Name = "cbExcelColor"
        Me.cbExcelColor.Size = New System.Drawing.Size(157, 25)
        Me.cbExcelColor.TabIndex = 11
        '
        'cbExcelZoom
        '
        Me.cbExcelZoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbExcelZoom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbExcelZoom.FormattingEnabled = True
        Me.cbExcelZoom.Items.AddRange(New Object() {"100%"})
        Me.cbExcelZoom.Location = New System.Drawing.Point(11, 182)
        Me.cbExcelZoom.Name = "cbExcelZoom"
        Me.cbExcelZoom.Size = New System.Drawing.Size(157, 25)
        Me.cbExcelZoom.TabIndex = 11
        '
        'cbExcelPaperBin
        '
        Me.cbExcelPaperBin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbExcelPaperBin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbExcelPaperBin.FormattingEnabled = True
        Me.cbExcelPaperBin.Items.AddRange(New Object() {"Automatic", "Upper", "Manual", "Lower", "Middle", "Large Cassette"})
        Me.cbExcelPaperBin.Location = New System.Drawing.Point(10, 131)
        Me.cbExcelPaperBin.Name = "cbExcelPaperBin"
        Me.cbExcelPaperBin.Size = New System.Drawing.Size(157, 25)
        Me.cbExcelPaperBin.TabIndex = 5
        '
        'lblExcelColor
        '
        Me.lblExcelColor.AutoSize = True
        Me.lblExcelColor.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblExcelColor.Location = New System.Drawing.Point(7, 217)
        Me.lblExcelColor.Name = "lblExcelColor"
        Me.lblExcelColor.Size = New System.Drawing.Size(54, 14)
        Me.lblExcelColor.TabIndex = 11
        Me.lblExcelColor.Text = "Color Type"
        '
        'cmbExcelOrientation
        '
        Me.cmbExcelOrientation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbExcelOrientation.FormattingEnabled = True
        Me.cmbExcelOrientation.Items.AddRange(New Object() {"Portrait", "Landscape", ""})
        Me.cmbExcelOrientation.Location = New System.Drawing.Point(7, 29)
        Me.cmbExcelOrientation.Name = "cmbExcelOrientation"
        Me.cmbExcelOrientation.Size = New System.Drawing.Size(160, 23)
        Me.cmbExcelOrientation.TabIndex = 2
        Me.cmbExcelOrientation.Text = "Portrait"
        AddHandler Me.cmbExcelOrientation.TextChanged, AddressOf Me.cmbExcelOrientation_TextChanged
        AddHandler Me.cmbExcelOrientation.Validating, AddressOf Me.cmbExcelOrientation_Validating
        '
        'lblExcelZoom
        '
        Me.lblExcelZoom.AutoSize = True
        Me.lblExcelZoom.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblExcelZoom.Location = New System.Drawing.Point(7, 166)
        Me.lblExcelZoom.Name = "lblExcelZoom"
        Me.lblExcelZoom.Size = New System.Drawing.Size(66, 15)
        Me.lblExcelZoom.TabIndex = 8
        Me.lblExcelZoom.Text = "Zoom Level"
        '
        'cbExcelPaperSize
        '
        Me.cbExcelPaperSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbExcelPaperSize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbExcelPaperSize.FormattingEnabled = True
        Me.cbExcelPaperSize.Items.AddRange(New Object() {"210 x 297 mm (A4)", "148 x 210 mm (A5)", "364 x 257 mm (B4)"})
        Me.cbExcelPaperSize.Location = New System.Drawing.Point(10, 84)
        Me.cbExcelPaperSize.Name = "cbExcelPaperSize"
        Me.cbExcelPaperSize.Size = New System.Drawing.Size(160, 24)
        Me.cbExcelPaperSize.TabIndex = 7
        '
        'lblExcelOrient
        '
        Me.lblExcelOrient.AutoSize = True
        Me.lblExcelOrient.Location = New System.Drawing.Point(9, 114)
        Me.lblExcelOrient.Name = "lblExcelOrient"
        Me.lblExcelOrient.Size = New System.Drawing.Size(43, 17)
        Me.lblExcelOrient.TabIndex = 4
        Me.lblExcelOrient.Text = "Orient"
        '
        'lblExcelPaper
        '
        Me.lblExcelPaper.AutoSize = True
        Me.lblExcelPaper.Location = New System.Drawing.Point(10, 67)
        Me.lblExcelPaper.Name = "lblExcelPaper"
        Me.lblExcelPaper.Size = New System.Drawing.Size(69, 17)
        Me.lblExcelPaper.TabIndex = 3
        Me.lblExcelPaper.Text = "Paper Size"
        '
        'lblExcelBin
        '
        Me.lblExcelBin.AutoSize = True
        Me.lblExcelBin.Location = New System.Drawing.Point(10, 16)
        Me.lblExcelBin.Name = "lblExcelBin"
        Me.lblExcelBin.Size = New System.Drawing.Size(68, 13)
        Me.lblExcelBin.TabIndex = 0
        Me.lblExcelBin.Text = "Paper Source"
        '
        'tpgWord
        '
        Me.tpgWord.BackColor = System.Drawing.SystemColors.Control
        Me.tpgWord.Controls.Add(Me.cbWordUseLineNumbering)
        Me.tpgWord.Controls.Add(Me.cbWordColor)
        Me.tpgWord.Controls.Add(Me.cbWordOrientation)
        Me.tpgWord.Controls.Add(Me.cbWordPaperBin)
        Me.tpgWord.Controls.Add(Me.lblWordColor)
        Me.tpgWord.Controls.Add(Me.cbWordPaperSize)
        Me.tpgWord.Controls.Add(Me.lblWordOrient)
        Me.tpgWord.Controls.Add(Me.lblWordPaper)
        Me.tpgWord.Controls.Add(Me.lblWordBin)
        Me.tpgWord.Location = New System.Drawing.Point(6, 22)
        Me.tpgWord.Name = "tpgWord"
        Me.tpgWord.Padding = New System.Windows.Forms.Padding(5)
        Me.tpgWord.Size = New System.Drawing.Size(188, 229)
        Me.tpgWord.TabIndex = 2
        Me.tpgWord.Text = "Word Settings"
        '
        'cbWordUseLineNumbering
        '
        Me.cbWordUseLineNumbering.AutoSize = True
        Me.cbWordUseLineNumbering.Location = New System.Drawing.Point(13, 19)
        Me.cbWordUseLineNumbering.Name = "cbWordUseLineNumbering"
        Me.cbWordUseLineNumbering.Size = New System.Drawing.Size(120, 18)
        Me.cbWordUseLineNumbering.TabIndex = 4
        Me.cbWordUseLineNumbering.Text = "Use Line Numbers"
        Me.cbWordUseLineNumbering.UseVisualStyleBackColor = True
        '
        'cbWordColor
        '
        Me.cbWordColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbWordColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbWordColor.FormattingEnabled = True
        Me.cbWordColor.Items.AddRange(New Object() {"Default", "Color", "Monochrome", "PureBlackAndWhite"})
        Me.cbWordColor.Location = New System.Drawing.Point(13, 214)
        Me.cbWordColor.Name = "cbWordColor"
        Me.cbWordColor.Size = New System.Drawing.Size(156, 24)
        Me.cbWordColor.TabIndex = 11
        '
        'cbWordOrientation
        '
        Me.cbWordOrientation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbWordOrientation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbWordOrientation.FormattingEnabled = True
        Me.cbWordOrientation.Items.AddRange(New Object() {"Portrait", "PortraitIllegal", "Landscape", "LandscapeIllegal", "Automatic"})
        Me.cbWordOrientation.Location = New System.Drawing.Point(9, 164)
        Me.cbWordOrientation.Name = "cbWordOrientation"
        Me.cbWordOrientation.Size = New System.Drawing.Size(157, 22)
        Me.cbWordOrientation.TabIndex = 8
        '
        'cbWordPaperBin
        '
        Me.cbWordPaperBin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbWordPaperBin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbWordPaperBin.FormattingEnabled = True
        Me.cbWordPaperBin.Items.AddRange(New Object() {"Automatic"})
        Me.cbWordPaperBin.Location = New System.Drawing.Point(13, 63)
        Me.cbWordPaperBin.Name = "cbWordPaperBin"
        Me.cbWordPaperBin.Size = New System.Drawing.Size(158, 25)
        Me.cbWordPaperBin.TabIndex = 3
        '
        'lblWordColor
        '
        Me.lblWordColor.AutoSize = True
        Me.lblWordColor.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblWordColor.Location = New System.Drawing.Point(8, 197)
        Me.lblWordColor.Name = "lblWordColor"
        Me.lblWordColor.Size = New System.Drawing.Size(56, 17)
        Me.lblWordColor.TabIndex = 8
        Me.lblWordColor.Text = "Color type"
        '
        'cbWordPaperSize
        '
        Me.cbWordPaperSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbWordPaperSize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbWordPaperSize.FormattingEnabled = True
        Me.cbWordPaperSize.Items.AddRange(New Object() {"Custom", "Legal", "A4"})
        Me.cbWordPaperSize.Location = New System.Drawing.Point(10, 113)
        Me.cbWordPaperSize.Name = "cbWordPaperSize"
        Me.cbWordPaperSize.Size = New System.Drawing.Size(159, 24)
        Me.cbWordPaperSize.TabIndex = 4
        '
        'lblWordOrient
        '
        Me.lblWordOrient.AutoSize = True
        Me.lblWordOrient.Location = New System.Drawing.Point(6, 146)
        Me.lblWordOrient.Name = "lblWordOrient"
        Me.lblWordOrient.Size = New System.Drawing.Size(39, 13)
        Me.lblWordOrient.TabIndex = 7
        Me.lblWordOrient.Text = "Orient"
        '
        'lblWordPaper
        '
        Me.lblWordPaper.AutoSize = True
        Me.lblWordPaper.Location = New System.Drawing.Point(9, 50)
        Me.lblWordPaper.Name = "lblWordPaper"
        Me.lblWordPaper.Size = New System.Drawing.Size(66, 15)
        Me.lblWordPaper.TabIndex = 3
        Me.lblWordPaper.Text = "Paper bin"
        '
        'lblWordBin
        '
        Me.lblWordBin.AutoSize = True
        Me.lblWordBin.Location = New System.Drawing.Point(8, 97)
        Me.lblWordBin.Name = "lblWordBin"
        Me.lblWordBin.Size = New System.Drawing.Size(68, 13)
        Me.lblWordBin.TabIndex = 6
        Me.lblWordBin.Text = "Paper Source"
        '
        'tpgPDF
        '
        Me.tpgPDF.BackColor = System.Drawing.SystemColors.Control
        Me.tpgPDF.Controls.Add(Me.chkForceBitmapExport)
        Me.tpgPDF.Location = New System.Drawing.Point(8, 24)
        Me.tpgPDF.Name = "tpgPDF"
        Me.tpgPDF.Size = New System.Drawing.Size(188, 136)
        Me.tpgPDF.TabIndex = 5
        Me.tpgPDF.Text = "PDF"
        '
        'chkForceBitmapExport
        '
        Me.chkForceBitmapExport.AutoSize = True
        Me.chkForceBitmapExport.Checked = True
        Me.chkForceBitmapExport.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkForceBitmapExport.Location = New System.Drawing.Point(10, 20)
        Me.chkForceBitmapExport.Name = "chkForceBitmapExport"
        Me.chkForceBitmapExport.Size = New System.Drawing.Size(160, 19)
        Me.chkForceBitmapExport.TabIndex = 0
        Me.chkForceBitmapExport.Text = "Force Bitmap Export"
        Me.chkForceBitmapExport.UseVisualStyleBackColor = True
        '
        'nudImageResolution
        '
        Me.nudImageResolution.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudImageResolution.Location = New System.Drawing.Point(10, 98)
        Me.nudImageResolution.Maximum = New Decimal(New Integer() {110, 3, 3, 0})
        Me.nudImageResolution.Minimum = New Decimal(New Integer() {4, 2, 4, 0})
        Me.nudImageResolution.Name = "nudImageResolution"
        Me.nudImageResolution.Size = New System.Drawing.Size(70, 26)
        Me.nudImageResolution.TabIndex = 8
        Me.nudImageResolution.Value = New Decimal(New Integer() {5, 4, 4, 0})
        '
        'lblResolution
        '
        Me.lblResolution.AutoSize = True
        Me.lblResolution.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblResolution.Location = New System.Drawing.Point(10, 76)
        Me.lblResolution.Name = "lblResolution"
        Me.lblResolution.Size = New System.Drawing.Size(67, 17)
        Me.lblResolution.TabIndex = 3
        Me.lblResolution.Text = "Resolution"
        '
        'lblImageCompression
        '
        Me.lblImageCompression.AutoSize = True
        Me.lblImageCompression.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblImageCompression.Location = New System.Drawing.Point(8, 27)
        Me.lblImageCompression.Name = "lblImageCompression"
        Me.lblImageCompression.Size = New System.Drawing.Size(82, 14)
        Me.lblImageCompression.TabIndex = 1
        Me.lblImageCompression.Text = "Img. Compress"
        '
        'cbPDFImageCompression
        '
        Me.cbPDFImageCompression.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPDFImageCompression.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbPDFImageCompression.FormattingEnabled = True
        Me.cbPDFImageCompression.Items.AddRange(New Object() {"Normal", "Small", "Minimum"})
        Me.cbPDFImageCompression.Location = New System.Drawing.Point(88, 98)
        Me.cbPDFImageCompression.Name = "cbPDFImageCompression"
        Me.cbPDFImageCompression.Size = New System.Drawing.Size(100, 24)
        Me.cbPDFImageCompression.TabIndex = 7
        AddHandler Me.cbPDFImageCompression.MouseHover, AddressOf Me.cbPDFImageCompression_MouseHover
        '
        'cmbPrintMethod
        '
        Me.cmbPrintMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrintMethod.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPrintMethod.FormattingEnabled = True
        Me.cmbPrintMethod.Location = New System.Drawing.Point(12, 45)
        Me.cmbPrintMethod.Name = "cmbPrintMethod"
        Me.cmbPrintMethod.Size = New System.Drawing.Size(176, 21)
        Me.cmbPrintMethod.TabIndex = 2
        '
        'btnPrintAll
        '
        Me.btnPrintAll.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btnPrintAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintAll.Image = Global.OfficePrinter.Properties.Resources.PrintIcon
        Me.btnPrintAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrintAll.Location = New System.Drawing.Point(129, 16)
        Me.btnPrintAll.Name = "btnPrintAll"
        Me.btnPrintAll.Size = New System.Drawing.Size(64, 23)
        Me.btnPrintAll.TabIndex = 2
        Me.btnPrintAll.Text = "Print "
        Me.btnPrintAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrintAll.UseVisualStyleBackColor = True
        AddHandler Me.btnPrintAll.Click, AddressOf Me.btnPrintAll_Click
        '
        'btnPrintNext
        '
        Me.btnPrintNext.SetImage(Global.OfficePrinter.Properties.Resources.PrintNextIcon)
        Me.btnPrintNext.Location = New System.Drawing.Point(182, 35)
        Me.btnPrintNext.Name = "btnPrintNext"
        Me.btnPrintNext.Size = New System.Drawing.Size(67, 63)
        Me.btnPrintNext.TabIndex = 12
        Me.btnPrintNext.SetText(MultiLanguage.PrintNext)
        AddHandler Me.btnPrintNext.Click, AddressOf Me.btnPrintNext_Click
        '
        'btnPrintSelected
        '
        Me.btnPrintSelected.SetImage(Global.OfficePrinter.Properties.Resources.PrintSelectedIcon)
        Me.btnPrintSelected.Location = New System.Drawing.Point(63, 34)
        Me.btnPrintSelected.Name = "btnPrintSelected"
        Me.btnPrintSelected.Size = New System.Drawing.Size(68, 62)
        Me.btnPrintSelected.TabIndex = 18
        Me.btnPrintSelected.SetText(MultiLanguage.PrintSelected)
        AddHandler Me.btnPrintSelected.Click, AddressOf Me.btnPrintSelected_Click
        '
        'btnSelectFolder
        '
        Me.btnSelectFolder.FlatAppearance.BorderSize = 0
        Me.btnSelectFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectFolder.Image = Global.OfficePrinter.Properties.Resources.FolderIcon
        Me.btnSelectFolder.Location = New System.Drawing.Point(244, 95)
        Me.btnSelectFolder.Name = "btnSelectFolder"
        Me.btnSelectFolder.Size = New System.Drawing.Size(69, 18)
        Me.btnSelectFolder.TabIndex = 15
        Me.btnSelectFolder.UseVisualStyleBackColor = True
        AddHandler Me.btnSelectFolder.Click, AddressOf Me.btnSelectFolder_Click
        '
        'btnRefresh
        '
        Me.btnRefresh.FlatAppearance.BorderSize = 1
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.Image = Global.OfficePrinter.Properties.Resources.FolderIcon
        Me.btnRefresh.Location = New System.Drawing.Point(201, 95)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(67, 18)
        Me.btnRefresh.TabIndex = 9
        Me.btnRefresh.UseVisualStyleBackColor = True
        AddHandler Me.btnRefresh.Click, AddressOf Me.btnRefresh_Click
        '
        'btnStopPrint
        '
        Me.btnStopPrint.Enabled = False
        Me.btnStopPrint.FlatAppearance.BorderSize = 1
        Me.btnStopPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStopPrint.Image = Global.OfficePrinter.Properties.Resources.StopIcon
        Me.btnStopPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStopPrint.Location = New System.Drawing.Point(135, 66)
        Me.btnStopPrint.Name = "btnStopPrint"
        Me.btnStopPrint.Size = New System.Drawing.Size(69, 32)
        Me.btnStopPrint.TabIndex = 9
        Me.btnStopPrint.Text = "Stop "
        Me.btnStopPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStopPrint.UseVisualStyleBackColor = True
        AddHandler Me.btnStopPrint.Click, AddressOf Me.btnStopPrint_Click
        '
        'btnConvert
        '
        Me.btnConvert.Enabled = False
        Me.btnConvert.FlatAppearance.BorderSize = 1
        Me.btnConvert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConvert.Image = Global.OfficePrinter.Properties.Resources.ConvertIcon
        Me.btnConvert.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnConvert.Location = New System.Drawing.Point(134, 34)
        Me.btnConvert.Name = "btnConvert"
        Me.btnConvert.Size = New System.Drawing.Size(66, 33)
        Me.btnConvert.TabIndex = 5
        Me.btnConvert.Text = "Convert "
        Me.btnConvert.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConvert.UseVisualStyleBackColor = True
        AddHandler Me.btnConvert.Click, AddressOf Me.btnConvert_Click
        '
        'sccListViewContext
        '
        Me.sccListViewContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbRefreshList})
        Me.sccListViewContext.Name = "sccListViewContext"
        Me.sccListViewContext.Size = New System.Drawing.Size(200, 31)
        '
        'tsbRefreshList
        '
        Me.tsbRefreshList.Name = "tsbRefreshList"
        Me.tsbRefreshList.Size = New System.Drawing.Size(200, 27)
        Me.tsbRefreshList.Text = "Refresh Document List"
        AddHandler Me.tsbRefreshList.Click, AddressOf Me.tsbRefreshList_Click
        '
        'cmsListviewDoc
        '
        Me.cmsListviewDoc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenFileLocationToolStripMenuItem, Me.StopPrintingToolStripMenuItem1})
        Me.cmsListviewDoc.Name = "cmsListviewDoc"
        Me.cmsListviewDoc.Size = New System.Drawing.Size(201, 56)
        '
        'OpenFileLocationToolStripMenuItem
        '
        Me.OpenFileLocationToolStripMenuItem.Name = "OpenFileLocationToolStripMenuItem"
        Me.OpenFileLocationToolStripMenuItem.Size = New System.Drawing.Size(202, 24)
        Me.OpenFileLocationToolStripMenuItem.Text = "Open File Location"
        AddHandler Me.OpenFileLocationToolStripMenuItem.Click, AddressOf Me.OpenFileLocationToolStripMenuItem_Click
        '
        'StopPrintingToolStripMenuItem1
        '
        Me.StopPrintingToolStripMenuItem1.Name = "StopPrintingToolStripMenuItem1"
        Me.StopPrintingToolStripMenuItem1.Size = New System.Drawing.Size(202, 26)
        Me.StopPrintingToolStripMenuItem1.Text = "Remove From Service"
        AddHandler Me.StopPrintingToolStripMenuItem1.Click, AddressOf Me.StopPrintingToolStripMenuItem1_Click
        '
        'OforFDialog1
        '
        Me.OforFDialog1.FileName = "OpenFileDialog1"
        '
        'DetailsPanel
        '
        Me.DetailsPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetailsPanel.Location = New System.Drawing.Point(5, 32)
        Me.DetailsPanel.Name = "DetailsPanel"
        Me.DetailsPanel.Size = New System.Drawing.Size(224, 76)
        Me.DetailsPanel.TabIndex = 33
        '
        'delimiter3
        '
        Me.delimiter3.Location = New System.Drawing.Point(192, 32)
        Me.delimiter3.Name = "delimiter3"
        Me.delimiter3.Size = New System.Drawing.Size(2, 80)
        Me.delimiter3.TabIndex = 21
        '
        'delimiter6
        '
        Me.delimiter6.Location = New System.Drawing.Point(230, 35)
        Me.delimiter6.Name = "delimiter6"
        Me.delimiter6.Size = New System.Drawing.Size(2, 80)
        Me.delimiter6.TabIndex = 21
        '
        'delimiter5
        '
        Me.delimiter5.Location = New System.Drawing.Point(41, 35)
        Me.delimiter5.Name = "delimiter5"
        Me.delimiter5.Size = New System.Drawing.Size(1, 77)
        Me.delimiter5.TabIndex = 15
        '
        'delimiter4
        '
        Me.delimiter4.Location = New System.Drawing.Point(200, 36)
        Me.delimiter4.Name = "delimiter4"
        Me.delimiter4.Size = New System.Drawing.Size(4, 78)
        Me.delimiter4.TabIndex = 8
        '
        'btOffice2007
        '
        Me.btOffice2007.SetImage(Global.OfficePrinter.Properties.Resources.Office2007Icon)
        Me.btOffice2007.Location = New System.Drawing.Point(5, 35)
        Me.btOffice2007.Name = "btOffice2007"
        Me.btOffice2007.Size = New System.Drawing.Size(67, 62)
        Me.btOffice2007.TabIndex = 6
        Me.btOffice2007.SetText(MultiLanguage.Office2007)
        AddHandler Me.btOffice2007.Click, AddressOf Me.btOffice2007_Click
        '
        'btnDdls
        '
        Me.btnDdls.SetImage(Global.OfficePrinter.Properties.Resources.AllInOneIcon)
        Me.btnDdls.Location = New System.Drawing.Point(67, 37)
        Me.btnDdls.Name = "btnDdls"
        Me.btnDdls.Size = New System.Drawing.Size(68, 63)
        Me.btnDdls.TabIndex = 6
        Me.btnDdls.SetText(MultiLanguage.AllInOne)
        AddHandler Me.btnDdls.Click, AddressOf Me.btnDdls_Click
        '
        'btExcel2003
        '
        Me.btExcel2003.SetImage(Global.OfficePrinter.Properties.Resources.WordDocIcon)
        Me.btExcel2003.Location = New System.Drawing.Point(200, 35)
        Me.btExcel2003.Name = "btExcel2003"
        Me.btExcel2003.Size = New System.Drawing.Size(68, 60)
        Me.btExcel2003.TabIndex = 8
        Me.btExcel2003.SetText(MultiLanguage.WordDoc)
        AddHandler Me.btExcel2003.Click, AddressOf Me.btExcel2003_Click
        '
        'buttonItem45
        '
        Me.buttonItem45.SetImage(Global.OfficePrinter.Properties.Resources.BmpIcon)
        Me.buttonItem45.Location = New System.Drawing.Point(33, 34)
        Me.buttonItem45.Name = "buttonItem45"
        Me.buttonItem45.Size = New System.Drawing.Size(68, 64)
        Me.buttonItem45.TabIndex = 9
        Me.buttonItem45.SetText(MultiLanguage.BMPimg)
        AddHandler Me.buttonItem45.Click, AddressOf Me.buttonItem45_Click
        '
        'buttonItem34
        '
        Me.buttonItem34.SetImage(Global.OfficePrinter.Properties.Resources.ExcelDocIcon)
        Me.buttonItem34.Location = New System.Drawing.Point(30, 37)
        Me.buttonItem34.Name = "buttonItem34"
        Me.buttonItem34.Size = New System.Drawing.Size(68, 63)
        Me.buttonItem34.TabIndex = 13
        Me.buttonItem34.SetText(MultiLanguage.ExcelDoc)
        AddHandler Me.buttonItem34.Click, AddressOf Me.buttonItem34_Click
        '
        'buttonItem33
        '
        Me.buttonItem33.SetImage(Global.OfficePrinter.Properties.Resources.TiffIcon)
        Me.buttonItem33.Location = New System.Drawing.Point(190, 33)
        Me.buttonItem33.Name = "buttonItem33"
        Me.buttonItem33.Size = New System.Drawing.Size(66, 60)
        Me.buttonItem33.TabIndex = 13
        Me.buttonItem33.SetText(MultiLanguage.TiffImag)
        AddHandler Me.buttonItem33.Click, AddressOf Me.buttonItem33_Click
        '
        'buttonItem44
        '
        Me.buttonItem44.SetImage(Global.OfficePrinter.Properties.Resources.GifIcon)
        Me.buttonItem44.Location = New System.Drawing.Point(110, 36)
        Me.buttonItem44.Name = "buttonItem44"
        Me.buttonItem44.Size = New System.Drawing.Size(67, 62)
        Me.buttonItem44.TabIndex = 17
        Me.buttonItem44.SetText(MultiLanguage.GifImage)
        AddHandler Me.buttonItem44.Click, AddressOf Me.buttonItem44_Click
        '
        'buttonItem28
        '
        Me.buttonItem28.SetImage(Global.OfficePrinter.Properties.Resources.PngIcon)
        Me.buttonItem28.Location = New System.Drawing.Point(246, 36)
        Me.buttonItem28.Name = "buttonItem28"
        Me.buttonItem28.Size = New System.Drawing.Size(66, 60)
        Me.buttonItem28.TabIndex = 16
        Me.buttonItem28.SetText(MultiLanguage.PngImage)
        AddHandler Me.buttonItem28.Click, AddressOf Me.buttonItem28_Click
        '
        'buttonItem65
        '
        Me.buttonItem65.SetImage(Global.OfficePrinter.Properties.Resources.JpgIcon)
        Me.buttonItem65.Location = New System.Drawing.Point(16, 36)
        Me.buttonItem65.Name = "buttonItem65"
        Me.buttonItem65.Size = New System.Drawing.Size(69, 60)
        Me.buttonItem65.TabIndex = 19
        Me.buttonItem65.SetText(MultiLanguage.JpgImage)
        AddHandler Me.buttonItem65.Click, AddressOf Me.buttonItem65_Click
        '
        'ptsRemPrints
        '
        Me.ptsRemPrints.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemovePrintingFileToolStripMenuItem, Me.ClearEntireListToolStripMenuItem})
        Me.ptsRemPrints.Name = "ptsRemPrints"
        Me.ptsRemPrints.Size = New System.Drawing.Size(141, 52)
        '
        'RemovePrintingFileToolStripMenuItem
        '
        Me.RemovePrintingFileToolStripMenuItem.Name = "RemovePrintingFileToolStripMenuItem"
        Me.RemovePrintingFileToolStripMenuItem.Size = New System.Drawing.Size(140, 28)
        Me.RemovePrintingFileToolStripMenuItem.Text = "Remove File"
        AddHandler Me.RemovePrintingFileToolStripMenuItem.Click, AddressOf Me.RemovePrintingFileToolStripMenuItem_Click
        '
        'ClearEntireListToolStripMenuItem
        '
        Me.ClearEntireListToolStripMenuItem.Name = "ClearEntireListToolStripMenuItem"
        Me.ClearEntireListToolStripMenuItem.Size = New System.Drawing.Size(142, 26)
        Me.ClearEntireListToolStripMenuItem.Text = "Clear Entire List"
        AddHandler Me.ClearEntireListToolStripMenuItem.Click, AddressOf Me.ClearEntireListToolStripMenuItem_Click
        '
        'lblDropNotice
        '
        Me.lblDropNotice.AutoSize = True
        Me.lblDropNotice.BackColor = System.Drawing.Color.White
        Me.lblDropNotice.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lblDropNotice.ForeColor = System.Drawing.Color.DarkGray
        Me.lblDropNotice.Location = New System.Drawing.Point(37, 10)
        Me.lblDropNotice.Name = "lblDropNotice"
        Me.lblDropNotice.Size = New System.Drawing.Size(150, 44)
        Me.lblDropNotice.TabIndex = 33
        Me.lblDropNotice.Text = "Drag in a file to print"
        Me.lblDropNotice.AllowDrop = True
        AddHandler Me.lblDropNotice.DragDrop, AddressOf Me.lblDropNotice_DragDrop
        AddHandler Me.lblDropNotice.DragEnter, AddressOf Me.lblDropNotice_DragEnter
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(54, 195)
        Me.Controls.Add(Me.lblDropNotice)
        Me.Controls.Add(Me.btnPrintNext)
        Me.Controls.Add(Me.btnPrintSelected)
        Me.Controls.Add(Me.buttonItem65)
        Me.Controls.Add(Me.buttonItem28)
        Me.Controls.Add(Me.buttonItem44)
        Me.Controls.Add(Me.buttonItem33)
        Me.Controls.Add(Me.buttonItem34)
        Me.Controls.Add(Me.buttonItem45)
        Me.Controls.Add(Me.btExcel2003)
        Me.Controls.Add(Me.btnDdls)
        Me.Controls.Add(Me.btOffice2007)
        Me.Controls.Add(Me.delimiter3)
        Me.Controls.Add(Me.delimiter6)
        Me.Controls.Add(Me.delimiter5)
        Me.Controls.Add(Me.delimiter4)
        Me.Controls.Add(Me.pnlMethods)
        Me.Controls.Add(Me.lvAllFiles)
        Me.Controls.Add(Me.sbMain)
        Me.Controls.Add(Me.sgsPlugins)
        Me.Controls.Add(Me.btnSelectFolder)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.btnStopPrint)
        Me.Controls.Add(Me.btnConvert)
        Me.Controls.Add(Me.DetailsPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 4)
        Me.MinimumSize = New System.Drawing.Size(218, 255)
        Me.Name = "MainForm"
        Me.Text = "OFFICE PRINTER"
        AddHandler Me.FormClosing, AddressOf Me.MainForm_FormClosing
        AddHandler Me.FormClosed, AddressOf Me.MainForm_FormClosed
        AddHandler Me.Load, AddressOf Me.MainForm_Load
        Me.Controls.SetChildIndex(Me.DetailsPanel, 3)
        Me.Controls.SetChildIndex(Me.btnConvert, 0)
        Me.Controls.SetChildIndex(Me.btnStopPrint, 1)
        Me.Controls.SetChildIndex(Me.btnRefresh, 0)
        Me.Controls.SetChildIndex(Me.btnSelectFolder, 3)
        Me.Controls.SetChildIndex(Me.sgsPlugins, 2)
        Me.Controls.SetChildIndex(Me.sbMain, 4)
        Me.Controls.SetChildIndex(Me.lvAllFiles, 3)
        Me.Controls.SetChildIndex(Me.pnlMethods, 3)
        Me.Controls.SetChildIndex(Me.delimiter4, 3)
        Me.Controls.SetChildIndex(Me.delimiter5, 4)
        Me.Controls.SetChildIndex(Me.delimiter6, 4)
        Me.Controls.SetChildIndex(Me.delimiter3, 3)
        Me.Controls.SetChildIndex(Me.btOffice2007, 2)
        Me.Controls.SetChildIndex(Me.btnDdls, 0)
        Me.Controls.SetChildIndex(Me.btExcel2003, 4)
        Me.Controls.SetChildIndex(Me.buttonItem45, 3)
        Me.Controls.SetChildIndex(Me.buttonItem34, 1)
        Me.Controls.SetChildIndex(Me.buttonItem33, 1)
        Me.Controls.SetChildIndex(Me.buttonItem44, 4)
        Me.Controls.SetChildIndex(Me.buttonItem28, 3)
        Me.Controls.SetChildIndex(Me.buttonItem65, 4)
        Me.Controls.SetChildIndex(Me.btnPrintSelected, 2)
        Me.Controls.SetChildIndex(Me.btnPrintNext, 1)
        Me.Controls.SetChildIndex(Me.lblDropNotice, 1)
        Me.sgsPlugins.ResumeLayout(False)
        Me.sgsPlugins.PerformLayout()
        Me.sbMain.ResumeLayout(False)
        Me.sbMain.PerformLayout()
        Me.sccPrintProgress.ResumeLayout(False)
        Me.pnlMethods.ResumeLayout(False)
        Me.pnlMethods.PerformLayout()
        Me.tcOptions.ResumeLayout(False)
        Me.tpgExcel.ResumeLayout(False)
        Me.tpgExcel.PerformLayout()
        Me.tpgWord.ResumeLayout(False)
        Me.tpgWord.PerformLayout()
        Me.tpgPDF.ResumeLayout(False)
        Me.tpgPDF.PerformLayout()
        CType(Me.nudImageResolution, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sccListViewContext.ResumeLayout(False)
        Me.cmsListviewDoc.ResumeLayout(False)
        Me.ptsRemPrints.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
End Namespace
