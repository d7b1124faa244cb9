Imports System.IO
Imports System.Management
Imports System.ComponentModel

Namespace PrintSettings
Partial Public Class MainForm
    Inherits BaseForm

    Private Sub InitializeComponent11()
      Me.components = New System.ComponentModel.Container()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
      Me.toolScanSource = New System.Windows.Forms.CheckBox()
      Me.panButtons = New System.Windows.Forms.Panel()
      Me.chkDuplex = New System.Windows.Forms.CheckBox()
      Me.StatusStrip = New System.Windows.Forms.StatusStrip()
      Me.toolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar()
      Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
      Me.imagelist = New System.Windows.Forms.ListView()
      Me.columnHeader1 = New System.Windows.Forms.ColumnHeader()
      Me.columnHeader2 = New System.Windows.Forms.ColumnHeader()
      Me.columnHeader3 = New System.Windows.Forms.ColumnHeader()
      Me.columnHeader4 = New System.Windows.Forms.ColumnHeader()
      Me.columnHeader5 = New System.Windows.Forms.ColumnHeader()
      Me.columnHeader6 = New System.Windows.Forms.ColumnHeader()
      Me.columnHeader7 = New System.Windows.Forms.ColumnHeader()
      Me.cntxDoc = New System.Windows.Forms.ContextMenuStrip(Me.components)
      Me.mnuScan = New System.Windows.Forms.ToolStripMenuItem()
      Me.mnuPreview = New System.Windows.Forms.ToolStripMenuItem()
      Me.mnuDelete = New System.Windows.Forms.ToolStripMenuItem()
      Me.panTab = New System.Windows.Forms.Panel()
      Me.rdScanToFolder = New System.Windows.Forms.CheckBox()
      Me.btnScan = New System.Windows.Forms.Button()
      Me.tabScan = New System.Windows.Forms.TabControl()
      Me.tabSource = New System.Windows.Forms.TabPage()
      Me.cbVR = New System.Windows.Forms.ComboBox()
      Me.cbPR = New System.Windows.Forms.ComboBox()
      Me.cbOri = New System.Windows.Forms.ComboBox()
      Me.lblPaperSize = New System.Windows.Forms.Label()
      Me.cbPaperSize = New System.Windows.Forms.ComboBox()
      Me.labelDPI = New System.Windows.Forms.Label()
      Me.cbDPI = New System.Windows.Forms.ComboBox()
      Me.labelScannerModel = New System.Windows.Forms.Label()
      Me.labelSource = New System.Windows.Forms.Label()
      Me.labelTitle = New System.Windows.Forms.Label()
      Me.tabColor = New System.Windows.Forms.TabPage()
      Me.chkBatchJob = New System.Windows.Forms.CheckBox()
      Me.cbBrightness = New System.Windows.Forms.ComboBox()
      Me.cbContrast = New System.Windows.Forms.ComboBox()
      Me.cbColorDepth = New System.Windows.Forms.ComboBox()
      Me.labelBrightness = New System.Windows.Forms.Label()
      Me.cbColorMode = New System.Windows.Forms.ComboBox()
      Me.labelColorDepth = New System.Windows.Forms.Label()
      Me.labelContrast = New System.Windows.Forms.Label()
      Me.labelColorMode = New System.Windows.Forms.Label()
      Me.tabOthers = New System.Windows.Forms.TabPage()
      Me.chkAutoCrop = New System.Windows.Forms.CheckBox()
      Me.numRetries = New System.Windows.Forms.NumericUpDown()
      Me.labelRetries = New System.Windows.Forms.Label()
      Me.labelTimeout = New System.Windows.Forms.Label()
      Me.cmbTimeout = New System.Windows.Forms.ComboBox()
      Me.cbMultipage = New System.Windows.Forms.ComboBox()
      Me.btnSetting = New System.Windows.Forms.Button()
      Me.btnOpen = New ImageButton()
      Me.btButtonSave = New ImageButton()
      Me.btnScanSource = New System.Windows.Forms.Button()
      Me.lblInch = New System.Windows.Forms.Button()
      Me.btnCm = New System.Windows.Forms.Button()
      Me.btnMm = New System.Windows.Forms.Button()
      Me.ctxImages = New System.Windows.Forms.ContextMenuStrip(Me.components)
      Me.mnuLarge = New System.Windows.Forms.ToolStripMenuItem()
      Me.cntxRecent = New System.Windows.Forms.ContextMenuStrip(Me.components)
      Me.mnuFavorite = New System.Windows.Forms.ToolStripMenuItem()
      Me.mnuClear = New System.Windows.Forms.ToolStripMenuItem()
      Me.saveDocDialog = New System.Windows.Forms.OpenFileDialog()
      Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
      Me.saveFileDialog = New System.Windows.Forms.SaveFileDialog()
      Me.panPageNo = New System.Windows.Forms.Panel()
      Me.btnLast = New Divider(Me.components)
      Me.btnFirst = New Divider(Me.components)
      Me.btnNext = New Divider(Me.components)
      Me.btnPrevious = New Divider(Me.components)
      Me.btnDocOpen = New ImageButton()
      Me.btnDocNew = New ImageButton()
      Me.btZoomOut = New ImageButton()
      Me.btnDocSaveAs = New ImageButton()
      Me.btnDocDelete = New ImageButton()
      Me.btnCopy = New ImageButton()
      Me.btnZoomIn = New ImageButton()
      Me.btnPaste = New ImageButton()
      Me.btnInsert = New ImageButton()
      Me.cntxCustomZoom = New System.Windows.Forms.ContextMenuStrip(Me.components)
      Me.BusyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
      Me.IdleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
      Me.panImage = New System.Windows.Forms.Label()
      Me.panButtons.SuspendLayout()
      Me.StatusStrip.SuspendLayout()
      Me.cntxDoc.SuspendLayout()
      Me.panTab.SuspendLayout()
      Me.tabScan.SuspendLayout()
      Me.tabSource.SuspendLayout()
      Me.tabColor.SuspendLayout()
      Me.tabOthers.SuspendLayout()
      CType(Me.numRetries, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.ctxImages.SuspendLayout()
      Me.cntxRecent.SuspendLayout()
      Me.cntxCustomZoom.SuspendLayout()
      Me.SuspendLayout()
      '
      'toolScanSource
      '
      Me.toolScanSource.AutoSize = True
      Me.toolScanSource.Location = New System.Drawing.Point(2, 18)
      Me.toolScanSource.Name = "toolScanSource"
      Me.toolScanSource.Size = New System.Drawing.Size(81, 19)
      Me.toolScanSource.TabIndex = 5
      Me.toolScanSource.Text = "Scan Next"
      Me.toolScanSource.UseVisualStyleBackColor = True
      '
      'panButtons
      '
      Me.panButtons.Controls.Add(Me.chkDuplex)
      Me.panButtons.Controls.Add(Me.toolScanSource)
      Me.panButtons.Location = New System.Drawing.Point(10, 38)
      Me.panButtons.Name = "panButtons"
      Me.panButtons.Size = New System.Drawing.Size(84, 77)
      Me.panButtons.TabIndex = 14
      '
      'chkDuplex
      '
      Me.chkDuplex.AutoSize = True
      Me.chkDuplex.Location = New System.Drawing.Point(7, 39)
      Me.chkDuplex.Name = "chkDuplex"
      Me.chkDuplex.Size = New System.Drawing.Size(84, 21)
      Me.chkDuplex.TabIndex = 8
      Me.chkDuplex.Text = "2-sides scan"
      Me.chkDuplex.UseVisualStyleBackColor = True
      AddHandler Me.chkDuplex.CheckedChanged, AddressOf Me.chkDuplex_CheckedChanged
      '
      'StatusStrip
      '
      Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripProgressBar, Me.lblStatus})
      Me.StatusStrip.Location = New System.Drawing.Point(6, 192)
      Me.StatusStrip.Name = "StatusStrip"
      Me.StatusStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
      Me.StatusStrip.Size = New System.Drawing.Size(152, 29)
      Me.StatusStrip.SizingGrip = False
      Me.StatusStrip.TabIndex = 10
      Me.StatusStrip.Text = "statusStrip1"
      '
      'toolStripProgressBar
      '
      Me.toolStripProgressBar.Name = "toolStripProgressBar"
      Me.toolStripProgressBar.Size = New System.Drawing.Size(95, 26)
      '
      'lblStatus
      '
      Me.lblStatus.Name = "lblStatus"
      Me.lblStatus.Size = New System.Drawing.Size(73, 22)
      Me.lblStatus.Text = "toolStripLabel1"
      '
      'imagelist
      '
      Me.imagelist.AllowDrop = True
      Me.imagelist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.imagelist.BorderStyle = System.Windows.Forms.BorderStyle.None
      Me.imagelist.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.columnHeader1, Me.columnHeader2, Me.columnHeader3, Me.columnHeader4, Me.columnHeader5, Me.columnHeader6, Me.columnHeader7})
      Me.imagelist.ContextMenuStrip = Me.cntxDoc
      Me.imagelist.FullRowSelect = True
      Me.imagelist.Location = New System.Drawing.Point(9, 119)
      Me.imagelist.Name = "imagelist"
      Me.imagelist.Size = New System.Drawing.Size(230, 33)
      Me.imagelist.TabIndex = 19
      Me.imagelist.UseCompatibleStateImageBehavior = False
      Me.imagelist.View = System.Windows.Forms.View.Details
      AddHandler Me.imagelist.ColumnClick, AddressOf Me.imagelist_ColumnClick
      AddHandler Me.imagelist.ItemDrag, AddressOf Me.imagelist_ItemDrag
      AddHandler Me.imagelist.SelectedIndexChanged, AddressOf Me.imagelist_SelectedIndexChanged
      AddHandler Me.imagelist.DragDrop, AddressOf Me.imagelist_DragDrop
      AddHandler Me.imagelist.DragEnter, AddressOf Me.imagelist_DragEnter
      AddHandler Me.imagelist.DragOver, AddressOf Me.imagelist_DragOver
      AddHandler Me.imagelist.DragLeave, AddressOf Me.imagelist_DragLeave
      AddHandler Me.imagelist.KeyDown, AddressOf Me.imagelist_KeyDown
      AddHandler Me.imagelist.Resize, AddressOf Me.imagelist_Resize
      '
      'columnHeader1
      '
      Me.columnHeader1.Text = "Scanned Images"
      Me.columnHeader1.Width = 127
      '
      'columnHeader2
      '
      Me.columnHeader2.Text = "Path"
      Me.columnHeader2.Width = 173
      '
      'columnHeader3
      '
      Me.columnHeader3.Text = "Page No"
      Me.columnHeader3.Width = 74
      '
      'columnHeader4
      '
      Me.columnHeader4.Text = "Dimension"
      Me.columnHeader4.Width = 104
      '
      'columnHeader5
      '
      Me.columnHeader5.Text = "DPI"
      Me.columnHeader5.Width = 72
      '
      'columnHeader6
      '
      Me.columnHeader6.Text = "Color depth"
      Me.columnHeader6.Width = 72
      '
      'columnHeader7
      '
      Me.columnHeader7.Text = "Size"
      Me.columnHeader7.Width = 83
      '
      'cntxDoc
      '
      Me.cntxDoc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuScan, Me.mnuPreview, Me.mnuDelete})
      Me.cntxDoc.Name = "cntxDoc"
      Me.cntxDoc.Size = New System.Drawing.Size(131, 77)
      '
      'mnuScan
      '
      Me.mnuScan.Enabled = False
      Me.mnuScan.Image = Global.OfficePrinter.Properties.Resources.monitor_import
      Me.mnuScan.Name = "mnuScan"
      Me.mnuScan.Size = New System.Drawing.Size(135, 29)
      Me.mnuScan.Text = "Add to Anywhere"
      AddHandler Me.mnuScan.Click, AddressOf Me.mnuScan_Click
      '
      'mnuPreview
      '
      Me.mnuPreview.Enabled = False
      Me.mnuPreview.Image = Global.OfficePrinter.Properties.Resources.imageEdit
      Me.mnuPreview.Name = "mnuPreview"
      Me.mnuPreview.Size = New System.Drawing.Size(134, 26)
      Me.mnuPreview.Text = "Preview"
      AddHandler Me.mnuPreview.Click, AddressOf Me.mnuPreview_Click
      '
      'mnuDelete
      '
      Me.mnuDelete.Enabled = False
      Me.mnuDelete.Image = Global.OfficePrinter.Properties.Resources.imageDelete
      Me.mnuDelete.Name = "mnuDelete"
      Me.mnuDelete.Size = New System.Drawing.Size(133, 26)
      Me.mnuDelete.Text = "Delete"
      AddHandler Me.mnuDelete.Click, AddressOf Me.mnuDelete_Click
      '
      'panTab
      '
      Me.panTab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.panTab.Controls.Add(Me.rdScanToFolder)
      Me.panTab.Controls.Add(Me.btnScan)
      Me.panTab.Controls.Add(Me.tabScan)
      Me.panTab.Controls.Add(Me.numRetries)
      Me.panTab.Controls.Add(Me.labelRetries)
      Me.panTab.Controls.Add(Me.labelTimeout)
      Me.panTab.Controls.Add(Me.cmbTimeout)
      Me.panTab.Controls.Add(Me.cbMultipage)
      Me.panTab.Controls.Add(Me.btnSetting)
      Me.panTab.Location = New System.Drawing.Point(240, 116)
      Me.panTab.Name = "panTab"
      Me.panTab.Size = New System.Drawing.Size(202, 111)
      Me.panTab.TabIndex = 25
      '
      'rdScanToFolder
      '
      Me.rdScanToFolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.rdScanToFolder.AutoSize = True
      Me.rdScanToFolder.Location = New System.Drawing.Point(114, 208)
      Me.rdScanToFolder.Name = "rdScanToFolder"
      Me.rdScanToFolder.Size = New System.Drawing.Size(92, 20)
      Me.rdScanToFolder.TabIndex = 12
      Me.rdScanToFolder.Text = "Scan to folder"
      Me.rdScanToFolder.UseVisualStyleBackColor = True
      AddHandler Me.rdScanToFolder.CheckedChanged, AddressOf Me.rdScanToFolder_CheckedChanged
      '
      'btnScan
      '
      Me.btnScan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
      Me.btnScan.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
      Me.btnScan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btnScan.Location = New System.Drawing.Point(5, 236)
      Me.btnScan.Name = "btnScan"
      Me.btnScan.Size = New System.Drawing.Size(91, 27)
      Me.btnScan.TabIndex = 10
      Me.btnScan.Text = "Scan"
      Me.btnScan.UseVisualStyleBackColor = True
      AddHandler Me.btnScan.Click, AddressOf Me.btnScan_Click
      '
      'tabScan
      '
      Me.tabScan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.tabScan.Controls.Add(Me.tabSource)
      Me.tabScan.Controls.Add(Me.tabColor)
      Me.tabScan.Controls.Add(Me.tabOthers)
      Me.tabScan.Location = New System.Drawing.Point(8, 147)
      Me.tabScan.Name = "tabScan"
      Me.tabScan.SelectedIndex = 3
      Me.tabScan.Size = New System.Drawing.Size(201, 37)
      Me.tabScan.TabIndex = 12
      '
      'tabSource
      '
      Me.tabSource.BackColor = System.Drawing.SystemColors.Control
      Me.tabSource.Controls.Add(Me.cbVR)
      Me.tabSource.Controls.Add(Me.cbPR)
      Me.tabSource.Controls.Add(Me.cbOri)
      Me.tabSource.Controls.Add(Me.lblPaperSize)
      Me.tabSource.Controls.Add(Me.cbPaperSize)
      Me.tabSource.Controls.Add(Me.labelDPI)
      Me.tabSource.Controls.Add(Me.cbDPI)
      Me.tabSource.Controls.Add(Me.labelScannerModel)
      Me.tabSource.Controls.Add(Me.labelSource)
      Me.tabSource.Controls.Add(Me.labelTitle)
      Me.tabSource.Location = New System.Drawing.Point(10, 26)
      Me.tabSource.Name = "tabSource"
      Me.tabSource.Padding = New System.Windows.Forms.Padding(3)
      Me.tabSource.Size = New System.Drawing.Size(189, 78)
      Me.tabSource.TabIndex = 3
      Me.tabSource.Text = "Source"
      '
      'cbVR
      '
      Me.cbVR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cbVR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.cbVR.FormattingEnabled = True
      Me.cbVR.Items.AddRange(New Object() {"All", "A3L", "A4", "A5", "A6", "LT"})
      Me.cbVR.Location = New System.Drawing.Point(9, 234)
      Me.cbVR.Name = "cbVR"
      Me.cbVR.Size = New System.Drawing.Size(163, 25)
      Me.cbVR.TabIndex = 13
      '
      'cbPR
      '
      Me.cbPR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cbPR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.cbPR.FormattingEnabled = True
      Me.cbPR.Items.AddRange(New Object() {"Letter (8.5""x11"")"})
      Me.cbPR.Location = New System.Drawing.Point(14, 185)
      Me.cbPR.Name = "cbPR"
      Me.cbPR.Size = New System.Drawing.Size(164, 28)
      Me.cbPR.TabIndex = 8
      '
      'cbOri
      '
      Me.cbOri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cbOri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.cbOri.FormattingEnabled = True
      Me.cbOri.Items.AddRange(New Object() {"All", "Portrait", "Portrait in flip", "Landscape", "landscape in flip", "top to bottom flip"})
      Me.cbOri.Location = New System.Drawing.Point(11, 134)
      Me.cbOri.Name = "cbOri"
      Me.cbOri.Size = New System.Drawing.Size(160, 28)
      Me.cbOri.TabIndex = 7
      '
      'lblPaperSize
      '
      Me.lblPaperSize.AutoSize = True
      Me.lblPaperSize.ForeColor = System.Drawing.SystemColors.GrayText
      Me.lblPaperSize.Location = New System.Drawing.Point(11, 218)
      Me.lblPaperSize.Name = "lblPaperSize"
      Me.lblPaperSize.Size = New System.Drawing.Size(60, 18)
      Me.lblPaperSize.TabIndex = 14
      Me.lblPaperSize.Text = "Vertical"
      '
      'cbPaperSize
      '
      Me.cbPaperSize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.cbPaperSize.FormattingEnabled = True
      Me.cbPaperSize.Items.AddRange(New Object() {"A4 (210.0mm X 296.9mm)", "Letter(8.5""x11"")", "Legal(8.5""x14"")"})
      Me.cbPaperSize.Location = New System.Drawing.Point(9, 34)
      Me.cbPaperSize.Name = "cbPaperSize"
      Me.cbPaperSize.Size = New System.Drawing.Size(160, 25)
      Me.cbPaperSize.TabIndex = 5
      Me.cbPaperSize.Text = "A4 (210.0mm X 296.9mm)"
      AddHandler Me.cbPaperSize.TextChanged, AddressOf Me.cbPaperSize_TextChanged
      AddHandler Me.cbPaperSize.Validating, AddressOf Me.cbPaperSize_Validating
      '
      'labelDPI
      '
      Me.labelDPI.AutoSize = True
      Me.labelDPI.ForeColor = System.Drawing.SystemColors.GrayText
      Me.labelDPI.Location = New System.Drawing.Point(9, 168)
      Me.labelDPI.Name = "labelDPI"
      Me.labelDPI.Size = New System.Drawing.Size(69, 17)
      Me.labelDPI.TabIndex = 8
      Me.labelDPI.Text = "Horizontal"
      '
      'cbDPI
      '
      Me.cbDPI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cbDPI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.cbDPI.FormattingEnabled = True
      Me.cbDPI.Items.AddRange(New Object() {"Default", "Automatic", "A3"})
      Me.cbDPI.Location = New System.Drawing.Point(13, 84)
      Me.cbDPI.Name = "cbDPI"
      Me.cbDPI.Size = New System.Drawing.Size(160, 26)
      Me.cbDPI.TabIndex = 9
      '
      'labelScannerModel
      '
      Me.labelScannerModel.AutoSize = True
      Me.labelScannerModel.Location = New System.Drawing.Point(10, 116)
      Me.labelScannerModel.Name = "labelScannerModel"
      Me.labelScannerModel.Size = New System.Drawing.Size(46, 17)
      Me.labelScannerModel.TabIndex = 8
      Me.labelScannerModel.Text = "Others"
      '
      'labelSource
      '
      Me.labelSource.AutoSize = True
      Me.labelSource.Location = New System.Drawing.Point(10, 69)
      Me.labelSource.Name = "labelSource"
      Me.labelSource.Size = New System.Drawing.Size(69, 18)
      Me.labelSource.TabIndex = 5
      Me.labelSource.Text = "Paper size"
      '
      'labelTitle
      '
      Me.labelTitle.AutoSize = True
      Me.labelTitle.Location = New System.Drawing.Point(7, 14)
      Me.labelTitle.Name = "labelTitle"
      Me.labelTitle.Size = New System.Drawing.Size(72, 15)
      Me.labelTitle.TabIndex = 1
      Me.labelTitle.Text = ""
      '
      'tabColor
      '
      Me.tabColor.BackColor = System.Drawing.SystemColors.Control
      Me.tabColor.Controls.Add(Me.chkBatchJob)
      Me.tabColor.Controls.Add(Me.cbBrightness)
      Me.tabColor.Controls.Add(Me.cbContrast)
      Me.tabColor.Controls.Add(Me.cbColorDepth)
      Me.tabColor.Controls.Add(Me.labelBrightness)
      Me.tabColor.Controls.Add(Me.cbColorMode)
      Me.tabColor.Controls.Add(Me.labelColorDepth)
      Me.tabColor.Controls.Add(Me.labelContrast)
      Me.tabColor.Controls.Add(Me.labelColorMode)
      Me.tabColor.Location = New System.Drawing.Point(10, 22)
      Me.tabColor.Name = "tabColor"
      Me.tabColor.Padding = New System.Windows.Forms.Padding(7)
      Me.tabColor.Size = New System.Drawing.Size(192, 178)
      Me.tabColor.TabIndex = 5
      Me.tabColor.Text = "Color"
      '
      'chkBatchJob
      '
      Me.chkBatchJob.AutoSize = True
      Me.chkBatchJob.Location = New System.Drawing.Point(17, 19)
      Me.chkBatchJob.Name = "chkBatchJob"
      Me.chkBatchJob.Size = New System.Drawing.Size(126, 23)
      Me.chkBatchJob.TabIndex = 4
      Me.chkBatchJob.Text = "All Color as  B&W"
      Me.chkBatchJob.UseVisualStyleBackColor = True
      '
      'cbBrightness
      '
      Me.cbBrightness.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cbBrightness.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.cbBrightness.FormattingEnabled = True
      Me.cbBrightness.Items.AddRange(New Object() {"Terrible", "Bad", "Good", "Excellent"})
      Me.cbBrightness.Location = New System.Drawing.Point(16, 218)
      Me.cbBrightness.Name = "cbBrightness"
      Me.cbBrightness.Size = New System.Drawing.Size(162, 23)
      Me.cbBrightness.TabIndex = 11
      '
      'cbContrast
      '
      Me.cbContrast.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cbContrast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.cbContrast.FormattingEnabled = True
      Me.cbContrast.Items.AddRange(New Object() {"A4 (43 ppm)", "Letter (45 ppm)", "Legal (40 ppm)", "Exec (40 ppm)", "Statement (40 ppm)"})
      Me.cbContrast.Location = New System.Drawing.Point(9, 167)
      Me.cbContrast.Name = "cbContrast"
      Me.cbContrast.Size = New System.Drawing.Size(160, 23)
      Me.cbContrast.TabIndex = 7
      '
      'cbColorDepth
      '
      Me.cbColorDepth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cbColorDepth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.cbColorDepth.FormattingEnabled = True
      Me.cbColorDepth.Items.AddRange(New Object() {"8"})
      Me.cbColorDepth.Location = New System.Drawing.Point(11, 65)
      Me.cbColorDepth.Name = "cbColorDepth"
      Me.cbColorDepth.Size = New System.Drawing.Size(160, 29)
      Me.cbColorDepth.TabIndex = 7
      '
      'labelBrightness
      '
      Me.labelBrightness.AutoSize = True
      Me.labelBrightness.ForeColor = System.Drawing.SystemColors.GrayText
      Me.labelBrightness.Location = New System.Drawing.Point(7, 201)
      Me.labelBrightness.Name = "labelBrightness"
      Me.labelBrightness.Size = New System.Drawing.Size(60, 17)
      Me.labelBrightness.TabIndex = 13
      Me.labelBrightness.Text = "Quality"
      '
      'cbColorMode
      '
      Me.cbColorMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cbColorMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.cbColorMode.FormattingEnabled = True
      Me.cbColorMode.Items.AddRange(New Object() {"All", "Grayscale", "Color"})
      Me.cbColorMode.Location = New System.Drawing.Point(14, 114)
      Me.cbColorMode.Name = "cbColorMode"
      Me.cbColorMode.Size = New System.Drawing.Size(160, 25)
      Me.cbColorMode.TabIndex = 6
      '
      'labelColorDepth
      '
      Me.labelColorDepth.AutoSize = True
      Me.labelColorDepth.Location = New System.Drawing.Point(12, 146)
      Me.labelColorDepth.Name = "labelColorDepth"
      Me.labelColorDepth.Size = New System.Drawing.Size(43, 17)
      Me.labelColorDepth.TabIndex = 8
      Me.labelColorDepth.Text = "Speed"
      '
      'labelContrast
      '
      Me.labelContrast.AutoSize = True
      Me.labelContrast.Location = New System.Drawing.Point(8, 49)
      Me.labelContrast.Name = "labelContrast"
      Me.labelContrast.Size = New System.Drawing.Size(71, 18)
      Me.labelContrast.TabIndex = 8
      Me.labelContrast.Text = "Color depth"
      '
      'labelColorMode
      '
      Me.labelColorMode.AutoSize = True
      Me.labelColorMode.Location = New System.Drawing.Point(9, 100)
      Me.labelColorMode.Name = "labelColorMode"
      Me.labelColorMode.Size = New System.Drawing.Size(67, 19)
      Me.labelColorMode.TabIndex = 9
      Me.labelColorMode.Text = "Color mode"
      '
      'tabOthers
      '
      Me.tabOthers.BackColor = System.Drawing.SystemColors.Control
      Me.tabOthers.Controls.Add(Me.chkAutoCrop)
      Me.tabOthers.Location = New System.Drawing.Point(12, 24)
      Me.tabOthers.Name = "tabOthers"
      Me.tabOthers.Size = New System.Drawing.Size(186, 78)
      Me.tabOthers.TabIndex = 5
      Me.tabOthers.Text = "Others"
      '
      'chkAutoCrop
      '
      Me.chkAutoCrop.AutoSize = True
      Me.chkAutoCrop.Checked = True
      Me.chkAutoCrop.CheckState = System.Windows.Forms.CheckState.Checked
      Me.chkAutoCrop.Location = New System.Drawing.Point(13, 17)
      Me.chkAutoCrop.Name = "chkAutoCrop"
      Me.chkAutoCrop.Size = New System.Drawing.Size(162, 17)
      Me.chkAutoCrop.TabIndex = 1
      Me.chkAutoCrop.Text = "Auto-cropping scanned image"
      Me.chkAutoCrop.UseVisualStyleBackColor = True
      '
      'numRetries
      '
      Me.numRetries.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.numRetries.Location = New System.Drawing.Point(14, 100)
      Me.numRetries.Maximum = New Decimal(New Integer() {98, 5, 2, 0})
      Me.numRetries.Minimum = New Decimal(New Integer() {9, 4, 4, 0})
      Me.numRetries.Name = "numRetries"
      Me.numRetries.Size = New System.Drawing.Size(73, 27)
      Me.numRetries.TabIndex = 9
      Me.numRetries.Value = New Decimal(New Integer() {4, 5, 0, 0})
      '
      'labelRetries
      '
      Me.labelRetries.AutoSize = True
      Me.labelRetries.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.labelRetries.Location = New System.Drawing.Point(9, 78)
      Me.labelRetries.Name = "labelRetries"
      Me.labelRetries.Size = New System.Drawing.Size(66, 18)
      Me.labelRetries.TabIndex = 6
      Me.labelRetries.Text = "Scan type"
      '
      'labelTimeout
      '
      Me.labelTimeout.AutoSize = True
      Me.labelTimeout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.labelTimeout.Location = New System.Drawing.Point(10, 29)
      Me.labelTimeout.Name = "labelTimeout"
      Me.labelTimeout.Size = New System.Drawing.Size(79, 17)
      Me.labelTimeout.TabIndex = 3
      Me.labelTimeout.Text = "Select Scan"
      '
      'cmbTimeout
      '
      Me.cmbTimeout.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cmbTimeout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.cmbTimeout.FormattingEnabled = True
      Me.cmbTimeout.Items.AddRange(New Object() {"V755 ProFAX (HP)", "Auto", "Printer (display)"})
      Me.cmbTimeout.Location = New System.Drawing.Point(88, 97)
      Me.cmbTimeout.Name = "cmbTimeout"
      Me.cmbTimeout.Size = New System.Drawing.Size(103, 27)
      Me.cmbTimeout.TabIndex = 8
      AddHandler Me.cmbTimeout.MouseHover, AddressOf Me.cmbTimeout_MouseHover
      '
      'cbMultipage
      '
      Me.cbMultipage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cbMultipage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.cbMultipage.FormattingEnabled = True
      Me.cbMultipage.Location = New System.Drawing.Point(16, 50)
      Me.cbMultipage.Name = "cbMultipage"
      Me.cbMultipage.Size = New System.Drawing.Size(182, 28)
      Me.cbMultipage.TabIndex = 4
      '
      'btnSetting
      '
      Me.btnSetting.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
      Me.btnSetting.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btnSetting.Image = Global.OfficePrinter.Properties.Resources.Scan
      Me.btnSetting.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.btnSetting.Location = New System.Drawing.Point(130, 19)
      Me.btnSetting.Name = "btnSetting"
      Me.btnSetting.Size = New System.Drawing.Size(63, 28)
      Me.btnSetting.TabIndex = 4
      Me.btnSetting.Text = "Source"
      Me.btnSetting.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.btnSetting.UseVisualStyleBackColor = True
      AddHandler Me.btnSetting.Click, AddressOf Me.btnSetting_Click
      '
      'btnOpen
      '
      Me.btnOpen.Image = Global.OfficePrinter.Properties.Resources.showFolder
      Me.btnOpen.Location = New System.Drawing.Point(64, 38)
      Me.btnOpen.Name = "btnOpen"
      Me.btnOpen.Size = New System.Drawing.Size(71, 62)
      Me.btnOpen.TabIndex = 14
      Me.btnOpen.Tooltip = "Multiple Opens"
      AddHandler Me.btnOpen.Click, AddressOf Me.btnOpen_Click
      '
      'btButtonSave
      '
      Me.btButtonSave.Image = Global.OfficePrinter.Properties.Resources.PrintAll
      Me.btButtonSave.Location = New System.Drawing.Point(120, 34)
      Me.btButtonSave.Name = "btButtonSave"
      Me.btButtonSave.Size = New System.Drawing.Size(67, 66)
      Me.btButtonSave.TabIndex = 23
      Me.btButtonSave.Tooltip = "Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "file types"
      AddHandler Me.btButtonSave.Click, AddressOf Me.SaveButton_Click
      '
      'btnScanSource
      '
      Me.btnScanSource.FlatAppearance.BorderSize = 6
      Me.btnScanSource.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btnScanSource.Image = Global.OfficePrinter.Properties.Resources.Play16
      Me.btnScanSource.Location = New System.Drawing.Point(116, 97)
      Me.btnScanSource.Name = "btnScanSource"
      Me.btnScanSource.Size = New System.Drawing.Size(68, 18)
      Me.btnScanSource.TabIndex = 18
      Me.btnScanSource.UseVisualStyleBackColor = True
      AddHandler Me.btnScanSource.Click, AddressOf Me.btnScanSource_Click
      '
      'lblInch
      '
      Me.lblInch.FlatAppearance.BorderSize = 7
      Me.lblInch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.lblInch.Image = Global.OfficePrinter.Properties.Resources.Play16
      Me.lblInch.Location = New System.Drawing.Point(202, 94)
      Me.lblInch.Name = "lblInch"
      Me.lblInch.Size = New System.Drawing.Size(69, 21)
      Me.lblInch.TabIndex = 14
      Me.lblInch.UseVisualStyleBackColor = True
      AddHandler Me.lblInch.Click, AddressOf Me.lblInch_Click
      '
      'btnCm
      '
      Me.btnCm.Enabled = False
      Me.btnCm.FlatAppearance.BorderSize = 7
      Me.btnCm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btnCm.Image = Global.OfficePrinter.Properties.Resources.displayerror
      Me.btnCm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.btnCm.Location = New System.Drawing.Point(139, 67)
      Me.btnCm.Name = "btnCm"
      Me.btnCm.Size = New System.Drawing.Size(67, 34)
      Me.btnCm.TabIndex = 7
      Me.btnCm.Text = "Flash"
      Me.btnCm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.btnCm.UseVisualStyleBackColor = True
      AddHandler Me.btnCm.Click, AddressOf Me.btnCm_Click
      '
      'btnMm
      '
      Me.btnMm.Enabled = False
      Me.btnMm.FlatAppearance.BorderSize = 7
      Me.btnMm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.btnMm.Image = Global.OfficePrinter.Properties.Resources.displayok
      Me.btnMm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.btnMm.Location = New System.Drawing.Point(137, 36)
      Me.btnMm.Name = "btnMm"
      Me.btnMm.Size = New System.Drawing.Size(71, 34)
      Me.btnMm.TabIndex = 11
      Me.btnMm.Text = ""
      Me.btnMm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      Me.btnMm.UseVisualStyleBackColor = True
      AddHandler Me.btnMm.Click, AddressOf Me.btnMm_Click
      '
      'ctxImages
      '
      Me.ctxImages.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLarge})
      Me.ctxImages.Name = "mnuImages"
      Me.ctxImages.Size = New System.Drawing.Size(205, 36)
      '
      'mnuLarge
      '
      Me.mnuLarge.Name = "mnuLarge"
      Me.mnuLarge.Size = New System.Drawing.Size(203, 27)
      Me.mnuLarge.Text = "Preview"
      AddHandler Me.mnuLarge.Click, AddressOf Me.mnuLarge_Click
      '
      'cntxRecent
      '
      Me.cntxRecent.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFavorite, Me.mnuClear})
      Me.cntxRecent.Name = "mnuRecent"
      Me.cntxRecent.Size = New System.Drawing.Size(203, 55)
      '
      'mnuFavorite
      '
      Me.mnuFavorite.Name = "mnuFavorite"
      Me.mnuFavorite.Size = New System.Drawing.Size(203, 25)
      Me.mnuFavorite.Text = "Add to Favorite"
      AddHandler Me.mnuFavorite.Click, AddressOf Me.mnuFavorite_Click
      '
      'mnuClear
      '
      Me.mnuClear.Name = "mnuClear"
      Me.mnuClear.Size = New System.Drawing.Size(202, 30)
      Me.mnuClear.Text = "Clear"
      AddHandler Me.mnuClear.Click, AddressOf Me.mnuClear_Click
      '
      'saveDocDialog
      '
      Me.saveDocDialog.FileName = "OpenFileDialog1"
      '
      'panPageNo
      '
      Me.panPageNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.panPageNo.Location = New System.Drawing.Point(5, 33)
      Me.panPageNo.Name = "panPageNo"
      Me.panPageNo.Size = New System.Drawing.Size(100, 81)
      Me.panPageNo.TabIndex = 35
      '
      'btnLast
      '
      Me.btnLast.Location = New System.Drawing.Point(16, 36)
      Me.btnLast.Name = "btnLast"
      Me.btnLast.Size = New System.Drawing.Size(6, 76)
      Me.btnLast.TabIndex = 25
      '
      'btnFirst
      '
      Me.btnFirst.Location = New System.Drawing.Point(217, 35)
      Me.btnFirst.Name = "btnFirst"
      Me.btnFirst.Size = New System.Drawing.Size(4, 82)
      Me.btnFirst.TabIndex = 23
      '
      'btnNext
      '
      Me.btnNext.Location = New System.Drawing.Point(89, 35)
      Me.btnNext.Name = "btnNext"
      Me.btnNext.Size = New System.Drawing.Size(3, 80)
      Me.btnNext.TabIndex = 14
      '
      'btnPrevious
      '
      Me.btnPrevious.Location = New System.Drawing.Point(202, 35)
      Me.btnPrevious.Name = "btnPrevious"
      Me.btnPrevious.Size = New System.Drawing.Size(2, 81)
      Me.btnPrevious.TabIndex = 9
      '
      'btnDocOpen
      '
      Me.btnDocOpen.Image = Global.OfficePrinter.Properties.Resources.Open
      Me.btnDocOpen.Location = New System.Drawing.Point(6, 38)
      Me.btnDocOpen.Name = "btnDocOpen"
      Me.btnDocOpen.Size = New System.Drawing.Size(68, 65)
      Me.btnDocOpen.TabIndex = 8
      Me.btnDocOpen.Tooltip = "Start new anywhere"
      AddHandler Me.btnDocOpen.Click, AddressOf Me.btnDocOpen_Click
      '
      'btnDocNew
      '
      Me.btnDocNew.Image = Global.OfficePrinter.Properties.Resources.Add
      Me.btnDocNew.Location = New System.Drawing.Point(67, 33)
      Me.btnDocNew.Name = "btnDocNew"
      Me.btnDocNew.Size = New System.Drawing.Size(69, 65)
      Me.btnDocNew.TabIndex = 6
      Me.btnDocNew.Tooltip = "Open anywhere"
      AddHandler Me.btnDocNew.Click, AddressOf Me.btnDocNew_Click
      '
      'btZoomOut
      '
      Me.btZoomOut.Image = Global.OfficePrinter.Properties.Resources.FontFeature
      Me.btZoomOut.Location = New System.Drawing.Point(202, 41)
      Me.btZoomOut.Name = "btZoomOut"
      Me.btZoomOut.Size = New System.Drawing.Size(67, 66)
      Me.btZoomOut.TabIndex = 10
      Me.btZoomOut.Tooltip = "ZoomOut 25% each time"
      AddHandler Me.btZoomOut.Click, AddressOf Me.btZoomOut_Click
      '
      'btnDocSaveAs
      '
      Me.btnDocSaveAs.Image = Global.OfficePrinter.Properties.Resources.SaveAs
      Me.btnDocSaveAs.Location = New System.Drawing.Point(87, 37)
      Me.btnDocSaveAs.Name = "btnDocSaveAs"
      Me.btnDocSaveAs.Size = New System.Drawing.Size(72, 63)
      Me.btnDocSaveAs.TabIndex = 9
      Me.btnDocSaveAs.Tooltip = "Save As"
      AddHandler Me.btnDocSaveAs.Click, AddressOf Me.btnDocSaveAs_Click
      '
      'btnDocDelete
      '
      Me.btnDocDelete.Image = Global.OfficePrinter.Properties.Resources.Delete
      Me.btnDocDelete.Location = New System.Drawing.Point(16, 36)
      Me.btnDocDelete.Name = "btnDocDelete"
      Me.btnDocDelete.Size = New System.Drawing.Size(69, 63)
      Me.btnDocDelete.TabIndex = 11
      Me.btnDocDelete.Tooltip = "Delete directory"
      AddHandler Me.btnDocDelete.Click, AddressOf Me.btnDocDelete_Click
      '
      'btnCopy
      '
      Me.btnCopy.Image = Global.OfficePrinter.Properties.Resources.CopyTo
      Me.btnCopy.Location = New System.Drawing.Point(57, 33)
      Me.btnCopy.Name = "btnCopy"
      Me.btnCopy.Size = New System.Drawing.Size(69, 61)
      Me.btnCopy.TabIndex = 20
      Me.btnCopy.Tooltip = "Insert Image"
      AddHandler Me.btnCopy.Click, AddressOf Me.btnCopy_Click
      '
      'btnZoomIn
      '
      Me.btnZoomIn.Image = Global.OfficePrinter.Properties.Resources.MySpace
      Me.btnZoomIn.Location = New System.Drawing.Point(107, 41)
      Me.btnZoomIn.Name = "btnZoomIn"
      Me.btnZoomIn.Size = New System.Drawing.Size(66, 64)
      Me.btnZoomIn.TabIndex = 19
      Me.btnZoomIn.Tooltip = "ZoomIn 25% each time"
      AddHandler Me.btnZoomIn.Click, AddressOf Me.btnZoomIn_Click
      '
      'btnPaste
      '
      Me.btnPaste.Image = Global.OfficePrinter.Properties.Resources.Paste
      Me.btnPaste.Location = New System.Drawing.Point(114, 39)
      Me.btnPaste.Name = "btnPaste"
      Me.btnPaste.Size = New System.Drawing.Size(67, 63)
      Me.btnPaste.TabIndex = 17
      Me.btnPaste.Tooltip = "Paste Image"
      AddHandler Me.btnPaste.Click, AddressOf Me.btnPaste_Click
      '
      'btnInsert
      '
      Me.btnInsert.Image = Global.OfficePrinter.Properties.Resources.InsertImage
      Me.btnInsert.Location = New System.Drawing.Point(190, 36)
      Me.btnInsert.Name = "btnInsert"
      Me.btnInsert.Size = New System.Drawing.Size(70, 62)
      Me.btnInsert.TabIndex = 24
      Me.btnInsert.Tooltip = "Insert Image"
      AddHandler Me.btnInsert.Click, AddressOf Me.btnInsert_Click
      '
      'cntxCustomZoom
      '
      Me.cntxCustomZoom.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BusyToolStripMenuItem, Me.IdleToolStripMenuItem})
      Me.cntxCustomZoom.Name = "cntxZoomRatio"
      Me.cntxCustomZoom.Size = New System.Drawing.Size(140, 55)
      '
      'BusyToolStripMenuItem
      '
      Me.BusyToolStripMenuItem.Name = "BusyToolStripMenuItem"
      Me.BusyToolStripMenuItem.Size = New System.Drawing.Size(140, 30)
      Me.BusyToolStripMenuItem.Text = "Busy Ratio"
      AddHandler Me.BusyToolStripMenuItem.Click, AddressOf Me.BusyToolStripMenuItem_Click
      '
      'IdleToolStripMenuItem
      '
      Me.IdleToolStripMenuItem.Name = "IdleToolStripMenuItem"
      Me.IdleToolStripMenuItem.Size = New System.Drawing.Size(143, 30)
      Me.IdleToolStripMenuItem.Text = "Idle Ratio"
      AddHandler Me.IdleToolStripMenuItem.Click, AddressOf Me.IdleToolStripMenuItem_Click
      '
      'panImage
      '
      Me.panImage.AutoSize = True
      Me.panImage.BackColor = System.Drawing.Color.White
      Me.panImage.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
      Me.panImage.ForeColor = System.Drawing.Color.DarkGray
      Me.panImage.Location = New System.Drawing.Point(31, 203)
      Me.panImage.Name = "panImage"
      Me.panImage.Size = New System.Drawing.Size(148, 42)
      Me.panImage.TabIndex = 37
      Me.panImage.Text = "Drag and drop form here to import"
      Me.panImage.AllowDrop = True
      AddHandler Me.panImage.DragDrop, AddressOf Me.panImage_DragDrop
      AddHandler Me.panImage.DragEnter, AddressOf Me.panImage_DragEnter
      '
      'frmMain
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(42, 54)
      Me.Controls.Add(Me.panImage)
      Me.Controls.Add(Me.btnOpen)
      Me.Controls.Add(Me.btButtonSave)
      Me.Controls.Add(Me.btnInsert)
      Me.Controls.Add(Me.btnPaste)
      Me.Controls.Add(Me.btnZoomIn)
      Me.Controls.Add(Me.btnCopy)
      Me.Controls.Add(Me.btnDocDelete)
      Me.Controls.Add(Me.btnDocSaveAs)
      Me.Controls.Add(Me.btZoomOut)
      Me.Controls.Add(Me.btnDocNew)
      Me.Controls.Add(Me.btnDocOpen)
      Me.Controls.Add(Me.btnLast)
      Me.Controls.Add(Me.btnFirst)
      Me.Controls.Add(Me.btnNext)
      Me.Controls.Add(Me.btnPrevious)
      Me.Controls.Add(Me.panTab)
      Me.Controls.Add(Me.imagelist)
      Me.Controls.Add(Me.StatusStrip)
      Me.Controls.Add(Me.panButtons)
      Me.Controls.Add(Me.btnScanSource)
      Me.Controls.Add(Me.lblInch)
      Me.Controls.Add(Me.btnCm)
      Me.Controls.Add(Me.btnMm)
      Me.Controls.Add(Me.panPageNo)
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.Location = New System.Drawing.Point(5, 5)
      Me.MinimumSize = New System.Drawing.Size(223, 62)
      Me.Name = "frmMain"
      Me.Text = "DraleDex Post v3"
      AddHandler Me.FormClosing, AddressOf Me.frmMain_FormClosing
      AddHandler Me.FormClosed, AddressOf Me.frmMain_FormClosed
      AddHandler Me.Load, AddressOf Me.Form_Load
      Me.Controls.SetChildIndex(Me.panPageNo, 8)
      Me.Controls.SetChildIndex(Me.btnMm, 4)
      Me.Controls.SetChildIndex(Me.btnCm, 7)
      Me.Controls.SetChildIndex(Me.lblInch, 3)
      Me.Controls.SetChildIndex(Me.btnScanSource, 6)
      Me.Controls.SetChildIndex(Me.panButtons, 2)
      Me.Controls.SetChildIndex(Me.StatusStrip, 6)
      Me.Controls.SetChildIndex(Me.imagelist, 7)
      Me.Controls.SetChildIndex(Me.panTab, 4)
      Me.Controls.SetChildIndex(Me.btnPrevious, 5)
      Me.Controls.SetChildIndex(Me.btnNext, 7)
      Me.Controls.SetChildIndex(Me.btnFirst, 6)
      Me.Controls.SetChildIndex(Me.btnLast, 0)
      Me.Controls.SetChildIndex(Me.btnDocOpen, 5)
      Me.Controls.SetChildIndex(Me.btnDocNew, 2)
      Me.Controls.SetChildIndex(Me.btZoomOut, 2)
      Me.Controls.SetChildIndex(Me.btnDocSaveAs, 5)
      Me.Controls.SetChildIndex(Me.btnDocDelete, 5)
      Me.Controls.SetChildIndex(Me.btnCopy, 6)
      Me.Controls.SetChildIndex(Me.btnZoomIn, 7)
      Me.Controls.SetChildIndex(Me.btnPaste, 3)
      Me.Controls.SetChildIndex(Me.btnInsert, 5)
      Me.Controls.SetChildIndex(Me.btButtonSave, 4)
      Me.Controls.SetChildIndex(Me.btnOpen, 2)
      Me.Controls.SetChildIndex(Me.panImage, 4)
      Me.panButtons.ResumeLayout(False)
      Me.panButtons.PerformLayout()
      Me.StatusStrip.ResumeLayout(False)
      Me.StatusStrip.PerformLayout()
      Me.cntxDoc.ResumeLayout(False)
      Me.panTab.ResumeLayout(False)
      Me.panTab.PerformLayout()
      Me.tabScan.ResumeLayout(False)
      Me.tabSource.ResumeLayout(False)
      Me.tabSource.PerformLayout()
      Me.tabColor.ResumeLayout(False)
      Me.tabColor.PerformLayout()
      Me.tabOthers.ResumeLayout(False)
      Me.tabOthers.PerformLayout()
      CType(Me.numRetries, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ctxImages.ResumeLayout(False)
      Me.cntxRecent.ResumeLayout(False)
      Me.cntxCustomZoom.ResumeLayout(False)
      Me.ResumeLayout(False)
      Me.PerformLayout()

    End Sub
  End Class


End Namespace
