Namespace PrintSettings
Partial Public Class MainForm
    Inherits BaseForm

    Private Sub InitializeComponent7()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.chkAlwaysOnTop = New System.Windows.Forms.CheckBox
        Me.pnlWindowOptions = New System.Windows.Forms.Panel
        Me.chkAlwaysShow = New System.Windows.Forms.CheckBox
        Me.statusStrip = New System.Windows.Forms.StatusStrip
        Me.progressBar = New System.Windows.Forms.ToolStripProgressBar
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.lvFiles = New System.Windows.Forms.ListView
        Me.colName = New System.Windows.Forms.ColumnHeader
        Me.colLastChange = New System.Windows.Forms.ColumnHeader
        Me.colMode = New System.Windows.Forms.ColumnHeader
        Me.colPages = New System.Windows.Forms.ColumnHeader
        Me.colEncoding = New System.Windows.Forms.ColumnHeader
        Me.colType = New System.Windows.Forms.ColumnHeader
        Me.colSize = New System.Windows.Forms.ColumnHeader
        Me.cmsFiles = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.pnlSettings = New System.Windows.Forms.Panel
        Me.chkUsePrinter = New System.Windows.Forms.CheckBox
        Me.btnApply = New System.Windows.Forms.Button
        Me.tabOptions = New System.Windows.Forms.TabControl
        Me.tabDocument = New System.Windows.Forms.TabPage
        Me.cboEncoder = New System.Windows.Forms.ComboBox
        Me.cboConversion = New System.Windows.Forms.ComboBox
        Me.cboMode = New System.Windows.Forms.ComboBox
        Me.lblEncoder = New System.Windows.Forms.Label
        Me.cboEnlargement = New System.Windows.Forms.ComboBox
        Me.lblConversion = New System.Windows.Forms.Label
        Me.cboQualityLimit = New System.Windows.Forms.ComboBox
        Me.lblMode = New System.Windows.Forms.Label
        Me.lblQualityLimit = New System.Windows.Forms.Label
        Me.lblEnlargement = New System.Windows.Forms.Label
        Me.tabPrintOptions = New System.Windows.Forms.TabPage
        Me.chkShowPrintDialog = New System.Windows.Forms.CheckBox
        Me.cboPageSort = New System.Windows.Forms.ComboBox
        Me.cboImages = New System.Windows.Forms.ComboBox
        Me.cboPalette = New System.Windows.Forms.ComboBox
        Me.lblPageSort = New System.Windows.Forms.Label
        Me.cboPrintOrder = New System.Windows.Forms.ComboBox
        Me.lblImages = New System.Windows.Forms.Label
        Me.lblPalette = New System.Windows.Forms.Label
        Me.lblPrintOrder = New System.Windows.Forms.Label
        Me.tabOther = New System.Windows.Forms.TabPage
        Me.chkAlwaysAskFileOptions = New System.Windows.Forms.CheckBox
        Me.nudRotateEvery = New System.Windows.Forms.NumericUpDown
        Me.lblRotateEvery = New System.Windows.Forms.Label
        Me.lblSecurePrinting = New System.Windows.Forms.Label
        Me.cboRotateUnit = New System.Windows.Forms.ComboBox
        Me.cboPrinter = New System.Windows.Forms.ComboBox
        Me.btnStop = New System.Windows.Forms.Button
        Me.btnInfo = New ImageButton
        Me.btnInformation = New ImageButton
        Me.btnToggle1 = New System.Windows.Forms.Button
        Me.btnToggle2 = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.cmsImage = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuSendImageToTypes = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsExport = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuExportImage = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExportText = New System.Windows.Forms.ToolStripMenuItem
        Me.dlgOpenFile = New System.Windows.Forms.OpenFileDialog
        Me.dlgFolderBrowser = New System.Windows.Forms.FolderBrowserDialog
        Me.dlgSaveFile = New System.Windows.Forms.SaveFileDialog
        Me.pnlToolbar = New System.Windows.Forms.Panel
        Me.divider1 = New Divider(Me.components)
        Me.divider2 = New Divider(Me.components)
        Me.divider3 = New Divider(Me.components)
        Me.divider4 = New Divider(Me.components)
        Me.btnAddFiles = New ImageButton
        Me.btnAddFolders = New ImageButton
        Me.btnTiffTool = New ImageButton
        Me.btnConnectivity = New ImageButton
        Me.btnFileOptions = New ImageButton
        Me.btnCreatePostScript = New ImageButton
        Me.btnAsciiTools = New ImageButton
        Me.btnH2N = New ImageButton
        Me.btnRemovePhotos = New ImageButton
        Me.cmsProps = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuTypesProps = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAllProps = New System.Windows.Forms.ToolStripMenuItem
        Me.lblDropHint = New System.Windows.Forms.Label
        Me.pnlWindowOptions.SuspendLayout()
        Me.statusStrip.SuspendLayout()
        Me.cmsFiles.SuspendLayout()
        Me.pnlSettings.SuspendLayout()
        Me.tabOptions.SuspendLayout()
        Me.tabDocument.SuspendLayout()
        Me.tabPrintOptions.SuspendLayout()
        Me.tabOther.SuspendLayout()
        CType(Me.nudRotateEvery, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsImage.SuspendLayout()
        Me.cmsExport.SuspendLayout()
        Me.cmsProps.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkAlwaysOnTop
        '
        Me.chkAlwaysOnTop.AutoSize = True
        Me.chkAlwaysOnTop.Location = New System.Drawing.Point(3, 20)
        Me.chkAlwaysOnTop.Name = "chkAlwaysOnTop"
        Me.chkAlwaysOnTop.Size = New System.Drawing.Size(82, 19)
        Me.chkAlwaysOnTop.TabIndex = 3
        Me.chkAlwaysOnTop.Text = "Always Top"
        Me.chkAlwaysOnTop.UseVisualStyleBackColor = True
        '
        'pnlWindowOptions
        '
        Me.pnlWindowOptions.Controls.Add(Me.chkAlwaysShow)
        Me.pnlWindowOptions.Controls.Add(Me.chkAlwaysOnTop)
        Me.pnlWindowOptions.Location = New System.Drawing.Point(33, 32)
        Me.pnlWindowOptions.Name = "pnlWindowOptions"
        Me.pnlWindowOptions.Size = New System.Drawing.Size(76, 78)
        Me.pnlWindowOptions.TabIndex = 13
        '
        'chkAlwaysShow
        '
        Me.chkAlwaysShow.AutoSize = True
        Me.chkAlwaysShow.Location = New System.Drawing.Point(2, 41)
        Me.chkAlwaysShow.Name = "chkAlwaysShow"
        Me.chkAlwaysShow.Size = New System.Drawing.Size(82, 19)
        Me.chkAlwaysShow.TabIndex = 4
        Me.chkAlwaysShow.Text = "Always Show"
        Me.chkAlwaysShow.UseVisualStyleBackColor = True
        AddHandler Me.chkAlwaysShow.CheckedChanged, AddressOf Me.chkAlwaysShow_CheckedChanged
        '
        'statusStrip
        '
        Me.statusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.progressBar, Me.lblStatus})
        Me.statusStrip.Location = New System.Drawing.Point(3, 15)
        Me.statusStrip.Name = "statusStrip"
        Me.statusStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.statusStrip.Size = New System.Drawing.Size(22, 27)
        Me.statusStrip.SizingGrip = False
        Me.statusStrip.TabIndex = 10
        Me.statusStrip.Text = "StatusStrip1"
        '
        'progressBar
        '
        Me.progressBar.Name = "progressBar"
        Me.progressBar.Size = New System.Drawing.Size(55, 20)
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(66, 23)
        Me.lblStatus.Text = "New Item"
        '
        'lvFiles
        '
        Me.lvFiles.AllowDrop = True
        Me.lvFiles.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvFiles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvFiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colName, Me.colLastChange, Me.colMode, Me.colPages, Me.colEncoding, Me.colType, Me.colSize})
        Me.lvFiles.ContextMenuStrip = Me.cmsFiles
        Me.lvFiles.FullRowSelect = True
        Me.lvFiles.Location = New System.Drawing.Point(7, 117)
        Me.lvFiles.Name = "lvFiles"
        Me.lvFiles.Size = New System.Drawing.Size(253, 222)
        Me.lvFiles.TabIndex = 21
        Me.lvFiles.UseCompatibleStateImageBehavior = False
        Me.lvFiles.View = System.Windows.Forms.View.Details
        AddHandler Me.lvFiles.ColumnClick, AddressOf Me.lvFiles_ColumnClick
        AddHandler Me.lvFiles.ItemDrag, AddressOf Me.lvFiles_ItemDrag
        AddHandler Me.lvFiles.SelectedIndexChanged, AddressOf Me.lvFiles_SelectedIndexChanged
        AddHandler Me.lvFiles.DragDrop, AddressOf Me.lvFiles_DragDrop
        AddHandler Me.lvFiles.DragEnter, AddressOf Me.lvFiles_DragEnter
        AddHandler Me.lvFiles.DragOver, AddressOf Me.lvFiles_DragOver
        AddHandler Me.lvFiles.DragLeave, AddressOf Me.lvFiles_DragLeave
        AddHandler Me.lvFiles.KeyDown, AddressOf Me.lvFiles_KeyDown
        AddHandler Me.lvFiles.Resize, AddressOf Me.lvFiles_Resize
        '
        'colName
        '
        Me.colName.Text = "Name"
        Me.colName.Width = 122
        '
        'colLastChange
        '
        Me.colLastChange.Text = "Last change"
        Me.colLastChange.Width = 171
        '
        'colMode
        '
        Me.colMode.Text = "Mode"
        Me.colMode.Width = 70
        '
        'colPages
        '
        Me.colPages.Text = "Pages"
        Me.colPages.Width = 101
        '
        'colEncoding
        '
        Me.colEncoding.Text = "Encoding"
        Me.colEncoding.Width = 73
        '
        'colType
        '
        Me.colType.Text = "Type"
        Me.colType.Width = 71
        '
        'colSize
        '
        Me.colSize.Text = "Size (bytes)"
        Me.colSize.Width = 84
        '
        'cmsFiles
        '
        Me.cmsFiles.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSelectAll, Me.mnuPrint, Me.mnuDelete})
        Me.cmsFiles.Name = "cmsFiles"
        Me.cmsFiles.Size = New System.Drawing.Size(130, 77)
        '
        'mnuSelectAll
        '
        Me.mnuSelectAll.Enabled = False
        Me.mnuSelectAll.Image = Global.My.Resources.Resources.w4EIL3FmskM
        Me.mnuSelectAll.Name = "mnuSelectAll"
        Me.mnuSelectAll.Size = New System.Drawing.Size(131, 25)
        Me.mnuSelectAll.Text = "Select all"
        AddHandler Me.mnuSelectAll.Click, AddressOf Me.mnuSelectAll_Click
        '
        'mnuPrint
        '
        Me.mnuPrint.Enabled = False
        Me.mnuPrint.Image = Global.My.Resources.Resources.caEILXdljD2
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(132, 27)
        Me.mnuPrint.Text = "Print"
        AddHandler Me.mnuPrint.Click, AddressOf Me.mnuPrint_Click
        '
        'mnuDelete
        '
        Me.mnuDelete.Enabled = False
        Me.mnuDelete.Image = Global.My.Resources.Resources.umnIZINbOCw
        Me.mnuDelete.Name = "mnuDelete"
        Me.mnuDelete.Size = New System.Drawing.Size(131, 25)
        Me.mnuDelete.Text = "Delete"
        AddHandler Me.mnuDelete.Click, AddressOf Me.mnuDelete_Click
        '
        'pnlSettings
        '
        Me.pnlSettings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSettings.Controls.Add(Me.chkUsePrinter)
        Me.pnlSettings.Controls.Add(Me.btnApply)
        Me.pnlSettings.Controls.Add(Me.tabOptions)
        Me.pnlSettings.Controls.Add(Me.nudRotateEvery)
        Me.pnlSettings.Controls.Add(Me.lblRotateEvery)
        Me.pnlSettings.Controls.Add(Me.lblSecurePrinting)
        Me.pnlSettings.Controls.Add(Me.cboRotateUnit)
        Me.pnlSettings.Controls.Add(Me.cboPrinter)
        Me.pnlSettings.Controls.Add(Me.btnStop)
        Me.pnlSettings.Location = New System.Drawing.Point(248, 115)
        Me.pnlSettings.Name = "pnlSettings"
        Me.pnlSettings.Size = New System.Drawing.Size(201, 209)
        Me.pnlSettings.TabIndex = 23
        '
        'chkUsePrinter
        '
        Me.chkUsePrinter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkUsePrinter.AutoSize = True
        Me.chkUsePrinter.Location = New System.Drawing.Point(110, 113)
        Me.chkUsePrinter.Name = "chkUsePrinter"
        Me.chkUsePrinter.Size = New System.Drawing.Size(92, 19)
        Me.chkUsePrinter.TabIndex = 11
        Me.chkUsePrinter.Text = "Use Printer"
        Me.chkUsePrinter.UseVisualStyleBackColor = True
        AddHandler Me.chkUsePrinter.CheckedChanged, AddressOf Me.chkUsePrinter_CheckedChanged
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnApply.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btnApply.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnApply.Location = New System.Drawing.Point(4, 158)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(93, 26)
        Me.btnApply.TabIndex = 7
        Me.btnApply.Text = "Apply Changes"
        Me.btnApply.UseVisualStyleBackColor = True
        AddHandler Me.btnApply.Click, AddressOf Me.btnApply_Click
        '
        'tabOptions
        '
        Me.tabOptions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabOptions.Controls.Add(Me.tabDocument)
        Me.tabOptions.Controls.Add(Me.tabPrintOptions)
        Me.tabOptions.Controls.Add(Me.tabOther)
        Me.tabOptions.Location = New System.Drawing.Point(3, 142)
        Me.tabOptions.Name = "tabOptions"
        Me.tabOptions.SelectedIndex = 0
        Me.tabOptions.Size = New System.Drawing.Size(194, 107)
        Me.tabOptions.TabIndex = 6
        '
        'tabDocument
        '
        Me.tabDocument.BackColor = System.Drawing.SystemColors.Control
        Me.tabDocument.Controls.Add(Me.cboEncoder)
        Me.tabDocument.Controls.Add(Me.cboConversion)
        Me.tabDocument.Controls.Add(Me.cboMode)
        Me.tabDocument.Controls.Add(Me.lblEncoder)
        Me.tabDocument.Controls.Add(Me.cboEnlargement)
        Me.tabDocument.Controls.Add(Me.lblConversion)
        Me.tabDocument.Controls.Add(Me.cboQualityLimit)
        Me.tabDocument.Controls.Add(Me.lblMode)
        Me.tabDocument.Controls.Add(Me.lblQualityLimit)
        Me.tabDocument.Controls.Add(Me.lblEnlargement)
        Me.tabDocument.Location = New System.Drawing.Point(5, 25)
        Me.tabDocument.Name = "tabDocument"
        Me.tabDocument.Padding = New System.Windows.Forms.Padding(5)
        Me.tabDocument.Size = New System.Drawing.Size(190, 106)
        Me.tabDocument.TabIndex = 1
        Me.tabDocument.Text = "Document"
        '
        'cboEncoder
        '
        Me.cboEncoder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEncoder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboEncoder.FormattingEnabled = True
        Me.cboEncoder.Items.AddRange(New Object() {"Color BW RC", "Color BW CCITT FAX4", "Color BW CCITT FAX3", "Color BW CCITT FAX2", "Color BW Floyd Steinberg", "Color BW Jarvis"})
        Me.cboEncoder.Location = New System.Drawing.Point(10, 233)
        Me.cboEncoder.Name = "cboEncoder"
        Me.cboEncoder.Size = New System.Drawing.Size(156, 24)
        Me.cboEncoder.TabIndex = 12
        '
        'cboConversion
        '
        Me.cboConversion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConversion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboConversion.FormattingEnabled = True
        Me.cboConversion.Items.AddRange(New Object() {"Get Back"})
        Me.cboConversion.Location = New System.Drawing.Point(13, 183)
        Me.cboConversion.Name = "cboConversion"
        Me.cboConversion.Size = New System.Drawing.Size(156, 23)
        Me.cboConversion.TabIndex = 8
        '
        'cboMode
        '
        Me.cboMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboMode.FormattingEnabled = True
        Me.cboMode.Items.AddRange(New Object() {"None", "Color BW", "Color RGB", "BW Color", "BW BW", "BW RGB"})
        Me.cboMode.Location = New System.Drawing.Point(10, 132)
        Me.cboMode.Name = "cboMode"
        Me.cboMode.Size = New System.Drawing.Size(157, 22)
        Me.cboMode.TabIndex = 7
        '
        'lblEncoder
        '
        Me.lblEncoder.AutoSize = True
        Me.lblEncoder.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblEncoder.Location = New System.Drawing.Point(10, 218)
        Me.lblEncoder.Name = "lblEncoder"
        Me.lblEncoder.Size = New System.Drawing.Size(53, 16)
        Me.lblEncoder.TabIndex = 10
        Me.lblEncoder.Text = "Encoder"
        '
        'cboEnlargement
        '
        Me.cboEnlargement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboEnlargement.FormattingEnabled = True
        Me.cboEnlargement.Items.AddRange(New Object() {"Simple Repeat", "simple scaling / draft", "pixel replication with smoothing"})
        Me.cboEnlargement.Location = New System.Drawing.Point(7, 32)
        Me.cboEnlargement.Name = "cboEnlargement"
        Me.cboEnlargement.Size = New System.Drawing.Size(163, 22)
        Me.cboEnlargement.TabIndex = 1
        Me.cboEnlargement.Text = "Simple Repeat"
        AddHandler Me.cboEnlargement.TextChanged, AddressOf Me.cboEnlargement_TextChanged
        AddHandler Me.cboEnlargement.Validating, AddressOf Me.cboEnlargement_Validating
        '
        'lblConversion
        '
        Me.lblConversion.AutoSize = True
        Me.lblConversion.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblConversion.Location = New System.Drawing.Point(10, 167)
        Me.lblConversion.Name = "lblConversion"
        Me.lblConversion.Size = New System.Drawing.Size(65, 15)
        Me.lblConversion.TabIndex = 6
        Me.lblConversion.Text = "Conversion"
        '
        'cboQualityLimit
        '
        Me.cboQualityLimit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboQualityLimit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboQualityLimit.FormattingEnabled = True
        Me.cboQualityLimit.Items.AddRange(New Object() {"Normal mode", "fast", "super-fast"})
        Me.cboQualityLimit.Location = New System.Drawing.Point(12, 80)
        Me.cboQualityLimit.Name = "cboQualityLimit"
        Me.cboQualityLimit.Size = New System.Drawing.Size(157, 25)
        Me.cboQualityLimit.TabIndex = 7
        '
        'lblMode
        '
        Me.lblMode.AutoSize = True
        Me.lblMode.Location = New System.Drawing.Point(6, 115)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(39, 16)
        Me.lblMode.TabIndex = 8
        Me.lblMode.Text = "Mode"
        '
        'lblQualityLimit
        '
        Me.lblQualityLimit.AutoSize = True
        Me.lblQualityLimit.Location = New System.Drawing.Point(6, 65)
        Me.lblQualityLimit.Name = "lblQualityLimit"
        Me.lblQualityLimit.Size = New System.Drawing.Size(66, 13)
        Me.lblQualityLimit.TabIndex = 4
        Me.lblQualityLimit.Text = "Quality limit"
        '
        'lblEnlargement
        '
        Me.lblEnlargement.AutoSize = True
        Me.lblEnlargement.Location = New System.Drawing.Point(6, 15)
        Me.lblEnlargement.Name = "lblEnlargement"
        Me.lblEnlargement.Size = New System.Drawing.Size(67, 15)
        Me.lblEnlargement.TabIndex = 1
        Me.lblEnlargement.Text = "Enlargment"
        '
        'tabPrintOptions
        '
        Me.tabPrintOptions.BackColor = System.Drawing.SystemColors.Control
        Me.tabPrintOptions.Controls.Add(Me.chkShowPrintDialog)
        Me.tabPrintOptions.Controls.Add(Me.cboPageSort)
        Me.tabPrintOptions.Controls.Add(Me.cboImages)
        Me.tabPrintOptions.Controls.Add(Me.cboPalette)
        Me.tabPrintOptions.Controls.Add(Me.lblPageSort)
        Me.tabPrintOptions.Controls.Add(Me.cboPrintOrder)
        Me.tabPrintOptions.Controls.Add(Me.lblImages)
        Me.tabPrintOptions.Controls.Add(Me.lblPalette)
        Me.tabPrintOptions.Controls.Add(Me.lblPrintOrder)
        Me.tabPrintOptions.Location = New System.Drawing.Point(8, 26)
        Me.tabPrintOptions.Name = "tabPrintOptions"
        Me.tabPrintOptions.Padding = New System.Windows.Forms.Padding(7)
        Me.tabPrintOptions.Size = New System.Drawing.Size(190, 179)
        Me.tabPrintOptions.TabIndex = 5
        Me.tabPrintOptions.Text = "Print options"
        '
        'chkShowPrintDialog
        '
        Me.chkShowPrintDialog.AutoSize = True
        Me.chkShowPrintDialog.Location = New System.Drawing.Point(11, 19)
        Me.chkShowPrintDialog.Name = "chkShowPrintDialog"
        Me.chkShowPrintDialog.Size = New System.Drawing.Size(120, 18)
        Me.chkShowPrintDialog.TabIndex = 1
        Me.chkShowPrintDialog.Text = "Show print dialog"
        Me.chkShowPrintDialog.UseVisualStyleBackColor = True
        '
        'cboPageSort
        '
        Me.cboPageSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPageSort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboPageSort.FormattingEnabled = True
        Me.cboPageSort.Items.AddRange(New Object() {"Decreasing page number", "Increasing page number", "None", "Random"})
        Me.cboPageSort.Location = New System.Drawing.Point(12, 213)
        Me.cboPageSort.Name = "cboPageSort"
        Me.cboPageSort.Size = New System.Drawing.Size(160, 21)
        Me.cboPageSort.TabIndex = 12
        '
        'cboImages
        '
        Me.cboImages.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboImages.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboImages.FormattingEnabled = True
        Me.cboImages.Items.AddRange(New Object() {"Print all images", "Print first image", "Print last image", "Print first page only", "Print last page only"})
        Me.cboImages.Location = New System.Drawing.Point(10, 166)
        Me.cboImages.Name = "cboImages"
        Me.cboImages.Size = New System.Drawing.Size(159, 21)
        Me.cboImages.TabIndex = 8
        '
        'cboPalette
        '
        Me.cboPalette.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPalette.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboPalette.FormattingEnabled = True
        Me.cboPalette.Items.AddRange(New Object() {"aucune"})
        Me.cboPalette.Location = New System.Drawing.Point(9, 64)
        Me.cboPalette.Name = "cboPalette"
        Me.cboPalette.Size = New System.Drawing.Size(156, 22)
        Me.cboPalette.TabIndex = 6
        '
        'lblPageSort
        '
        Me.lblPageSort.AutoSize = True
        Me.lblPageSort.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblPageSort.Location = New System.Drawing.Point(7, 198)
        Me.lblPageSort.Name = "lblPageSort"
        Me.lblPageSort.Size = New System.Drawing.Size(54, 14)
        Me.lblPageSort.TabIndex = 7
        Me.lblPageSort.Text = "Page sort"
        '
        'cboPrintOrder
        '
        Me.cboPrintOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrintOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboPrintOrder.FormattingEnabled = True
        Me.cboPrintOrder.Items.AddRange(New Object() {"Shortest first", "Longest first", "order as they arrive"})
        Me.cboPrintOrder.Location = New System.Drawing.Point(13, 113)
        Me.cboPrintOrder.Name = "cboPrintOrder"
        Me.cboPrintOrder.Size = New System.Drawing.Size(159, 24)
        Me.cboPrintOrder.TabIndex = 8
        '
        'lblImages
        '
        Me.lblImages.AutoSize = True
        Me.lblImages.Location = New System.Drawing.Point(7, 147)
        Me.lblImages.Name = "lblImages"
        Me.lblImages.Size = New System.Drawing.Size(41, 14)
        Me.lblImages.TabIndex = 7
        Me.lblImages.Text = "Images"
        '
        'lblPalette
        '
        Me.lblPalette.AutoSize = True
        Me.lblPalette.Location = New System.Drawing.Point(8, 46)
        Me.lblPalette.Name = "lblPalette"
        Me.lblPalette.Size = New System.Drawing.Size(65, 13)
        Me.lblPalette.TabIndex = 1
        Me.lblPalette.Text = "Palettes/ICC"
        '
        'lblPrintOrder
        '
        Me.lblPrintOrder.AutoSize = True
        Me.lblPrintOrder.Location = New System.Drawing.Point(8, 96)
        Me.lblPrintOrder.Name = "lblPrintOrder"
        Me.lblPrintOrder.Size = New System.Drawing.Size(68, 14)
        Me.lblPrintOrder.TabIndex = 4
        Me.lblPrintOrder.Text = "Print in order"
        '
        'tabOther
        '
        Me.tabOther.BackColor = System.Drawing.SystemColors.Control
        Me.tabOther.Controls.Add(Me.chkAlwaysAskFileOptions)
        Me.tabOther.Location = New System.Drawing.Point(4, 25)
        Me.tabOther.Name = "tabOther"
        Me.tabOther.Size = New System.Drawing.Size(189, 51)
        Me.tabOther.TabIndex = 5
        Me.tabOther.Text = "Other"
        '
        'chkAlwaysAskFileOptions
        '
        Me.chkAlwaysAskFileOptions.AutoSize = True
        Me.chkAlwaysAskFileOptions.Checked = True
        Me.chkAlwaysAskFileOptions.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAlwaysAskFileOptions.Location = New System.Drawing.Point(13, 20)
        Me.chkAlwaysAskFileOptions.Name = "chkAlwaysAskFileOptions"
        Me.chkAlwaysAskFileOptions.Size = New System.Drawing.Size(161, 21)
        Me.chkAlwaysAskFileOptions.TabIndex = 0
        Me.chkAlwaysAskFileOptions.Text = "Always ask file options"
        Me.chkAlwaysAskFileOptions.UseVisualStyleBackColor = True
        '
        'nudRotateEvery
        '
        Me.nudRotateEvery.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudRotateEvery.Location = New System.Drawing.Point(12, 95)
        Me.nudRotateEvery.Maximum = New Decimal(New Integer() {114, 2, 3, 0})
        Me.nudRotateEvery.Minimum = New Decimal(New Integer() {2, 3, 0, 0})
        Me.nudRotateEvery.Name = "nudRotateEvery"
        Me.nudRotateEvery.Size = New System.Drawing.Size(71, 25)
        Me.nudRotateEvery.TabIndex = 4
        Me.nudRotateEvery.Value = New Decimal(New Integer() {5, 2, 0, 0})
        '
        'lblRotateEvery
        '
        Me.lblRotateEvery.AutoSize = True
        Me.lblRotateEvery.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRotateEvery.Location = New System.Drawing.Point(8, 77)
        Me.lblRotateEvery.Name = "lblRotateEvery"
        Me.lblRotateEvery.Size = New System.Drawing.Size(68, 14)
        Me.lblRotateEvery.TabIndex = 7
        Me.lblRotateEvery.Text = "Rotate every"
        '
        'lblSecurePrinting
        '
        Me.lblSecurePrinting.AutoSize = True
        Me.lblSecurePrinting.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSecurePrinting.Location = New System.Drawing.Point(7, 24)
        Me.lblSecurePrinting.Name = "lblSecurePrinting"
        Me.lblSecurePrinting.Size = New System.Drawing.Size(80, 13)
        Me.lblSecurePrinting.TabIndex = 3
        Me.lblSecurePrinting.Text = "Secure printing"
        '
        'cboRotateUnit
        '
        Me.cboRotateUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRotateUnit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboRotateUnit.FormattingEnabled = True
        Me.cboRotateUnit.Items.AddRange(New Object() {"hour", "minute", "day of week"})
        Me.cboRotateUnit.Location = New System.Drawing.Point(86, 95)
        Me.cboRotateUnit.Name = "cboRotateUnit"
        Me.cboRotateUnit.Size = New System.Drawing.Size(100, 24)
        Me.cboRotateUnit.TabIndex = 6
        AddHandler Me.cboRotateUnit.MouseHover, AddressOf Me.cboRotateUnit_MouseHover
        '
        'cboPrinter
        '
        Me.cboPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrinter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboPrinter.FormattingEnabled = True
        Me.cboPrinter.Location = New System.Drawing.Point(12, 46)
        Me.cboPrinter.Name = "cboPrinter"
        Me.cboPrinter.Size = New System.Drawing.Size(179, 24)
        Me.cboPrinter.TabIndex = 4
        '
        'btnStop
        '
        Me.btnStop.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btnStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStop.Image = Global.My.Resources.Resources.d47ILTqmNvs
        Me.btnStop.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStop.Location = New System.Drawing.Point(128, 16)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(64, 24)
        Me.btnStop.TabIndex = 2
        Me.btnStop.Text = "Stop"
        Me.btnStop.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStop.UseVisualStyleBackColor = True
        AddHandler Me.btnStop.Click, AddressOf Me.btnStop_Click
        '
        'btnInfo
        '
        Me.btnInfo.SetImage(Global.My.Resources.Resources.sgoILi69Li5)
        Me.btnInfo.Location = New System.Drawing.Point(116, 34)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(65, 62)
        Me.btnInfo.TabIndex = 10
        Me.btnInfo.SetCaption("Info")
        AddHandler Me.btnInfo.Click, AddressOf Me.btnInfo_Click
        '
        'btnInformation
        '
        Me.btnInformation.SetImage(Global.My.Resources.Resources.dbjIZPiIoBf)
        Me.btnInformation.Location = New System.Drawing.Point(177, 35)
        Me.btnInformation.Name = "btnInformation"
        Me.btnInformation.Size = New System.Drawing.Size(66, 63)
        Me.btnInformation.TabIndex = 17
        Me.btnInformation.SetCaption("Information")
        AddHandler Me.btnInformation.Click, AddressOf Me.btnInformation_Click
        '
        'btnToggle1
        '
        Me.btnToggle1.FlatAppearance.BorderSize = 1
        Me.btnToggle1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnToggle1.Image = Global.My.Resources.Resources.Q8gILKsgYEu
        Me.btnToggle1.Location = New System.Drawing.Point(46, 93)
        Me.btnToggle1.Name = "btnToggle1"
        Me.btnToggle1.Size = New System.Drawing.Size(69, 19)
        Me.btnToggle1.TabIndex = 17
        Me.btnToggle1.UseVisualStyleBackColor = True
        AddHandler Me.btnToggle1.Click, AddressOf Me.btnToggle1_Click
        '
        'btnToggle2
        '
        Me.btnToggle2.FlatAppearance.BorderSize = 1
        Me.btnToggle2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnToggle2.Image = Global.My.Resources.Resources.Q8gILKsgYEu
        Me.btnToggle2.Location = New System.Drawing.Point(199, 95)
        Me.btnToggle2.Name = "btnToggle2"
        Me.btnToggle2.Size = New System.Drawing.Size(69, 16)
        Me.btnToggle2.TabIndex = 8
        Me.btnToggle2.UseVisualStyleBackColor = True
        AddHandler Me.btnToggle2.Click, AddressOf Me.btnToggle2_Click
        '
        'btnCancel
        '
        Me.btnCancel.Enabled = False
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Image = Global.My.Resources.Resources.KEgIZ4dHVN5
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.Location = New System.Drawing.Point(132, 65)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(68, 31)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.UseVisualStyleBackColor = True
        AddHandler Me.btnCancel.Click, AddressOf Me.btnCancel_Click
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.FlatAppearance.BorderSize = 2
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Image = Global.My.Resources.Resources.BnQIL0X6knB
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(133, 35)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(67, 33)
        Me.btnPrint.TabIndex = 7
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.UseVisualStyleBackColor = True
        AddHandler Me.btnPrint.Click, AddressOf Me.btnPrint_Click
        '
        'cmsImage
        '
        Me.cmsImage.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSendImageToTypes})
        Me.cmsImage.Name = "cmsImage"
        Me.cmsImage.Size = New System.Drawing.Size(201, 31)
        '
        'mnuSendImageToTypes
        '
        Me.mnuSendImageToTypes.Name = "mnuSendImageToTypes"
        Me.mnuSendImageToTypes.Size = New System.Drawing.Size(199, 27)
        Me.mnuSendImageToTypes.Text = "Send image to Types"
        AddHandler Me.mnuSendImageToTypes.Click, AddressOf Me.mnuSendImageToTypes_Click
        '
        'cmsExport
        '
        Me.cmsExport.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExportImage, Me.mnuExportText})
        Me.cmsExport.Name = "cmsExport"
        Me.cmsExport.Size = New System.Drawing.Size(202, 54)
        '
        'mnuExportImage
        '
        Me.mnuExportImage.Name = "mnuExportImage"
        Me.mnuExportImage.Size = New System.Drawing.Size(199, 27)
        Me.mnuExportImage.Text = "Export image as..."
        AddHandler Me.mnuExportImage.Click, AddressOf Me.mnuExportImage_Click
        '
        'mnuExportText
        '
        Me.mnuExportText.Name = "mnuExportText"
        Me.mnuExportText.Size = New System.Drawing.Size(198, 26)
        Me.mnuExportText.Text = "Export text as..."
        AddHandler Me.mnuExportText.Click, AddressOf Me.mnuExportText_Click
        '
        'dlgOpenFile
        '
        Me.dlgOpenFile.FileName = "Untitled"
        '
        'pnlToolbar
        '
        Me.pnlToolbar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlToolbar.Location = New System.Drawing.Point(5, 34)
        Me.pnlToolbar.Name = "pnlToolbar"
        Me.pnlToolbar.Size = New System.Drawing.Size(219, 76)
        Me.pnlToolbar.TabIndex = 30
        '
        'divider1
        '
        Me.divider1.Location = New System.Drawing.Point(40, 35)
        Me.divider1.Name = "divider1"
        Me.divider1.Size = New System.Drawing.Size(3, 77)
        Me.divider1.TabIndex = 25
        '
        'divider2
        '
        Me.divider2.Location = New System.Drawing.Point(49, 35)
        Me.divider2.Name = "divider2"
        Me.divider2.Size = New System.Drawing.Size(1, 78)
        Me.divider2.TabIndex = 20
        '
        'divider3
        '
        Me.divider3.Location = New System.Drawing.Point(232, 35)
        Me.divider3.Name = "divider3"
        Me.divider3.Size = New System.Drawing.Size(5, 78)
        Me.divider3.TabIndex = 16
        '
        'divider4
        '
        Me.divider4.Location = New System.Drawing.Point(198, 32)
        Me.divider4.Name = "divider4"
        Me.divider4.Size = New System.Drawing.Size(3, 79)
        Me.divider4.TabIndex = 11
        '
        'btnAddFiles
        '
        Me.btnAddFiles.SetImage(Global.My.Resources.Resources.GNYILnrbqr1)
        Me.btnAddFiles.Location = New System.Drawing.Point(2, 35)
        Me.btnAddFiles.Name = "btnAddFiles"
        Me.btnAddFiles.Size = New System.Drawing.Size(67, 60)
        Me.btnAddFiles.TabIndex = 5
        Me.btnAddFiles.SetCaption("Add files")
        AddHandler Me.btnAddFiles.Click, AddressOf Me.btnAddFiles_Click
        '
        'btnAddFolders
        '
        Me.btnAddFolders.SetImage(Global.My.Resources.Resources.JQCILSSVYDo)
        Me.btnAddFolders.Location = New System.Drawing.Point(69, 33)
        Me.btnAddFolders.Name = "btnAddFolders"
        Me.btnAddFolders.Size = New System.Drawing.Size(67, 62)
        Me.btnAddFolders.TabIndex = 5
        Me.btnAddFolders.SetCaption("Add folders")
        AddHandler Me.btnAddFolders.Click, AddressOf Me.btnAddFolders_Click
        '
        'btnTiffTool
        '
        Me.btnTiffTool.SetImage(Global.My.Resources.Resources.dSsILyHUOPr)
        Me.btnTiffTool.Location = New System.Drawing.Point(200, 34)
        Me.btnTiffTool.Name = "btnTiffTool"
        Me.btnTiffTool.Size = New System.Drawing.Size(67, 64)
        Me.btnTiffTool.TabIndex = 6
        Me.btnTiffTool.SetCaption("TIFF tool")
        AddHandler Me.btnTiffTool.Click, AddressOf Me.btnTiffTool_Click
        '
        'btnConnectivity
        '
        Me.btnConnectivity.SetImage(Global.My.Resources.Resources.mBHIL2FgDD0)
        Me.btnConnectivity.Location = New System.Drawing.Point(161, 34)
        Me.btnConnectivity.Name = "btnConnectivity"
        Me.btnConnectivity.Size = New System.Drawing.Size(65, 64)
        Me.btnConnectivity.TabIndex = 10
        Me.btnConnectivity.SetCaption("Connectivity")
        AddHandler Me.btnConnectivity.Click, AddressOf Me.btnConnectivity_Click
        '
        'btnFileOptions
        '
        Me.btnFileOptions.SetImage(Global.My.Resources.Resources.I8QILJBNPwr)
        Me.btnFileOptions.Location = New System.Drawing.Point(152, 35)
        Me.btnFileOptions.Name = "btnFileOptions"
        Me.btnFileOptions.Size = New System.Drawing.Size(66, 64)
        Me.btnFileOptions.TabIndex = 14
        Me.btnFileOptions.SetCaption("File Options")
        AddHandler Me.btnFileOptions.Click, AddressOf Me.btnFileOptions_Click
        '
        'btnCreatePostScript
        '
        Me.btnCreatePostScript.SetImage(Global.My.Resources.Resources.n1TIL5VwDnX)
        Me.btnCreatePostScript.Location = New System.Drawing.Point(126, 35)
        Me.btnCreatePostScript.Name = "btnCreatePostScript"
        Me.btnCreatePostScript.Size = New System.Drawing.Size(65, 62)
        Me.btnCreatePostScript.TabIndex = 13
        Me.btnCreatePostScript.SetCaption("Create PostScript")
        AddHandler Me.btnCreatePostScript.Click, AddressOf Me.btnCreatePostScript_Click
        '
        'btnAsciiTools
        '
        Me.btnAsciiTools.SetImage(Global.My.Resources.Resources.YBeILcNV9GC)
        Me.btnAsciiTools.Location = New System.Drawing.Point(119, 37)
        Me.btnAsciiTools.Name = "btnAsciiTools"
        Me.btnAsciiTools.Size = New System.Drawing.Size(69, 63)
        Me.btnAsciiTools.TabIndex = 18
        Me.btnAsciiTools.SetCaption("ASCII tools")
        AddHandler Me.btnAsciiTools.Click, AddressOf Me.btnAsciiTools_Click
        '
        'btnH2N
        '
        Me.btnH2N.SetImage(Global.My.Resources.Resources.UiQILf0cvkP)
        Me.btnH2N.Location = New System.Drawing.Point(145, 36)
        Me.btnH2N.Name = "btnH2N"
        Me.btnH2N.Size = New System.Drawing.Size(65, 60)
        Me.btnH2N.TabIndex = 16
        Me.btnH2N.SetCaption("H2N")
        AddHandler Me.btnH2N.Click, AddressOf Me.btnH2N_Click
        '
        'btnRemovePhotos
        '
        Me.btnRemovePhotos.SetImage(Global.My.Resources.Resources.W5XILrc72l2)
        Me.btnRemovePhotos.Location = New System.Drawing.Point(47, 36)
        Me.btnRemovePhotos.Name = "btnRemovePhotos"
        Me.btnRemovePhotos.Size = New System.Drawing.Size(66, 61)
        Me.btnRemovePhotos.TabIndex = 20
        Me.btnRemovePhotos.SetCaption("Remove photos")
        AddHandler Me.btnRemovePhotos.Click, AddressOf Me.btnRemovePhotos_Click
        '
        'cmsProps
        '
        Me.cmsProps.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTypesProps, Me.mnuAllProps})
        Me.cmsProps.Name = "cmsProps"
        Me.cmsProps.Size = New System.Drawing.Size(142, 54)
        '
        'mnuTypesProps
        '
        Me.mnuTypesProps.Name = "mnuTypesProps"
        Me.mnuTypesProps.Size = New System.Drawing.Size(141, 24)
        Me.mnuTypesProps.Text = "Types/Props"
        AddHandler Me.mnuTypesProps.Click, AddressOf Me.mnuTypesProps_Click
        '
        'mnuAllProps
        '
        Me.mnuAllProps.Name = "mnuAllProps"
        Me.mnuAllProps.Size = New System.Drawing.Size(138, 28)
        Me.mnuAllProps.Text = "All Props"
        AddHandler Me.mnuAllProps.Click, AddressOf Me.mnuAllProps_Click
        '
        'lblDropHint
        '
        Me.lblDropHint.AutoSize = True
        Me.lblDropHint.BackColor = System.Drawing.Color.White
        Me.lblDropHint.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDropHint.ForeColor = System.Drawing.Color.DarkGray
        Me.lblDropHint.Location = New System.Drawing.Point(198, 18)
        Me.lblDropHint.Name = "lblDropHint"
        Me.lblDropHint.Size = New System.Drawing.Size(150, 46)
        Me.lblDropHint.TabIndex = 33
        Me.lblDropHint.Text = "Drag & drop file here"
        AddHandler Me.lblDropHint.DragDrop, AddressOf Me.lblDropHint_DragDrop
        AddHandler Me.lblDropHint.DragEnter, AddressOf Me.lblDropHint_DragEnter
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(3, 109)
        Me.Controls.Add(Me.lblDropHint)
        Me.Controls.Add(Me.btnInfo)
        Me.Controls.Add(Me.btnInformation)
        Me.Controls.Add(Me.btnRemovePhotos)
        Me.Controls.Add(Me.btnH2N)
        Me.Controls.Add(Me.btnAsciiTools)
        Me.Controls.Add(Me.btnCreatePostScript)
        Me.Controls.Add(Me.btnFileOptions)
        Me.Controls.Add(Me.btnConnectivity)
        Me.Controls.Add(Me.btnTiffTool)
        Me.Controls.Add(Me.btnAddFolders)
        Me.Controls.Add(Me.btnAddFiles)
        Me.Controls.Add(Me.divider1)
        Me.Controls.Add(Me.divider2)
        Me.Controls.Add(Me.divider3)
        Me.Controls.Add(Me.divider4)
        Me.Controls.Add(Me.pnlSettings)
        Me.Controls.Add(Me.lvFiles)
        Me.Controls.Add(Me.statusStrip)
        Me.Controls.Add(Me.pnlWindowOptions)
        Me.Controls.Add(Me.btnToggle1)
        Me.Controls.Add(Me.btnToggle2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.pnlToolbar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 3)
        Me.MinimumSize = New System.Drawing.Size(181, 91)
        Me.Name = "MainForm"
        Me.Text = "Print Image"
        AddHandler Me.FormClosing, AddressOf Me.MainForm_FormClosing
        AddHandler Me.FormClosed, AddressOf Me.MainForm_FormClosed
        AddHandler Me.Load, AddressOf Me.MainForm_Load
        Me.Controls.SetChildIndex(Me.pnlToolbar, 0)
        Me.Controls.SetChildIndex(Me.btnPrint, 1)
        Me.Controls.SetChildIndex(Me.btnCancel, 3)
        Me.Controls.SetChildIndex(Me.btnToggle2, 3)
        Me.Controls.SetChildIndex(Me.btnToggle1, 3)
        Me.Controls.SetChildIndex(Me.pnlWindowOptions, 3)
        Me.Controls.SetChildIndex(Me.statusStrip, 3)
        Me.Controls.SetChildIndex(Me.lvFiles, 1)
        Me.Controls.SetChildIndex(Me.pnlSettings, 3)
        Me.Controls.SetChildIndex(Me.divider4, 2)
        Me.Controls.SetChildIndex(Me.divider3, 0)
        Me.Controls.SetChildIndex(Me.divider2, 2)
        Me.Controls.SetChildIndex(Me.divider1, 1)
        Me.Controls.SetChildIndex(Me.btnAddFiles, 2)
        Me.Controls.SetChildIndex(Me.btnAddFolders, 0)
        Me.Controls.SetChildIndex(Me.btnTiffTool, 4)
        Me.Controls.SetChildIndex(Me.btnConnectivity, 4)
        Me.Controls.SetChildIndex(Me.btnFileOptions, 4)
        Me.Controls.SetChildIndex(Me.btnCreatePostScript, 0)
        Me.Controls.SetChildIndex(Me.btnAsciiTools, 2)
        Me.Controls.SetChildIndex(Me.btnH2N, 3)
        Me.Controls.SetChildIndex(Me.btnRemovePhotos, 0)
        Me.Controls.SetChildIndex(Me.btnInformation, 3)
        Me.Controls.SetChildIndex(Me.btnInfo, 4)
        Me.Controls.SetChildIndex(Me.lblDropHint, 2)
        Me.pnlWindowOptions.ResumeLayout(False)
        Me.pnlWindowOptions.PerformLayout()
        Me.statusStrip.ResumeLayout(False)
        Me.statusStrip.PerformLayout()
        Me.cmsFiles.ResumeLayout(False)
        Me.pnlSettings.ResumeLayout(False)
        Me.pnlSettings.PerformLayout()
        Me.tabOptions.ResumeLayout(False)
        Me.tabDocument.ResumeLayout(False)
        Me.tabDocument.PerformLayout()
        Me.tabPrintOptions.ResumeLayout(False)
        Me.tabPrintOptions.PerformLayout()
        Me.tabOther.ResumeLayout(False)
        Me.tabOther.PerformLayout()
        CType(Me.nudRotateEvery, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsImage.ResumeLayout(False)
        Me.cmsExport.ResumeLayout(False)
        Me.cmsProps.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
