Namespace PrintSettings
Partial Public Class MainForm
    Inherits BaseForm

    Private Sub InitializeComponent8()
        Me.components = New System.ComponentModel.Container
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.cbStartMinimized_startup = New System.Windows.Forms.CheckBox
        Me.panel1startup = New System.Windows.Forms.Panel
        Me.cbAutoStartClient = New System.Windows.Forms.CheckBox
        Me.statusJobs = New System.Windows.Forms.StatusStrip
        Me.pbarJobs = New System.Windows.Forms.ToolStripProgressBar
        Me.lblJobsStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.lvJobs = New System.Windows.Forms.ListView
        Me.chDocName = New System.Windows.Forms.ColumnHeader
        Me.chPrinter = New System.Windows.Forms.ColumnHeader
        Me.chNumOfcopies = New System.Windows.Forms.ColumnHeader
        Me.chState = New System.Windows.Forms.ColumnHeader
        Me.chSubmitted = New System.Windows.Forms.ColumnHeader
        Me.chMachine = New System.Windows.Forms.ColumnHeader
        Me.chSize = New System.Windows.Forms.ColumnHeader
        Me.cmsJobs = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.miResumeJob = New System.Windows.Forms.ToolStripMenuItem
        Me.miPauseJob = New System.Windows.Forms.ToolStripMenuItem
        Me.miCancelJob = New System.Windows.Forms.ToolStripMenuItem
        Me.panel2 = New System.Windows.Forms.Panel
        Me.cbDontStartOnBattery = New System.Windows.Forms.CheckBox
        Me.bCancelJobs = New System.Windows.Forms.Button
        Me.tabControl1 = New System.Windows.Forms.TabControl
        Me.tabPageConnection = New System.Windows.Forms.TabPage
        Me.cmbSplitterTypePIPE = New System.Windows.Forms.ComboBox
        Me.cmbAttributePIPE = New System.Windows.Forms.ComboBox
        Me.cmbPIPEType = New System.Windows.Forms.ComboBox
        Me.lblPIPETydList = New System.Windows.Forms.Label
        Me.tbPIPEPrinterList = New System.Windows.Forms.ComboBox
        Me.lblPIPEPrList = New System.Windows.Forms.Label
        Me.cmbSplitterType = New System.Windows.Forms.ComboBox
        Me.lblPrinterList = New System.Windows.Forms.Label
        Me.lblSplitterType = New System.Windows.Forms.Label
        Me.lblPrinterPort = New System.Windows.Forms.Label
        Me.tabPagePrinterSetup = New System.Windows.Forms.TabPage
        Me.cbAutoFitPage = New System.Windows.Forms.CheckBox
        Me.cmbPrinterSplitter = New System.Windows.Forms.ComboBox
        Me.cbAutoRotate = New System.Windows.Forms.ComboBox
        Me.cbCreateSplitterFile = New System.Windows.Forms.ComboBox
        Me.lblCreateSblFile = New System.Windows.Forms.Label
        Me.cmbAttribute = New System.Windows.Forms.ComboBox
        Me.lblConnectionType = New System.Windows.Forms.Label
        Me.lblPRLevel = New System.Windows.Forms.Label
        Me.lblAutoRotate = New System.Windows.Forms.Label
        Me.tabPageAutomation = New System.Windows.Forms.TabPage
        Me.cbAutoApply = New System.Windows.Forms.CheckBox
        Me.nudAutoMargine = New System.Windows.Forms.NumericUpDown
        Me.lblAutoMargine = New System.Windows.Forms.Label
        Me.lblAutoScale = New System.Windows.Forms.Label
        Me.cbAutoScale = New System.Windows.Forms.ComboBox
        Me.cmbPRLevel = New System.Windows.Forms.ComboBox
        Me.bApplySplitter = New System.Windows.Forms.Button
        Me.imageButton1 = New ImageButton
        Me.imageButton2 = New ImageButton
        Me.button1 = New System.Windows.Forms.Button
        Me.button2 = New System.Windows.Forms.Button
        Me.button3 = New System.Windows.Forms.Button
        Me.button4 = New System.Windows.Forms.Button
        Me.cmsCurrentJobsPath = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.miOpenCurrentSpoolFolder_context = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsServerImage = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.miClearServerImage = New System.Windows.Forms.ToolStripMenuItem
        Me.miSaveServerImageAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ofdDialog = New System.Windows.Forms.OpenFileDialog
        Me.fbdDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.saveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.logger = New System.Windows.Forms.Panel
        Me.textbox1new_startup = New Divider(Me.components)
        Me.textbox1new = New Divider(Me.components)
        Me.tbPrintToDefaultFolderSBL = New Divider(Me.components)
        Me.tbPrintToDefaultFolderSPL = New Divider(Me.components)
        Me.bSpoolFolder = New ImageButton
        Me.bCurrentJobsPath = New ImageButton
        Me.bDeleteSBL = New ImageButton
        Me.bDeleteSPL = New ImageButton
        Me.bClientColor = New ImageButton
        Me.bClientImage = New ImageButton
        Me.bServerColor = New ImageButton
        Me.bServerImage = New ImageButton
        Me.lblJobsCommand = New ImageButton
        Me.cxmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToClipBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.labelHeader = New System.Windows.Forms.Label
        Me.panel1startup.SuspendLayout()
        Me.statusJobs.SuspendLayout()
        Me.cmsJobs.SuspendLayout()
        Me.panel2.SuspendLayout()
        Me.tabControl1.SuspendLayout()
        Me.tabPageConnection.SuspendLayout()
        Me.tabPagePrinterSetup.SuspendLayout()
        Me.tabPageAutomation.SuspendLayout()
        CType(Me.nudAutoMargine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsCurrentJobsPath.SuspendLayout()
        Me.cmsServerImage.SuspendLayout()
        Me.cxmenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbStartMinimized_startup
        '
        Me.cbStartMinimized_startup.AutoSize = True
        Me.cbStartMinimized_startup.Location = New System.Drawing.Point(3, 22)
        Me.cbStartMinimized_startup.Name = "cbStartMinimized_startup"
        Me.cbStartMinimized_startup.Size = New System.Drawing.Size(83, 20)
        Me.cbStartMinimized_startup.TabIndex = 5
        Me.cbStartMinimized_startup.Text = "Minimized"
        Me.cbStartMinimized_startup.UseVisualStyleBackColor = True
        '
        'panel1startup
        '
        Me.panel1startup.Controls.Add(Me.cbAutoStartClient)
        Me.panel1startup.Controls.Add(Me.cbStartMinimized_startup)
        Me.panel1startup.Location = New System.Drawing.Point(55, 35)
        Me.panel1startup.Name = "panel1startup"
        Me.panel1startup.Size = New System.Drawing.Size(76, 83)
        Me.panel1startup.TabIndex = 16
        '
        'cbAutoStartClient
        '
        Me.cbAutoStartClient.AutoSize = True
        Me.cbAutoStartClient.Location = New System.Drawing.Point(4, 40)
        Me.cbAutoStartClient.Name = "cbAutoStartClient"
        Me.cbAutoStartClient.Size = New System.Drawing.Size(78, 25)
        Me.cbAutoStartClient.TabIndex = 4
        Me.cbAutoStartClient.Text = "Autostart"
        Me.cbAutoStartClient.UseVisualStyleBackColor = True
        AddHandler Me.cbAutoStartClient.CheckedChanged, AddressOf Me.cbAutoStartClient_CheckedChanged
        '
        'statusJobs
        '
        Me.statusJobs.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.pbarJobs, Me.lblJobsStatus})
        Me.statusJobs.Location = New System.Drawing.Point(8, 13)
        Me.statusJobs.Name = "statusJobs"
        Me.statusJobs.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.statusJobs.Size = New System.Drawing.Size(124, 30)
        Me.statusJobs.SizingGrip = False
        Me.statusJobs.TabIndex = 14
        Me.statusJobs.Text = "statusJobs"
        '
        'pbarJobs
        '
        Me.pbarJobs.Name = "pbarJobs"
        Me.pbarJobs.Size = New System.Drawing.Size(205, 25)
        '
        'lblJobsStatus
        '
        Me.lblJobsStatus.Name = "lblJobsStatus"
        Me.lblJobsStatus.Size = New System.Drawing.Size(72, 24)
        Me.lblJobsStatus.Text = "initialising"
        '
        'lvJobs
        '
        Me.lvJobs.AllowDrop = True
        Me.lvJobs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvJobs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvJobs.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chDocName, Me.chPrinter, Me.chNumOfcopies, Me.chState, Me.chSubmitted, Me.chMachine, Me.chSize})
        Me.lvJobs.ContextMenuStrip = Me.cmsJobs
        Me.lvJobs.FullRowSelect = True
        Me.lvJobs.Location = New System.Drawing.Point(11, 115)
        Me.lvJobs.Name = "lvJobs"
        Me.lvJobs.Size = New System.Drawing.Size(167, 29)
        Me.lvJobs.TabIndex = 20
        Me.lvJobs.UseCompatibleStateImageBehavior = False
        Me.lvJobs.View = System.Windows.Forms.View.Details
        AddHandler Me.lvJobs.ColumnClick, AddressOf Me.lvJobs_ColumnClick
        AddHandler Me.lvJobs.ItemDrag, AddressOf Me.lvJobs_ItemDrag
        AddHandler Me.lvJobs.SelectedIndexChanged, AddressOf Me.lvJobs_SelectedIndexChanged
        AddHandler Me.lvJobs.DragDrop, AddressOf Me.lvJobs_DragDrop
        AddHandler Me.lvJobs.DragEnter, AddressOf Me.lvJobs_DragEnter
        AddHandler Me.lvJobs.DragOver, AddressOf Me.lvJobs_DragOver
        AddHandler Me.lvJobs.DragLeave, AddressOf Me.lvJobs_DragLeave
        AddHandler Me.lvJobs.KeyDown, AddressOf Me.lvJobs_KeyDown
        AddHandler Me.lvJobs.Resize, AddressOf Me.lvJobs_Resize
        '
        'chDocName
        '
        Me.chDocName.Text = "Document name"
        Me.chDocName.Width = 121
        '
        'chPrinter
        '
        Me.chPrinter.Text = "Printer"
        Me.chPrinter.Width = 173
        '
        'chNumOfcopies
        '
        Me.chNumOfcopies.Text = "No of copies"
        Me.chNumOfcopies.Width = 75
        '
        'chState
        '
        Me.chState.Text = "State"
        Me.chState.Width = 106
        '
        'chSubmitted
        '
        Me.chSubmitted.Text = "Time submitted"
        Me.chSubmitted.Width = 75
        '
        'chMachine
        '
        Me.chMachine.Text = "Machine"
        Me.chMachine.Width = 76
        '
        'chSize
        '
        Me.chSize.Text = "Size"
        Me.chSize.Width = 82
        '
        'cmsJobs
        '
        Me.cmsJobs.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miResumeJob, Me.miPauseJob, Me.miCancelJob})
        Me.cmsJobs.Name = "cmsJobs"
        Me.cmsJobs.Size = New System.Drawing.Size(133, 78)
        '
        'miResumeJob
        '
        Me.miResumeJob.Enabled = False
        Me.miResumeJob.Image = Global.My.Resources.Resources.w4EIL3FmskM
        Me.miResumeJob.Name = "miResumeJob"
        Me.miResumeJob.Size = New System.Drawing.Size(134, 26)
        Me.miResumeJob.Text = "Resume job"
        AddHandler Me.miResumeJob.Click, AddressOf Me.miResumeJob_Click
        '
        'miPauseJob
        '
        Me.miPauseJob.Enabled = False
        Me.miPauseJob.Image = Global.My.Resources.Resources.caEILXdljD2
        Me.miPauseJob.Name = "miPauseJob"
        Me.miPauseJob.Size = New System.Drawing.Size(132, 29)
        Me.miPauseJob.Text = "Pause job"
        AddHandler Me.miPauseJob.Click, AddressOf Me.miPauseJob_Click
        '
        'miCancelJob
        '
        Me.miCancelJob.Enabled = False
        Me.miCancelJob.Image = Global.My.Resources.Resources.umnIZINbOCw
        Me.miCancelJob.Name = "miCancelJob"
        Me.miCancelJob.Size = New System.Drawing.Size(131, 26)
        Me.miCancelJob.Text = "Cancel job"
        AddHandler Me.miCancelJob.Click, AddressOf Me.miCancelJob_Click
        '
        'panel2
        '
        Me.panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel2.Controls.Add(Me.cbDontStartOnBattery)
        Me.panel2.Controls.Add(Me.bCancelJobs)
        Me.panel2.Controls.Add(Me.tabControl1)
        Me.panel2.Controls.Add(Me.nudAutoMargine)
        Me.panel2.Controls.Add(Me.lblAutoMargine)
        Me.panel2.Controls.Add(Me.lblAutoScale)
        Me.panel2.Controls.Add(Me.cbAutoScale)
        Me.panel2.Controls.Add(Me.cmbPRLevel)
        Me.panel2.Controls.Add(Me.bApplySplitter)
        Me.panel2.Location = New System.Drawing.Point(201, 117)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(203, 80)
        Me.panel2.TabIndex = 25
        '
        'cbDontStartOnBattery
        '
        Me.cbDontStartOnBattery.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbDontStartOnBattery.AutoSize = True
        Me.cbDontStartOnBattery.Location = New System.Drawing.Point(109, 2)
        Me.cbDontStartOnBattery.Name = "cbDontStartOnBattery"
        Me.cbDontStartOnBattery.Size = New System.Drawing.Size(95, 20)
        Me.cbDontStartOnBattery.TabIndex = 13
        Me.cbDontStartOnBattery.Text = "On battery"
        Me.cbDontStartOnBattery.UseVisualStyleBackColor = True
        AddHandler Me.cbDontStartOnBattery.CheckedChanged, AddressOf Me.cbDontStartOnBattery_CheckedChanged
        '
        'bCancelJobs
        '
        Me.bCancelJobs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bCancelJobs.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.bCancelJobs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bCancelJobs.Location = New System.Drawing.Point(11, 241)
        Me.bCancelJobs.Name = "bCancelJobs"
        Me.bCancelJobs.Size = New System.Drawing.Size(93, 26)
        Me.bCancelJobs.TabIndex = 10
        Me.bCancelJobs.Text = "Cancel all jobs"
        Me.bCancelJobs.UseVisualStyleBackColor = True
        AddHandler Me.bCancelJobs.Click, AddressOf Me.bCancelJobs_Click
        '
        'tabControl1
        '
        Me.tabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabControl1.Controls.Add(Me.tabPageConnection)
        Me.tabControl1.Controls.Add(Me.tabPagePrinterSetup)
        Me.tabControl1.Controls.Add(Me.tabPageAutomation)
        Me.tabControl1.Location = New System.Drawing.Point(6, 147)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(199, 229)
        Me.tabControl1.TabIndex = 10
        '
        'tabPageConnection
        '
        Me.tabPageConnection.BackColor = System.Drawing.SystemColors.Control
        Me.tabPageConnection.Controls.Add(Me.cmbSplitterTypePIPE)
        Me.tabPageConnection.Controls.Add(Me.cmbAttributePIPE)
        Me.tabPageConnection.Controls.Add(Me.cmbPIPEType)
        Me.tabPageConnection.Controls.Add(Me.lblPIPETydList)
        Me.tabPageConnection.Controls.Add(Me.tbPIPEPrinterList)
        Me.tabPageConnection.Controls.Add(Me.lblPIPEPrList)
        Me.tabPageConnection.Controls.Add(Me.cmbSplitterType)
        Me.tabPageConnection.Controls.Add(Me.lblPrinterList)
        Me.tabPageConnection.Controls.Add(Me.lblSplitterType)
        Me.tabPageConnection.Controls.Add(Me.lblPrinterPort)
        Me.tabPageConnection.Location = New System.Drawing.Point(10, 26)
        Me.tabPageConnection.Name = "tabPageConnection"
        Me.tabPageConnection.Padding = New System.Windows.Forms.Padding(8)
        Me.tabPageConnection.Size = New System.Drawing.Size(187, 19)
        Me.tabPageConnection.TabIndex = 6
        Me.tabPageConnection.Text = "Connection"
        '
        'cmbSplitterTypePIPE
        '
        Me.cmbSplitterTypePIPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSplitterTypePIPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSplitterTypePIPE.FormattingEnabled = True
        Me.cmbSplitterTypePIPE.Items.AddRange(New Object() {"Blank", "Start printing with blank page.", "End printing with blank page.", "Start and end with blank pages.", "", ""})
        Me.cmbSplitterTypePIPE.Location = New System.Drawing.Point(14, 235)
        Me.cmbSplitterTypePIPE.Name = "cmbSplitterTypePIPE"
        Me.cmbSplitterTypePIPE.Size = New System.Drawing.Size(161, 23)
        Me.cmbSplitterTypePIPE.TabIndex = 11
        '
        'cmbAttributePIPE
        '
        Me.cmbAttributePIPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttributePIPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAttributePIPE.FormattingEnabled = True
        Me.cmbAttributePIPE.Items.AddRange(New Object() {"Blank"})
        Me.cmbAttributePIPE.Location = New System.Drawing.Point(15, 184)
        Me.cmbAttributePIPE.Name = "cmbAttributePIPE"
        Me.cmbAttributePIPE.Size = New System.Drawing.Size(161, 24)
        Me.cmbAttributePIPE.TabIndex = 12
        '
        'cmbPIPEType
        '
        Me.cmbPIPEType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPIPEType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPIPEType.FormattingEnabled = True
        Me.cmbPIPEType.Items.AddRange(New Object() {"Server", "Client", "Server & Client", "USB", "Foreground NT Service", "Background NT Service"})
        Me.cmbPIPEType.Location = New System.Drawing.Point(15, 133)
        Me.cmbPIPEType.Name = "cmbPIPEType"
        Me.cmbPIPEType.Size = New System.Drawing.Size(159, 24)
        Me.cmbPIPEType.TabIndex = 10
        '
        'lblPIPETydList
        '
        Me.lblPIPETydList.AutoSize = True
        Me.lblPIPETydList.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblPIPETydList.Location = New System.Drawing.Point(14, 218)
        Me.lblPIPETydList.Name = "lblPIPETydList"
        Me.lblPIPETydList.Size = New System.Drawing.Size(55, 17)
        Me.lblPIPETydList.TabIndex = 12
        Me.lblPIPETydList.Text = "Splitter:"
        '
        'tbPIPEPrinterList
        '
        Me.tbPIPEPrinterList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbPIPEPrinterList.FormattingEnabled = True
        Me.tbPIPEPrinterList.Items.AddRange(New Object() {"LPT1", "USB001", "PRINTER01"})
        Me.tbPIPEPrinterList.Location = New System.Drawing.Point(9, 31)
        Me.tbPIPEPrinterList.Name = "tbPIPEPrinterList"
        Me.tbPIPEPrinterList.Size = New System.Drawing.Size(162, 25)
        Me.tbPIPEPrinterList.TabIndex = 6
        Me.tbPIPEPrinterList.Text = "LPT1"
        AddHandler Me.tbPIPEPrinterList.TextChanged, AddressOf Me.tbPIPEPrinterList_TextChanged
        AddHandler Me.tbPIPEPrinterList.Validating, AddressOf Me.tbPIPEPrinterList_Validating
        '
        'lblPIPEPrList
        '
        Me.lblPIPEPrList.AutoSize = True
        Me.lblPIPEPrList.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblPIPEPrList.Location = New System.Drawing.Point(10, 168)
        Me.lblPIPEPrList.Name = "lblPIPEPrList"
        Me.lblPIPEPrList.Size = New System.Drawing.Size(72, 16)
        Me.lblPIPEPrList.TabIndex = 10
        Me.lblPIPEPrList.Text = "Attributes:"
        '
        'cmbSplitterType
        '
        Me.cmbSplitterType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSplitterType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSplitterType.FormattingEnabled = True
        Me.cmbSplitterType.Items.AddRange(New Object() {"Do not create splitter", "Create always", "Create for each job"})
        Me.cmbSplitterType.Location = New System.Drawing.Point(11, 86)
        Me.cmbSplitterType.Name = "cmbSplitterType"
        Me.cmbSplitterType.Size = New System.Drawing.Size(160, 28)
        Me.cmbSplitterType.TabIndex = 5
        '
        'lblPrinterList
        '
        Me.lblPrinterList.AutoSize = True
        Me.lblPrinterList.Location = New System.Drawing.Point(11, 120)
        Me.lblPrinterList.Name = "lblPrinterList"
        Me.lblPrinterList.Size = New System.Drawing.Size(43, 20)
        Me.lblPrinterList.TabIndex = 8
        Me.lblPrinterList.Text = "Type:"
        '
        'lblSplitterType
        '
        Me.lblSplitterType.AutoSize = True
        Me.lblSplitterType.Location = New System.Drawing.Point(10, 67)
        Me.lblSplitterType.Name = "lblSplitterType"
        Me.lblSplitterType.Size = New System.Drawing.Size(71, 18)
        Me.lblSplitterType.TabIndex = 6
        Me.lblSplitterType.Text = ""
        '
        'lblPrinterPort
        '
        Me.lblPrinterPort.AutoSize = True
        Me.lblPrinterPort.Location = New System.Drawing.Point(13, 18)
        Me.lblPrinterPort.Name = "lblPrinterPort"
        Me.lblPrinterPort.Size = New System.Drawing.Size(70, 16)
        Me.lblPrinterPort.TabIndex = 7
        Me.lblPrinterPort.Text = ""
        '
        'tabPagePrinterSetup
        '
        Me.tabPagePrinterSetup.BackColor = System.Drawing.SystemColors.Control
        Me.tabPagePrinterSetup.Controls.Add(Me.cbAutoFitPage)
        Me.tabPagePrinterSetup.Controls.Add(Me.cmbPrinterSplitter)
        Me.tabPagePrinterSetup.Controls.Add(Me.cbAutoRotate)
        Me.tabPagePrinterSetup.Controls.Add(Me.cbCreateSplitterFile)
        Me.tabPagePrinterSetup.Controls.Add(Me.lblCreateSblFile)
        Me.tabPagePrinterSetup.Controls.Add(Me.cmbAttribute)
        Me.tabPagePrinterSetup.Controls.Add(Me.lblConnectionType)
        Me.tabPagePrinterSetup.Controls.Add(Me.lblPRLevel)
        Me.tabPagePrinterSetup.Controls.Add(Me.lblAutoRotate)
        Me.tabPagePrinterSetup.Location = New System.Drawing.Point(10, 27)
        Me.tabPagePrinterSetup.Name = "tabPagePrinterSetup"
        Me.tabPagePrinterSetup.Padding = New System.Windows.Forms.Padding(6)
        Me.tabPagePrinterSetup.Size = New System.Drawing.Size(190, 118)
        Me.tabPagePrinterSetup.TabIndex = 5
        Me.tabPagePrinterSetup.Text = ""
        '
        'cbAutoFitPage
        '
        Me.cbAutoFitPage.AutoSize = True
        Me.cbAutoFitPage.Location = New System.Drawing.Point(12, 20)
        Me.cbAutoFitPage.Name = "cbAutoFitPage"
        Me.cbAutoFitPage.Size = New System.Drawing.Size(123, 19)
        Me.cbAutoFitPage.TabIndex = 8
        Me.cbAutoFitPage.Text = "Fit page on splitter"
        Me.cbAutoFitPage.UseVisualStyleBackColor = True
        '
        'cmbPrinterSplitter
        '
        Me.cmbPrinterSplitter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrinterSplitter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPrinterSplitter.FormattingEnabled = True
        Me.cmbPrinterSplitter.Items.AddRange(New Object() {"", "", "", ""})
        Me.cmbPrinterSplitter.Location = New System.Drawing.Point(14, 212)
        Me.cmbPrinterSplitter.Name = "cmbPrinterSplitter"
        Me.cmbPrinterSplitter.Size = New System.Drawing.Size(161, 25)
        Me.cmbPrinterSplitter.TabIndex = 14
        '
        'cbAutoRotate
        '
        Me.cbAutoRotate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAutoRotate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbAutoRotate.FormattingEnabled = True
        Me.cbAutoRotate.Items.AddRange(New Object() {"Disabled", "90 degree clock wise", "90 degree anti clock wise", "Force landscape", "Force portrait"})
        Me.cbAutoRotate.Location = New System.Drawing.Point(13, 166)
        Me.cbAutoRotate.Name = "cbAutoRotate"
        Me.cbAutoRotate.Size = New System.Drawing.Size(156, 28)
        Me.cbAutoRotate.TabIndex = 10
        '
        'cbCreateSplitterFile
        '
        Me.cbCreateSplitterFile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCreateSplitterFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbCreateSplitterFile.FormattingEnabled = True
        Me.cbCreateSplitterFile.Items.AddRange(New Object() {"Never"})
        Me.cbCreateSplitterFile.Location = New System.Drawing.Point(13, 66)
        Me.cbCreateSplitterFile.Name = "cbCreateSplitterFile"
        Me.cbCreateSplitterFile.Size = New System.Drawing.Size(161, 24)
        Me.cbCreateSplitterFile.TabIndex = 6
        '
        'lblCreateSblFile
        '
        Me.lblCreateSblFile.AutoSize = True
        Me.lblCreateSblFile.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblCreateSblFile.Location = New System.Drawing.Point(13, 203)
        Me.lblCreateSblFile.Name = "lblCreateSblFile"
        Me.lblCreateSblFile.Size = New System.Drawing.Size(59, 16)
        Me.lblCreateSblFile.TabIndex = 14
        Me.lblCreateSblFile.Text = "Splitter:"
        '
        'cmbAttribute
        '
        Me.cmbAttribute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttribute.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAttribute.FormattingEnabled = True
        Me.cmbAttribute.Items.AddRange(New Object() {"Blank", "Colour", "Duplex"})
        Me.cmbAttribute.Location = New System.Drawing.Point(11, 116)
        Me.cmbAttribute.Name = "cmbAttribute"
        Me.cmbAttribute.Size = New System.Drawing.Size(158, 24)
        Me.cmbAttribute.TabIndex = 9
        '
        'lblConnectionType
        '
        Me.lblConnectionType.AutoSize = True
        Me.lblConnectionType.Location = New System.Drawing.Point(13, 148)
        Me.lblConnectionType.Name = "lblConnectionType"
        Me.lblConnectionType.Size = New System.Drawing.Size(43, 16)
        Me.lblConnectionType.TabIndex = 10
        Me.lblConnectionType.Text = "Type:"
        '
        'lblPRLevel
        '
        Me.lblPRLevel.AutoSize = True
        Me.lblPRLevel.Location = New System.Drawing.Point(9, 47)
        Me.lblPRLevel.Name = "lblPRLevel"
        Me.lblPRLevel.Size = New System.Drawing.Size(69, 19)
        Me.lblPRLevel.TabIndex = 2
        Me.lblPRLevel.Text = "Priority:"
        '
        'lblAutoRotate
        '
        Me.lblAutoRotate.AutoSize = True
        Me.lblAutoRotate.Location = New System.Drawing.Point(7, 102)
        Me.lblAutoRotate.Name = "lblAutoRotate"
        Me.lblAutoRotate.Size = New System.Drawing.Size(73, 19)
        Me.lblAutoRotate.TabIndex = 7
        Me.lblAutoRotate.Text = "Rotate:"
        '
        'tabPageAutomation
        '
        Me.tabPageAutomation.BackColor = System.Drawing.SystemColors.Control
        Me.tabPageAutomation.Controls.Add(Me.cbAutoApply)
        Me.tabPageAutomation.Location = New System.Drawing.Point(11, 24)
        Me.tabPageAutomation.Name = "tabPageAutomation"
        Me.tabPageAutomation.Size = New System.Drawing.Size(186, 175)
        Me.tabPageAutomation.TabIndex = 8
        Me.tabPageAutomation.Text = "Splitter"
        '
        'cbAutoApply
        '
        Me.cbAutoApply.AutoSize = True
        Me.cbAutoApply.Checked = True
        Me.cbAutoApply.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbAutoApply.Location = New System.Drawing.Point(12, 19)
        Me.cbAutoApply.Name = "cbAutoApply"
        Me.cbAutoApply.Size = New System.Drawing.Size(165, 25)
        Me.cbAutoApply.TabIndex = 3
        Me.cbAutoApply.Text = "Apply automatically"
        Me.cbAutoApply.UseVisualStyleBackColor = True
        '
        'nudAutoMargine
        '
        Me.nudAutoMargine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudAutoMargine.Location = New System.Drawing.Point(14, 98)
        Me.nudAutoMargine.Maximum = New Decimal(New Integer() {226, 3, 3, 0})
        Me.nudAutoMargine.Minimum = New Decimal(New Integer() {5, 6, 4, 0})
        Me.nudAutoMargine.Name = "nudAutoMargine"
        Me.nudAutoMargine.Size = New System.Drawing.Size(75, 29)
        Me.nudAutoMargine.TabIndex = 6
        Me.nudAutoMargine.Value = New Decimal(New Integer() {2, 6, 2, 0})
        '
        'lblAutoMargine
        '
        Me.lblAutoMargine.AutoSize = True
        Me.lblAutoMargine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAutoMargine.Location = New System.Drawing.Point(10, 76)
        Me.lblAutoMargine.Name = "lblAutoMargine"
        Me.lblAutoMargine.Size = New System.Drawing.Size(65, 17)
        Me.lblAutoMargine.TabIndex = 11
        Me.lblAutoMargine.Text = "Margins:"
        '
        'lblAutoScale
        '
        Me.lblAutoScale.AutoSize = True
        Me.lblAutoScale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAutoScale.Location = New System.Drawing.Point(11, 32)
        Me.lblAutoScale.Name = "lblAutoScale"
        Me.lblAutoScale.Size = New System.Drawing.Size(79, 17)
        Me.lblAutoScale.TabIndex = 4
        Me.lblAutoScale.Text = "Autoscale:"
        '
        'cbAutoScale
        '
        Me.cbAutoScale.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAutoScale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbAutoScale.FormattingEnabled = True
        Me.cbAutoScale.Items.AddRange(New Object() {"Disabled", "Enabled", "Proportional"})
        Me.cbAutoScale.Location = New System.Drawing.Point(93, 100)
        Me.cbAutoScale.Name = "cbAutoScale"
        Me.cbAutoScale.Size = New System.Drawing.Size(101, 25)
        Me.cbAutoScale.TabIndex = 9
        AddHandler Me.cbAutoScale.MouseHover, AddressOf Me.cbAutoScale_MouseHover
        '
        'cmbPRLevel
        '
        Me.cmbPRLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPRLevel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPRLevel.FormattingEnabled = True
        Me.cmbPRLevel.Location = New System.Drawing.Point(14, 45)
        Me.cmbPRLevel.Name = "cmbPRLevel"
        Me.cmbPRLevel.Size = New System.Drawing.Size(178, 25)
        Me.cmbPRLevel.TabIndex = 5
        '
        'bApplySplitter
        '
        Me.bApplySplitter.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.bApplySplitter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bApplySplitter.Image = Global.My.Resources.Resources.d47ILTqmNvs
        Me.bApplySplitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bApplySplitter.Location = New System.Drawing.Point(130, 15)
        Me.bApplySplitter.Name = "bApplySplitter"
        Me.bApplySplitter.Size = New System.Drawing.Size(62, 29)
        Me.bApplySplitter.TabIndex = 3
        Me.bApplySplitter.Text = ""
        Me.bApplySplitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bApplySplitter.UseVisualStyleBackColor = True
        AddHandler Me.bApplySplitter.Click, AddressOf Me.bApplySplitter_Click
        '
        'imageButton1
        '
        Me.imageButton1.BaseImage = Global.My.Resources.Resources.sgoILi69Li5
        Me.imageButton1.Location = New System.Drawing.Point(116, 36)
        Me.imageButton1.Name = "imageButton1"
        Me.imageButton1.Size = New System.Drawing.Size(67, 65)
        Me.imageButton1.TabIndex = 16
        Me.imageButton1.ToolTipText = ""
        AddHandler Me.imageButton1.Click, AddressOf Me.imageButton1_Click
        '
        'imageButton2
        '
        Me.imageButton2.BaseImage = Global.My.Resources.Resources.dbjIZPiIoBf
        Me.imageButton2.Location = New System.Drawing.Point(255, 33)
        Me.imageButton2.Name = "imageButton2"
        Me.imageButton2.Size = New System.Drawing.Size(68, 64)
        Me.imageButton2.TabIndex = 17
        Me.imageButton2.ToolTipText = ""
        AddHandler Me.imageButton2.Click, AddressOf Me.imageButton2_Click
        '
        'button1
        '
        Me.button1.FlatAppearance.BorderSize = 3
        Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button1.Image = Global.My.Resources.Resources.Q8gILKsgYEu
        Me.button1.Location = New System.Drawing.Point(39, 95)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(68, 21)
        Me.button1.TabIndex = 19
        Me.button1.UseVisualStyleBackColor = True
        AddHandler Me.button1.Click, AddressOf Me.button1_Click
        '
        'button2
        '
        Me.button2.FlatAppearance.BorderSize = 7
        Me.button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button2.Image = Global.My.Resources.Resources.Q8gILKsgYEu
        Me.button2.Location = New System.Drawing.Point(200, 97)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(70, 21)
        Me.button2.TabIndex = 13
        Me.button2.UseVisualStyleBackColor = True
        AddHandler Me.button2.Click, AddressOf Me.button2_Click
        '
        'button3
        '
        Me.button3.Enabled = False
        Me.button3.FlatAppearance.BorderSize = 3
        Me.button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button3.Image = Global.My.Resources.Resources.KEgIZ4dHVN5
        Me.button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.button3.Location = New System.Drawing.Point(136, 68)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(68, 30)
        Me.button3.TabIndex = 8
        Me.button3.Text = ""
        Me.button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.button3.UseVisualStyleBackColor = True
        AddHandler Me.button3.Click, AddressOf Me.button3_Click
        '
        'button4
        '
        Me.button4.Enabled = False
        Me.button4.FlatAppearance.BorderSize = 5
        Me.button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button4.Image = Global.My.Resources.Resources.BnQIL0X6knB
        Me.button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.button4.Location = New System.Drawing.Point(134, 35)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(71, 34)
        Me.button4.TabIndex = 8
        Me.button4.Text = ""
        Me.button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.button4.UseVisualStyleBackColor = True
        AddHandler Me.button4.Click, AddressOf Me.button4_Click
        '
        'cmsCurrentJobsPath
        '
        Me.cmsCurrentJobsPath.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miOpenCurrentSpoolFolder_context})
        Me.cmsCurrentJobsPath.Name = "cmsCurrentJobsPath"
        Me.cmsCurrentJobsPath.Size = New System.Drawing.Size(203, 34)
        '
        'miOpenCurrentSpoolFolder_context
        '
        Me.miOpenCurrentSpoolFolder_context.Name = "miOpenCurrentSpoolFolder_context"
        Me.miOpenCurrentSpoolFolder_context.Size = New System.Drawing.Size(200, 29)
        Me.miOpenCurrentSpoolFolder_context.Text = "Open in explorer"
        AddHandler Me.miOpenCurrentSpoolFolder_context.Click, AddressOf Me.miOpenCurrentSpoolFolder_context_Click
        '
        'cmsServerImage
        '
        Me.cmsServerImage.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miClearServerImage, Me.miSaveServerImageAs})
        Me.cmsServerImage.Name = "cmsServerImage"
        Me.cmsServerImage.Size = New System.Drawing.Size(201, 54)
        '
        'miClearServerImage
        '
        Me.miClearServerImage.Name = "miClearServerImage"
        Me.miClearServerImage.Size = New System.Drawing.Size(203, 27)
        Me.miClearServerImage.Text = "Clear image"
        AddHandler Me.miClearServerImage.Click, AddressOf Me.miClearServerImage_Click
        '
        'miSaveServerImageAs
        '
        Me.miSaveServerImageAs.Name = "miSaveServerImageAs"
        Me.miSaveServerImageAs.Size = New System.Drawing.Size(199, 26)
        Me.miSaveServerImageAs.Text = "Save image as"
        AddHandler Me.miSaveServerImageAs.Click, AddressOf Me.miSaveServerImageAs_Click
        '
        'ofdDialog
        '
        Me.ofdDialog.FileName = "OpenFileDialog1"
        '
        'logger
        '
        Me.logger.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.logger.Location = New System.Drawing.Point(2, 36)
        Me.logger.Name = "logger"
        Me.logger.Size = New System.Drawing.Size(73, 80)
        Me.logger.TabIndex = 33
        '
        'textbox1new_startup
        '
        Me.textbox1new_startup.Location = New System.Drawing.Point(51, 38)
        Me.textbox1new_startup.Name = "textbox1new_startup"
        Me.textbox1new_startup.Size = New System.Drawing.Size(6, 80)
        Me.textbox1new_startup.TabIndex = 25
        '
        'textbox1new
        '
        Me.textbox1new.Location = New System.Drawing.Point(185, 38)
        Me.textbox1new.Name = "textbox1new"
        Me.textbox1new.Size = New System.Drawing.Size(7, 79)
        Me.textbox1new.TabIndex = 20
        '
        'tbPrintToDefaultFolderSBL
        '
        Me.tbPrintToDefaultFolderSBL.Location = New System.Drawing.Point(148, 34)
        Me.tbPrintToDefaultFolderSBL.Name = "tbPrintToDefaultFolderSBL"
        Me.tbPrintToDefaultFolderSBL.Size = New System.Drawing.Size(5, 78)
        Me.tbPrintToDefaultFolderSBL.TabIndex = 19
        '
        'tbPrintToDefaultFolderSPL
        '
        Me.tbPrintToDefaultFolderSPL.Location = New System.Drawing.Point(200, 32)
        Me.tbPrintToDefaultFolderSPL.Name = "tbPrintToDefaultFolderSPL"
        Me.tbPrintToDefaultFolderSPL.Size = New System.Drawing.Size(5, 77)
        Me.tbPrintToDefaultFolderSPL.TabIndex = 13
        '
        'bSpoolFolder
        '
        Me.bSpoolFolder.BaseImage = Global.My.Resources.Resources.GNYILnrbqr1
        Me.bSpoolFolder.Location = New System.Drawing.Point(6, 34)
        Me.bSpoolFolder.Name = "bSpoolFolder"
        Me.bSpoolFolder.Size = New System.Drawing.Size(66, 61)
        Me.bSpoolFolder.TabIndex = 8
        Me.bSpoolFolder.ToolTipText = ""
        AddHandler Me.bSpoolFolder.Click, AddressOf Me.bSpoolFolder_Click
        '
        'bCurrentJobsPath
        '
        Me.bCurrentJobsPath.BaseImage = Global.My.Resources.Resources.JQCILSSVYDo
        Me.bCurrentJobsPath.Location = New System.Drawing.Point(70, 36)
        Me.bCurrentJobsPath.Name = "bCurrentJobsPath"
        Me.bCurrentJobsPath.Size = New System.Drawing.Size(71, 64)
        Me.bCurrentJobsPath.TabIndex = 9
        Me.bCurrentJobsPath.ToolTipText = ""
        AddHandler Me.bCurrentJobsPath.Click, AddressOf Me.bCurrentJobsPath_Click
        '
        'bDeleteSBL
        '
        Me.bDeleteSBL.BaseImage = Global.My.Resources.Resources.dSsILyHUOPr
        Me.bDeleteSBL.Location = New System.Drawing.Point(204, 36)
        Me.bDeleteSBL.Name = "bDeleteSBL"
        Me.bDeleteSBL.Size = New System.Drawing.Size(69, 65)
        Me.bDeleteSBL.TabIndex = 14
        Me.bDeleteSBL.ToolTipText = ""
        AddHandler Me.bDeleteSBL.Click, AddressOf Me.bDeleteSBL_Click
        '
        'bDeleteSPL
        '
        Me.bDeleteSPL.BaseImage = Global.My.Resources.Resources.mBHIL2FgDD0
        Me.bDeleteSPL.Location = New System.Drawing.Point(82, 38)
        Me.bDeleteSPL.Name = "bDeleteSPL"
        Me.bDeleteSPL.Size = New System.Drawing.Size(70, 60)
        Me.bDeleteSPL.TabIndex = 15
        Me.bDeleteSPL.ToolTipText = ""
        AddHandler Me.bDeleteSPL.Click, AddressOf Me.bDeleteSPL_Click
        '
        'bClientColor
        '
        Me.bClientColor.BaseImage = Global.My.Resources.Resources.I8QILJBNPwr
        Me.bClientColor.Location = New System.Drawing.Point(14, 37)
        Me.bClientColor.Name = "bClientColor"
        Me.bClientColor.Size = New System.Drawing.Size(71, 60)
        Me.bClientColor.TabIndex = 16
        Me.bClientColor.ToolTipText = ""
        AddHandler Me.bClientColor.Click, AddressOf Me.bClientColor_Click
        '
        'bClientImage
        '
        Me.bClientImage.BaseImage = Global.My.Resources.Resources.n1TIL5VwDnX
        Me.bClientImage.Location = New System.Drawing.Point(53, 40)
        Me.bClientImage.Name = "bClientImage"
        Me.bClientImage.Size = New System.Drawing.Size(68, 64)
        Me.bClientImage.TabIndex = 20
        Me.bClientImage.ToolTipText = ""
        AddHandler Me.bClientImage.Click, AddressOf Me.bClientImage_Click
        '
        'bServerColor
        '
        Me.bServerColor.BaseImage = Global.My.Resources.Resources.YBeILcNV9GC
        Me.bServerColor.Location = New System.Drawing.Point(158, 39)
        Me.bServerColor.Name = "bServerColor"
        Me.bServerColor.Size = New System.Drawing.Size(73, 62)
        Me.bServerColor.TabIndex = 19
        Me.bServerColor.ToolTipText = ""
        AddHandler Me.bServerColor.Click, AddressOf Me.bServerColor_Click
        '
        'bServerImage
        '
        Me.bServerImage.BaseImage = Global.My.Resources.Resources.UiQILf0cvkP
        Me.bServerImage.Location = New System.Drawing.Point(237, 38)
        Me.bServerImage.Name = "bServerImage"
        Me.bServerImage.Size = New System.Drawing.Size(67, 63)
        Me.bServerImage.TabIndex = 17
        Me.bServerImage.ToolTipText = ""
        AddHandler Me.bServerImage.Click, AddressOf Me.bServerImage_Click
        '
        'lblJobsCommand
        '
        Me.lblJobsCommand.BaseImage = Global.My.Resources.Resources.W5XILrc72l2
        Me.lblJobsCommand.Location = New System.Drawing.Point(206, 37)
        Me.lblJobsCommand.Name = "lblJobsCommand"
        Me.lblJobsCommand.Size = New System.Drawing.Size(70, 65)
        Me.lblJobsCommand.TabIndex = 20
        Me.lblJobsCommand.ToolTipText = ""
        AddHandler Me.lblJobsCommand.Click, AddressOf Me.lblJobsCommand_Click
        '
        'cxmenu
        '
        Me.cxmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToClipBoardToolStripMenuItem, Me.SelectAllToolStripMenuItem})
        Me.cxmenu.Name = "cxmenu"
        Me.cxmenu.Size = New System.Drawing.Size(146, 57)
        '
        'CopyToClipBoardToolStripMenuItem
        '
        Me.CopyToClipBoardToolStripMenuItem.Name = "CopyToClipBoardToolStripMenuItem"
        Me.CopyToClipBoardToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.CopyToClipBoardToolStripMenuItem.Text = "Copy"
        AddHandler Me.CopyToClipBoardToolStripMenuItem.Click, AddressOf Me.CopyToClipBoardToolStripMenuItem_Click
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(138, 26)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        AddHandler Me.SelectAllToolStripMenuItem.Click, AddressOf Me.SelectAllToolStripMenuItem_Click
        '
        'labelHeader
        '
        Me.labelHeader.AutoSize = True
        Me.labelHeader.BackColor = System.Drawing.Color.White
        Me.labelHeader.Font = New System.Drawing.Font("SimHei", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(4, Byte))
        Me.labelHeader.ForeColor = System.Drawing.Color.DarkGray
        Me.labelHeader.Location = New System.Drawing.Point(190, 13)
        Me.labelHeader.Name = "labelHeader"
        Me.labelHeader.Size = New System.Drawing.Size(148, 42)
        Me.labelHeader.TabIndex = 35
        Me.labelHeader.Text = "Jobs"
        Me.labelHeader.AllowDrop = True
        AddHandler Me.labelHeader.DragDrop, AddressOf Me.labelHeader_DragDrop
        AddHandler Me.labelHeader.DragEnter, AddressOf Me.labelHeader_DragEnter
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(210, 91)
        Me.Controls.Add(Me.labelHeader)
        Me.Controls.Add(Me.imageButton1)
        Me.Controls.Add(Me.imageButton2)
        Me.Controls.Add(Me.lblJobsCommand)
        Me.Controls.Add(Me.bServerImage)
        Me.Controls.Add(Me.bServerColor)
        Me.Controls.Add(Me.bClientImage)
        Me.Controls.Add(Me.bClientColor)
        Me.Controls.Add(Me.bDeleteSPL)
        Me.Controls.Add(Me.bDeleteSBL)
        Me.Controls.Add(Me.bCurrentJobsPath)
        Me.Controls.Add(Me.bSpoolFolder)
        Me.Controls.Add(Me.textbox1new_startup)
        Me.Controls.Add(Me.textbox1new)
        Me.Controls.Add(Me.tbPrintToDefaultFolderSBL)
        Me.Controls.Add(Me.tbPrintToDefaultFolderSPL)
        Me.Controls.Add(Me.panel2)
        Me.Controls.Add(Me.lvJobs)
        Me.Controls.Add(Me.statusJobs)
        Me.Controls.Add(Me.panel1startup)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.button3)
        Me.Controls.Add(Me.button4)
        Me.Controls.Add(Me.logger)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 1)
        Me.MinimumSize = New System.Drawing.Size(27, 34)
        Me.Name = "JobConfig"
        Me.Text = "Jobs configuration"
        AddHandler Me.FormClosing, AddressOf Me.JobConfig_FormClosing
        AddHandler Me.FormClosed, AddressOf Me.JobConfig_FormClosed
        AddHandler Me.Load, AddressOf Me.JobConfig_Load
        Me.Controls.SetChildIndex(Me.logger, 5)
        Me.Controls.SetChildIndex(Me.button4, 6)
        Me.Controls.SetChildIndex(Me.button3, 4)
        Me.Controls.SetChildIndex(Me.button2, 4)
        Me.Controls.SetChildIndex(Me.button1, 1)
        Me.Controls.SetChildIndex(Me.panel1startup, 4)
        Me.Controls.SetChildIndex(Me.statusJobs, 2)
        Me.Controls.SetChildIndex(Me.lvJobs, 6)
        Me.Controls.SetChildIndex(Me.panel2, 4)
        Me.Controls.SetChildIndex(Me.tbPrintToDefaultFolderSPL, 4)
        Me.Controls.SetChildIndex(Me.tbPrintToDefaultFolderSBL, 4)
        Me.Controls.SetChildIndex(Me.textbox1new, 4)
        Me.Controls.SetChildIndex(Me.textbox1new_startup, 5)
        Me.Controls.SetChildIndex(Me.bSpoolFolder, 6)
        Me.Controls.SetChildIndex(Me.bCurrentJobsPath, 6)
        Me.Controls.SetChildIndex(Me.bDeleteSBL, 3)
        Me.Controls.SetChildIndex(Me.bDeleteSPL, 7)
        Me.Controls.SetChildIndex(Me.bClientColor, 2)
        Me.Controls.SetChildIndex(Me.bClientImage, 6)
        Me.Controls.SetChildIndex(Me.bServerColor, 6)
        Me.Controls.SetChildIndex(Me.bServerImage, 2)
        Me.Controls.SetChildIndex(Me.lblJobsCommand, 2)
        Me.Controls.SetChildIndex(Me.imageButton2, 3)
        Me.Controls.SetChildIndex(Me.imageButton1, 5)
        Me.Controls.SetChildIndex(Me.labelHeader, 1)
        Me.panel1startup.ResumeLayout(False)
        Me.panel1startup.PerformLayout()
        Me.statusJobs.ResumeLayout(False)
        Me.statusJobs.PerformLayout()
        Me.cmsJobs.ResumeLayout(False)
        Me.panel2.ResumeLayout(False)
        Me.panel2.PerformLayout()
        Me.tabControl1.ResumeLayout(False)
        Me.tabPageConnection.ResumeLayout(False)
        Me.tabPageConnection.PerformLayout()
        Me.tabPagePrinterSetup.ResumeLayout(False)
        Me.tabPagePrinterSetup.PerformLayout()
        Me.tabPageAutomation.ResumeLayout(False)
        Me.tabPageAutomation.PerformLayout()
        CType(Me.nudAutoMargine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsCurrentJobsPath.ResumeLayout(False)
        Me.cmsServerImage.ResumeLayout(False)
        Me.cxmenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
