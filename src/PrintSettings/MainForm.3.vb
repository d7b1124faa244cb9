Namespace PrintSettings
Partial Public Class MainForm
    Inherits BaseForm

    Private Sub InitializeComponent12()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ctrlPrintSelect = New System.Windows.Forms.CheckBox
        Me.pnlFilter = New System.Windows.Forms.Panel
        Me.ctrlPrintUnselect = New System.Windows.Forms.CheckBox
        Me.ssResult = New System.Windows.Forms.StatusStrip
        Me.pbResult = New System.Windows.Forms.ToolStripProgressBar
        Me.lblResult = New System.Windows.Forms.ToolStripStatusLabel
        Me.lvwData = New System.Windows.Forms.ListView
        Me.chrFileName = New System.Windows.Forms.ColumnHeader
        Me.chrFileTitle = New System.Windows.Forms.ColumnHeader
        Me.chrFileSubject = New System.Windows.Forms.ColumnHeader
        Me.chrFileDate = New System.Windows.Forms.ColumnHeader
        Me.chrFileDesc = New System.Windows.Forms.ColumnHeader
        Me.chrFileProp = New System.Windows.Forms.ColumnHeader
        Me.chrSignature = New System.Windows.Forms.ColumnHeader
        Me.romFiles = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuViewFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCnvFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditFile = New System.Windows.Forms.ToolStripMenuItem
        Me.pnlPrintAttr = New System.Windows.Forms.Panel
        Me.ctrlAllowCmt = New System.Windows.Forms.CheckBox
        Me.ctrlPrintDlg = New System.Windows.Forms.Button
        Me.tbsPrintAttr = New System.Windows.Forms.TabControl
        Me.tbpRemindSet = New System.Windows.Forms.TabPage
        Me.ctrlRemindEnd = New System.Windows.Forms.ComboBox
        Me.ctrlRemindTimes = New System.Windows.Forms.ComboBox
        Me.ctrlPrintRepeat = New System.Windows.Forms.ComboBox
        Me.CaptionLabel14 = New System.Windows.Forms.Label
        Me.ctrlRemindInterval = New System.Windows.Forms.ComboBox
        Me.CaptionLabel10 = New System.Windows.Forms.Label
        Me.ctrlPrintType = New System.Windows.Forms.ComboBox
        Me.CaptionLabel4 = New System.Windows.Forms.Label
        Me.ctrlTimesInt = New System.Windows.Forms.Label
        Me.CaptionLabel3 = New System.Windows.Forms.Label
        Me.tbpOtherSet = New System.Windows.Forms.TabPage
        Me.ctrlAutoDelete = New System.Windows.Forms.CheckBox
        Me.ctrlTimeEnd = New System.Windows.Forms.ComboBox
        Me.ctrlTimeBegin = New System.Windows.Forms.ComboBox
        Me.ctrlPrintInterval = New System.Windows.Forms.ComboBox
        Me.CaptionLabel6 = New System.Windows.Forms.Label
        Me.ctrlPrintMode = New System.Windows.Forms.ComboBox
        Me.CaptionLabel7 = New System.Windows.Forms.Label
        Me.CaptionLabel2 = New System.Windows.Forms.Label
        Me.CaptionLabel9 = New System.Windows.Forms.Label
        Me.tbpAdvancedSet = New System.Windows.Forms.TabPage
        Me.ctrlAdvancedOption = New System.Windows.Forms.CheckBox
        Me.ctrlInterval = New System.Windows.Forms.NumericUpDown
        Me.CaptionLabel8 = New System.Windows.Forms.Label
        Me.CaptionLabel5 = New System.Windows.Forms.Label
        Me.ctrlPrinter = New System.Windows.Forms.ComboBox
        Me.ctrlOrient = New System.Windows.Forms.ComboBox
        Me.btnPrinterConfig = New System.Windows.Forms.Button
        Me.btnDeselectAll = New ImageButton
        Me.btnSelectAll = New ImageButton
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.btnEditFolder = New System.Windows.Forms.Button
        Me.btnEditFile = New System.Windows.Forms.Button
        Me.cmnuFileList = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuRemove = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuTasks = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuAddMsgFile = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuAddExcelFile = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.w1 = New Divider(Me.components)
        Me.w2 = New Divider(Me.components)
        Me.w3 = New Divider(Me.components)
        Me.w4 = New Divider(Me.components)
        Me.btnStopAll = New ImageButton
        Me.btnStopOne = New ImageButton
        Me.btnStartAll = New ImageButton
        Me.btnStartOne = New ImageButton
        Me.btnPrintPreview = New ImageButton
        Me.Btn_Wait = New ImageButton
        Me.btnPrint = New ImageButton
        Me.btnRefresh = New ImageButton
        Me.btnPrintAuth = New ImageButton
        Me.romAllList = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuDisplayAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDeleteAll = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel4 = New System.Windows.Forms.Label
        Me.pnlFilter.SuspendLayout()
        Me.ssResult.SuspendLayout()
        Me.romFiles.SuspendLayout()
        Me.pnlPrintAttr.SuspendLayout()
        Me.tbsPrintAttr.SuspendLayout()
        Me.tbpRemindSet.SuspendLayout()
        Me.tbpOtherSet.SuspendLayout()
        Me.tbpAdvancedSet.SuspendLayout()
        CType(Me.ctrlInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmnuFileList.SuspendLayout()
        Me.cmnuTasks.SuspendLayout()
        Me.romAllList.SuspendLayout()
        Me.SuspendLayout()
        '
        'ctrlPrintSelect
        '
        Me.ctrlPrintSelect.AutoSize = True
        Me.ctrlPrintSelect.Location = New System.Drawing.Point(2, 18)
        Me.ctrlPrintSelect.Name = "ctrlPrintSelect"
        Me.ctrlPrintSelect.Size = New System.Drawing.Size(79, 20)
        Me.ctrlPrintSelect.TabIndex = 4
        Me.ctrlPrintSelect.Text = "序/批量处理"
        Me.ctrlPrintSelect.UseVisualStyleBackColor = True
        '
        'pnlFilter
        '
        Me.pnlFilter.Controls.Add(Me.ctrlPrintUnselect)
        Me.pnlFilter.Controls.Add(Me.ctrlPrintSelect)
        Me.pnlFilter.Location = New System.Drawing.Point(52, 34)
        Me.pnlFilter.Name = "pnlFilter"
        Me.pnlFilter.Size = New System.Drawing.Size(76, 80)
        Me.pnlFilter.TabIndex = 12
        '
        'ctrlPrintUnselect
        '
        Me.ctrlPrintUnselect.AutoSize = True
        Me.ctrlPrintUnselect.Location = New System.Drawing.Point(3, 40)
        Me.ctrlPrintUnselect.Name = "ctrlPrintUnselect"
        Me.ctrlPrintUnselect.Size = New System.Drawing.Size(78, 21)
        Me.ctrlPrintUnselect.TabIndex = 2
        Me.ctrlPrintUnselect.Text = "联机处理"
        Me.ctrlPrintUnselect.UseVisualStyleBackColor = True
        AddHandler ctrlPrintUnselect.CheckedChanged, AddressOf ctrlPrintUnselect_CheckedChanged
        '
        'ssResult
        '
        Me.ssResult.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.pbResult, Me.lblResult})
        Me.ssResult.Location = New System.Drawing.Point(5, 10)
        Me.ssResult.Name = "ssResult"
        Me.ssResult.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ssResult.Size = New System.Drawing.Size(121, 29)
        Me.ssResult.SizingGrip = False
        Me.ssResult.TabIndex = 10
        Me.ssResult.Text = "StatusStrip1"
        '
        'pbResult
        '
        Me.pbResult.Name = "pbResult"
        Me.pbResult.Size = New System.Drawing.Size(205, 23)
        '
        'lblResult
        '
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(70, 20)
        Me.lblResult.Text = "停止打印："
        '
        'lvwData
        '
        Me.lvwData.AllowDrop = True
        Me.lvwData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwData.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvwData.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chrFileName, Me.chrFileTitle, Me.chrFileSubject, Me.chrFileDate, Me.chrFileDesc, Me.chrFileProp, Me.chrSignature})
        Me.lvwData.ContextMenuStrip = Me.romFiles
        Me.lvwData.FullRowSelect = True
        Me.lvwData.Location = New System.Drawing.Point(9, 115)
        Me.lvwData.Name = "lvwData"
        Me.lvwData.Size = New System.Drawing.Size(164, 26)
        Me.lvwData.TabIndex = 20
        Me.lvwData.UseCompatibleStateImageBehavior = False
        Me.lvwData.View = System.Windows.Forms.View.Details
        AddHandler lvwData.ColumnClick, AddressOf lvwData_ColumnClick
        AddHandler lvwData.ItemDrag, AddressOf lvwData_ItemDrag
        AddHandler lvwData.SelectedIndexChanged, AddressOf lvwData_SelectedIndexChanged
        AddHandler lvwData.DragDrop, AddressOf lvwData_DragDrop
        AddHandler lvwData.DragEnter, AddressOf lvwData_DragEnter
        AddHandler lvwData.DragOver, AddressOf lvwData_DragOver
        AddHandler lvwData.DragLeave, AddressOf lvwData_DragLeave
        AddHandler lvwData.KeyDown, AddressOf lvwData_KeyDown
        AddHandler lvwData.Resize, AddressOf lvwData_Resize
        '
        'chrFileName
        '
        Me.chrFileName.Text = "文件名"
        Me.chrFileName.Width = 121
        '
        'chrFileTitle
        '
        Me.chrFileTitle.Text = "文件标题"
        Me.chrFileTitle.Width = 172
        '
        'chrFileSubject
        '
        Me.chrFileSubject.Text = "主题"
        Me.chrFileSubject.Width = 72
        '
        'chrFileDate
        '
        Me.chrFileDate.Text = "制/修订日期"
        Me.chrFileDate.Width = 104
        '
        'chrFileDesc
        '
        Me.chrFileDesc.Text = "描述"
        Me.chrFileDesc.Width = 72
        '
        'chrFileProp
        '
        Me.chrFileProp.Text = "属性"
        Me.chrFileProp.Width = 74
        '
        'chrSignature
        '
        Me.chrSignature.Text = "本机签章"
        Me.chrSignature.Width = 80
        '
        'romFiles
        '
        Me.romFiles.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewFile, Me.mnuCnvFile, Me.mnuEditFile})
        Me.romFiles.Name = "romFiles"
        Me.romFiles.Size = New System.Drawing.Size(130, 78)
        '
        'mnuViewFile
        '
        Me.mnuViewFile.Enabled = False
        Me.mnuViewFile.Image = Global.OfficePrinter.Properties.Resources.ViewFile
        Me.mnuViewFile.Name = "mnuViewFile"
        Me.mnuViewFile.Size = New System.Drawing.Size(131, 26)
        Me.mnuViewFile.Text = "预览文件"
        AddHandler mnuViewFile.Click, AddressOf OnViewPreviewFile
        '
        'mnuCnvFile
        '
        Me.mnuCnvFile.Enabled = False
        Me.mnuCnvFile.Image = Global.OfficePrinter.Properties.Resources.convert
        Me.mnuCnvFile.Name = "mnuCnvFile"
        Me.mnuCnvFile.Size = New System.Drawing.Size(132, 27)
        Me.mnuCnvFile.Text = "转换文件格式"
        AddHandler mnuCnvFile.Click, AddressOf OnViewCnvFile
        '
        'mnuEditFile
        '
        Me.mnuEditFile.Enabled = False
        Me.mnuEditFile.Image = Global.OfficePrinter.Properties.Resources.image
        Me.mnuEditFile.Name = "mnuEditFile"
        Me.mnuEditFile.Size = New System.Drawing.Size(129, 24)
        Me.mnuEditFile.Text = "编辑原文件"
        AddHandler mnuEditFile.Click, AddressOf OnEditOriFile
        '
        'pnlPrintAttr
        '
        Me.pnlPrintAttr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlPrintAttr.Controls.Add(Me.ctrlAllowCmt)
        Me.pnlPrintAttr.Controls.Add(Me.ctrlPrintDlg)
        Me.pnlPrintAttr.Controls.Add(Me.tbsPrintAttr)
        Me.pnlPrintAttr.Controls.Add(Me.ctrlInterval)
        Me.pnlPrintAttr.Controls.Add(Me.CaptionLabel8)
        Me.pnlPrintAttr.Controls.Add(Me.CaptionLabel5)
        Me.pnlPrintAttr.Controls.Add(Me.ctrlPrinter)
        Me.pnlPrintAttr.Controls.Add(Me.ctrlOrient)
        Me.pnlPrintAttr.Controls.Add(Me.btnPrinterConfig)
        Me.pnlPrintAttr.Location = New System.Drawing.Point(199, 117)
        Me.pnlPrintAttr.Name = "pnlPrintAttr"
        Me.pnlPrintAttr.Size = New System.Drawing.Size(200, 76)
        Me.pnlPrintAttr.TabIndex = 21
        '
        'ctrlAllowCmt
        '
        Me.ctrlAllowCmt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ctrlAllowCmt.AutoSize = True
        Me.ctrlAllowCmt.Location = New System.Drawing.Point(106, 255)
        Me.ctrlAllowCmt.Name = "ctrlAllowCmt"
        Me.ctrlAllowCmt.Size = New System.Drawing.Size(91, 17)
        Me.ctrlAllowCmt.TabIndex = 10
        Me.ctrlAllowCmt.Text = "可以添加批注"
        Me.ctrlAllowCmt.UseVisualStyleBackColor = True
        AddHandler ctrlAllowCmt.CheckedChanged, AddressOf ctrlAllowCmt_CheckedChanged
        '
        'ctrlPrintDlg
        '
        Me.ctrlPrintDlg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ctrlPrintDlg.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.ctrlPrintDlg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ctrlPrintDlg.Location = New System.Drawing.Point(7, 239)
        Me.ctrlPrintDlg.Name = "ctrlPrintDlg"
        Me.ctrlPrintDlg.Size = New System.Drawing.Size(93, 23)
        Me.ctrlPrintDlg.TabIndex = 9
        Me.ctrlPrintDlg.Text = "打印选项.."
        Me.ctrlPrintDlg.UseVisualStyleBackColor = True
        AddHandler ctrlPrintDlg.Click, AddressOf ctrlPrintDlg_Click
        '
        'tbsPrintAttr
        '
        Me.tbsPrintAttr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbsPrintAttr.Controls.Add(Me.tbpRemindSet)
        Me.tbsPrintAttr.Controls.Add(Me.tbpOtherSet)
        Me.tbsPrintAttr.Controls.Add(Me.tbpAdvancedSet)
        Me.tbsPrintAttr.Location = New System.Drawing.Point(6, 145)
        Me.tbsPrintAttr.Name = "tbsPrintAttr"
        Me.tbsPrintAttr.SelectedIndex = 0
        Me.tbsPrintAttr.Size = New System.Drawing.Size(196, 226)
        Me.tbsPrintAttr.TabIndex = 7
        '
        'tbpRemindSet
        '
        Me.tbpRemindSet.BackColor = System.Drawing.SystemColors.Control
        Me.tbpRemindSet.Controls.Add(Me.ctrlRemindEnd)
        Me.tbpRemindSet.Controls.Add(Me.ctrlRemindTimes)
        Me.tbpRemindSet.Controls.Add(Me.ctrlPrintRepeat)
        Me.tbpRemindSet.Controls.Add(Me.CaptionLabel14)
        Me.tbpRemindSet.Controls.Add(Me.ctrlRemindInterval)
        Me.tbpRemindSet.Controls.Add(Me.CaptionLabel10)
        Me.tbpRemindSet.Controls.Add(Me.ctrlPrintType)
        Me.tbpRemindSet.Controls.Add(Me.CaptionLabel4)
        Me.tbpRemindSet.Controls.Add(Me.ctrlTimesInt)
        Me.tbpRemindSet.Controls.Add(Me.CaptionLabel3)
        Me.tbpRemindSet.Location = New System.Drawing.Point(7, 24)
        Me.tbpRemindSet.Name = "tbpRemindSet"
        Me.tbpRemindSet.Padding = New System.Windows.Forms.Padding(6)
        Me.tbpRemindSet.Size = New System.Drawing.Size(187, 19)
        Me.tbpRemindSet.TabIndex = 4
        Me.tbpRemindSet.Text = "提醒请求"
        '
        'ctrlRemindEnd
        '
        Me.ctrlRemindEnd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrlRemindEnd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ctrlRemindEnd.FormattingEnabled = True
        Me.ctrlRemindEnd.Items.AddRange(New Object() {"5秒", "10秒", "30秒", "1分钟", "5分钟", "10分钟"})
        Me.ctrlRemindEnd.Location = New System.Drawing.Point(10, 234)
        Me.ctrlRemindEnd.Name = "ctrlRemindEnd"
        Me.ctrlRemindEnd.Size = New System.Drawing.Size(158, 21)
        Me.ctrlRemindEnd.TabIndex = 11
        '
        'ctrlRemindTimes
        '
        Me.ctrlRemindTimes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrlRemindTimes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ctrlRemindTimes.FormattingEnabled = True
        Me.ctrlRemindTimes.Items.AddRange(New Object() {"5秒"})
        Me.ctrlRemindTimes.Location = New System.Drawing.Point(11, 183)
        Me.ctrlRemindTimes.Name = "ctrlRemindTimes"
        Me.ctrlRemindTimes.Size = New System.Drawing.Size(159, 22)
        Me.ctrlRemindTimes.TabIndex = 9
        '
        'ctrlPrintRepeat
        '
        Me.ctrlPrintRepeat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrlPrintRepeat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ctrlPrintRepeat.FormattingEnabled = True
        Me.ctrlPrintRepeat.Items.AddRange(New Object() {"1分钟", "5分钟", "10分钟", "30分钟", "1小时", "12小时"})
        Me.ctrlPrintRepeat.Location = New System.Drawing.Point(12, 132)
        Me.ctrlPrintRepeat.Name = "ctrlPrintRepeat"
        Me.ctrlPrintRepeat.Size = New System.Drawing.Size(156, 23)
        Me.ctrlPrintRepeat.TabIndex = 7
        '
        'CaptionLabel14
        '
        Me.CaptionLabel14.AutoSize = True
        Me.CaptionLabel14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.CaptionLabel14.Location = New System.Drawing.Point(10, 214)
        Me.CaptionLabel14.Name = "CaptionLabel14"
        Me.CaptionLabel14.Size = New System.Drawing.Size(52, 17)
        Me.CaptionLabel14.TabIndex = 10
        Me.CaptionLabel14.Text = "循环结束"
        '
        'ctrlRemindInterval
        '
        Me.ctrlRemindInterval.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ctrlRemindInterval.FormattingEnabled = True
        Me.ctrlRemindInterval.Items.AddRange(New Object() {"不提醒", "即时提示", "10秒钟"})
        Me.ctrlRemindInterval.Location = New System.Drawing.Point(7, 29)
        Me.ctrlRemindInterval.Name = "ctrlRemindInterval"
        Me.ctrlRemindInterval.Size = New System.Drawing.Size(162, 23)
        Me.ctrlRemindInterval.TabIndex = 4
        Me.ctrlRemindInterval.Text = "不提醒"
        AddHandler ctrlRemindInterval.TextChanged, AddressOf ctrlRemindInterval_TextChanged
        AddHandler ctrlRemindInterval.Validating, AddressOf ctrlRemindInterval_Validating
        '
        'CaptionLabel10
        '
        Me.CaptionLabel10.AutoSize = True
        Me.CaptionLabel10.ForeColor = System.Drawing.SystemColors.GrayText
        Me.CaptionLabel10.Location = New System.Drawing.Point(7, 164)
        Me.CaptionLabel10.Name = "CaptionLabel10"
        Me.CaptionLabel10.Size = New System.Drawing.Size(69, 15)
        Me.CaptionLabel10.TabIndex = 10
        Me.CaptionLabel10.Text = "循环提醒间隔"
        '
        'ctrlPrintType
        '
        Me.ctrlPrintType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrlPrintType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ctrlPrintType.FormattingEnabled = True
        Me.ctrlPrintType.Items.AddRange(New Object() {"不重复", "按天自动删除", "按文件更改删除"})
        Me.ctrlPrintType.Location = New System.Drawing.Point(9, 82)
        Me.ctrlPrintType.Name = "ctrlPrintType"
        Me.ctrlPrintType.Size = New System.Drawing.Size(158, 25)
        Me.ctrlPrintType.TabIndex = 5
        '
        'CaptionLabel4
        '
        Me.CaptionLabel4.AutoSize = True
        Me.CaptionLabel4.Location = New System.Drawing.Point(8, 116)
        Me.CaptionLabel4.Name = "CaptionLabel4"
        Me.CaptionLabel4.Size = New System.Drawing.Size(43, 17)
        Me.CaptionLabel4.TabIndex = 5
        Me.CaptionLabel4.Text = "重试间隔"
        '
        'ctrlTimesInt
        '
        Me.ctrlTimesInt.AutoSize = True
        Me.ctrlTimesInt.Location = New System.Drawing.Point(7, 67)
        Me.ctrlTimesInt.Name = "ctrlTimesInt"
        Me.ctrlTimesInt.Size = New System.Drawing.Size(68, 17)
        Me.ctrlTimesInt.TabIndex = 3
        Me.ctrlTimesInt.Text = "重复打印"
        '
        'CaptionLabel3
        '
        Me.CaptionLabel3.AutoSize = True
        Me.CaptionLabel3.Location = New System.Drawing.Point(10, 14)
        Me.CaptionLabel3.Name = "CaptionLabel3"
        Me.CaptionLabel3.Size = New System.Drawing.Size(68, 16)
        Me.CaptionLabel3.TabIndex = 3
        Me.CaptionLabel3.Text = "打印时间"
        '
        'tbpOtherSet
        '
        Me.tbpOtherSet.BackColor = System.Drawing.SystemColors.Control
        Me.tbpOtherSet.Controls.Add(Me.ctrlAutoDelete)
        Me.tbpOtherSet.Controls.Add(Me.ctrlTimeEnd)
        Me.tbpOtherSet.Controls.Add(Me.ctrlTimeBegin)
        Me.tbpOtherSet.Controls.Add(Me.ctrlPrintInterval)
        Me.tbpOtherSet.Controls.Add(Me.CaptionLabel6)
        Me.tbpOtherSet.Controls.Add(Me.ctrlPrintMode)
        Me.tbpOtherSet.Controls.Add(Me.CaptionLabel7)
        Me.tbpOtherSet.Controls.Add(Me.CaptionLabel2)
        Me.tbpOtherSet.Controls.Add(Me.CaptionLabel9)
        Me.tbpOtherSet.Location = New System.Drawing.Point(8, 24)
        Me.tbpOtherSet.Name = "tbpOtherSet"
        Me.tbpOtherSet.Padding = New System.Windows.Forms.Padding(6)
        Me.tbpOtherSet.Size = New System.Drawing.Size(188, 118)
        Me.tbpOtherSet.TabIndex = 3
        Me.tbpOtherSet.Text = "其他设置"
        '
        'ctrlAutoDelete
        '
        Me.ctrlAutoDelete.AutoSize = True
        Me.ctrlAutoDelete.Location = New System.Drawing.Point(11, 19)
        Me.ctrlAutoDelete.Name = "ctrlAutoDelete"
        Me.ctrlAutoDelete.Size = New System.Drawing.Size(123, 18)
        Me.ctrlAutoDelete.TabIndex = 4
        Me.ctrlAutoDelete.Text = "按批次自动删除"
        Me.ctrlAutoDelete.UseVisualStyleBackColor = True
        '
        'ctrlTimeEnd
        '
        Me.ctrlTimeEnd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrlTimeEnd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ctrlTimeEnd.FormattingEnabled = True
        Me.ctrlTimeEnd.Items.AddRange(New Object() {"10分钟", "20分钟", "30分钟", "1小时"})
        Me.ctrlTimeEnd.Location = New System.Drawing.Point(12, 212)
        Me.ctrlTimeEnd.Name = "ctrlTimeEnd"
        Me.ctrlTimeEnd.Size = New System.Drawing.Size(160, 24)
        Me.ctrlTimeEnd.TabIndex = 10
        '
        'ctrlTimeBegin
        '
        Me.ctrlTimeBegin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrlTimeBegin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ctrlTimeBegin.FormattingEnabled = True
        Me.ctrlTimeBegin.Items.AddRange(New Object() {"0小时", "0.5小时", "1小时", "1.5小时", "2小时"})
        Me.ctrlTimeBegin.Location = New System.Drawing.Point(10, 166)
        Me.ctrlTimeBegin.Name = "ctrlTimeBegin"
        Me.ctrlTimeBegin.Size = New System.Drawing.Size(156, 24)
        Me.ctrlTimeBegin.TabIndex = 6
        '
        'ctrlPrintInterval
        '
        Me.ctrlPrintInterval.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrlPrintInterval.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ctrlPrintInterval.FormattingEnabled = True
        Me.ctrlPrintInterval.Items.AddRange(New Object() {""})
        Me.ctrlPrintInterval.Location = New System.Drawing.Point(10, 62)
        Me.ctrlPrintInterval.Name = "ctrlPrintInterval"
        Me.ctrlPrintInterval.Size = New System.Drawing.Size(160, 21)
        Me.ctrlPrintInterval.TabIndex = 5
        '
        'CaptionLabel6
        '
        Me.CaptionLabel6.AutoSize = True
        Me.CaptionLabel6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.CaptionLabel6.Location = New System.Drawing.Point(10, 200)
        Me.CaptionLabel6.Name = "CaptionLabel6"
        Me.CaptionLabel6.Size = New System.Drawing.Size(56, 13)
        Me.CaptionLabel6.TabIndex = 11
        Me.CaptionLabel6.Text = ""
        '
        'ctrlPrintMode
        '
        Me.ctrlPrintMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrlPrintMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ctrlPrintMode.FormattingEnabled = True
        Me.ctrlPrintMode.Items.AddRange(New Object() {"", "", ""})
        Me.ctrlPrintMode.Location = New System.Drawing.Point(9, 113)
        Me.ctrlPrintMode.Name = "ctrlPrintMode"
        Me.ctrlPrintMode.Size = New System.Drawing.Size(156, 21)
        Me.ctrlPrintMode.TabIndex = 6
        '
        'CaptionLabel7
        '
        Me.CaptionLabel7.AutoSize = True
        Me.CaptionLabel7.Location = New System.Drawing.Point(9, 148)
        Me.CaptionLabel7.Name = "CaptionLabel7"
        Me.CaptionLabel7.Size = New System.Drawing.Size(41, 14)
        Me.CaptionLabel7.TabIndex = 8
        Me.CaptionLabel7.Text = ""
        '
        'CaptionLabel2
        '
        Me.CaptionLabel2.AutoSize = True
        Me.CaptionLabel2.Location = New System.Drawing.Point(6, 47)
        Me.CaptionLabel2.Name = "CaptionLabel2"
        Me.CaptionLabel2.Size = New System.Drawing.Size(67, 16)
        Me.CaptionLabel2.TabIndex = 1
        Me.CaptionLabel2.Text = ""
        '
        'CaptionLabel9
        '
        Me.CaptionLabel9.AutoSize = True
        Me.CaptionLabel9.Location = New System.Drawing.Point(7, 100)
        Me.CaptionLabel9.Name = "CaptionLabel9"
        Me.CaptionLabel9.Size = New System.Drawing.Size(69, 15)
        Me.CaptionLabel9.TabIndex = 3
        Me.CaptionLabel9.Text = ""
        '
        'tbpAdvancedSet
        '
        Me.tbpAdvancedSet.BackColor = System.Drawing.SystemColors.Control
        Me.tbpAdvancedSet.Controls.Add(Me.ctrlAdvancedOption)
        Me.tbpAdvancedSet.Location = New System.Drawing.Point(7, 23)
        Me.tbpAdvancedSet.Name = "tbpAdvancedSet"
        Me.tbpAdvancedSet.Size = New System.Drawing.Size(186, 254)
        Me.tbpAdvancedSet.TabIndex = 5
        Me.tbpAdvancedSet.Text = ""
        '
        'ctrlAdvancedOption
        '
        Me.ctrlAdvancedOption.AutoSize = True
        Me.ctrlAdvancedOption.Checked = True
        Me.ctrlAdvancedOption.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ctrlAdvancedOption.Location = New System.Drawing.Point(9, 16)
        Me.ctrlAdvancedOption.Name = "ctrlAdvancedOption"
        Me.ctrlAdvancedOption.Size = New System.Drawing.Size(161, 21)
        Me.ctrlAdvancedOption.TabIndex = 1
        Me.ctrlAdvancedOption.Text = ""
        Me.ctrlAdvancedOption.UseVisualStyleBackColor = True
        '
        'ctrlInterval
        '
        Me.ctrlInterval.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ctrlInterval.Location = New System.Drawing.Point(12, 97)
        Me.ctrlInterval.Maximum = New Decimal(New Integer() {224, 2, 0, 0})
        Me.ctrlInterval.Minimum = New Decimal(New Integer() {2, 4, 4, 0})
        Me.ctrlInterval.Name = "ctrlInterval"
        Me.ctrlInterval.Size = New System.Drawing.Size(73, 26)
        Me.ctrlInterval.TabIndex = 4
        Me.ctrlInterval.Value = New Decimal(New Integer() {1, 3, 0, 0})
        '
        'CaptionLabel8
        '
        Me.CaptionLabel8.AutoSize = True
        Me.CaptionLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CaptionLabel8.Location = New System.Drawing.Point(8, 76)
        Me.CaptionLabel8.Name = "CaptionLabel8"
        Me.CaptionLabel8.Size = New System.Drawing.Size(65, 14)
        Me.CaptionLabel8.TabIndex = 7
        Me.CaptionLabel8.Text = "自动刷新"
        '
        'CaptionLabel5
        '
        Me.CaptionLabel5.AutoSize = True
        Me.CaptionLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CaptionLabel5.Location = New System.Drawing.Point(7, 28)
        Me.CaptionLabel5.Name = "CaptionLabel5"
        Me.CaptionLabel5.Size = New System.Drawing.Size(78, 14)
        Me.CaptionLabel5.TabIndex = 1
        Me.CaptionLabel5.Text = "当前打印机"
        '
        'ctrlPrinter
        '
        Me.ctrlPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrlPrinter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ctrlPrinter.FormattingEnabled = True
        Me.ctrlPrinter.Items.AddRange(New Object() {"shared1", "shared2", "shared3"})
        Me.ctrlPrinter.Location = New System.Drawing.Point(89, 96)
        Me.ctrlPrinter.Name = "ctrlPrinter"
        Me.ctrlPrinter.Size = New System.Drawing.Size(101, 24)
        Me.ctrlPrinter.TabIndex = 6
        AddHandler ctrlPrinter.MouseHover, AddressOf ctrlPrinter_MouseHover
        '
        'ctrlOrient
        '
        Me.ctrlOrient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctrlOrient.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ctrlOrient.FormattingEnabled = True
        Me.ctrlOrient.Location = New System.Drawing.Point(11, 45)
        Me.ctrlOrient.Name = "ctrlOrient"
        Me.ctrlOrient.Size = New System.Drawing.Size(178, 21)
        Me.ctrlOrient.TabIndex = 5
        '
        'btnPrinterConfig
        '
        Me.btnPrinterConfig.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btnPrinterConfig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrinterConfig.Image = Global.OfficePrinter.Properties.Resources.PrinterConfig
        Me.btnPrinterConfig.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrinterConfig.Location = New System.Drawing.Point(128, 13)
        Me.btnPrinterConfig.Name = "btnPrinterConfig"
        Me.btnPrinterConfig.Size = New System.Drawing.Size(60, 25)
        Me.btnPrinterConfig.TabIndex = 2
        Me.btnPrinterConfig.Text = "设置"
        Me.btnPrinterConfig.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrinterConfig.UseVisualStyleBackColor = True
        AddHandler btnPrinterConfig.Click, AddressOf btnPrinterConfig_Click
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.SetImage(Global.OfficePrinter.Properties.Resources.NoSelectAll)
        Me.btnDeselectAll.Location = New System.Drawing.Point(112, 35)
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Size = New System.Drawing.Size(65, 63)
        Me.btnDeselectAll.TabIndex = 13
        Me.btnDeselectAll.SetCaption("不选全部")
        AddHandler btnDeselectAll.Click, AddressOf NoSelectAll_Click
        '
        'btnSelectAll
        '
        Me.btnSelectAll.SetImage(Global.OfficePrinter.Properties.Resources.doSelectAll)
        Me.btnSelectAll.Location = New System.Drawing.Point(253, 33)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(67, 64)
        Me.btnSelectAll.TabIndex = 16
        Me.btnSelectAll.SetCaption("全部选择")
        AddHandler btnSelectAll.Click, AddressOf SelectAll_Click
        '
        'btnDelete
        '
        Me.btnDelete.FlatAppearance.BorderSize = 0
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Image = Global.OfficePrinter.Properties.Resources.EditWorkflow
        Me.btnDelete.Location = New System.Drawing.Point(36, 92)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(66, 20)
        Me.btnDelete.TabIndex = 17
        Me.btnDelete.UseVisualStyleBackColor = True
        AddHandler btnDelete.Click, AddressOf OnDeleteFolder
        '
        'btnUpdate
        '
        Me.btnUpdate.FlatAppearance.BorderSize = 3
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Image = Global.OfficePrinter.Properties.Resources.EditWorkflow
        Me.btnUpdate.Location = New System.Drawing.Point(200, 94)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(67, 18)
        Me.btnUpdate.TabIndex = 9
        Me.btnUpdate.UseVisualStyleBackColor = True
        AddHandler btnUpdate.Click, AddressOf OnUpdateDocument
        '
        'btnEditFolder
        '
        Me.btnEditFolder.Enabled = False
        Me.btnEditFolder.FlatAppearance.BorderSize = 2
        Me.btnEditFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEditFolder.Image = Global.OfficePrinter.Properties.Resources.AddFolder
        Me.btnEditFolder.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEditFolder.Location = New System.Drawing.Point(133, 64)
        Me.btnEditFolder.Name = "btnEditFolder"
        Me.btnEditFolder.Size = New System.Drawing.Size(66, 30)
        Me.btnEditFolder.TabIndex = 5
        Me.btnEditFolder.Text = "添加文件夹"
        Me.btnEditFolder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEditFolder.UseVisualStyleBackColor = True
        AddHandler btnEditFolder.Click, AddressOf btnEditFolder_Click
        '
        'btnEditFile
        '
        Me.btnEditFile.Enabled = False
        Me.btnEditFile.FlatAppearance.BorderSize = 4
        Me.btnEditFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEditFile.Image = Global.OfficePrinter.Properties.Resources.AddFile
        Me.btnEditFile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEditFile.Location = New System.Drawing.Point(134, 35)
        Me.btnEditFile.Name = "btnEditFile"
        Me.btnEditFile.Size = New System.Drawing.Size(68, 33)
        Me.btnEditFile.TabIndex = 6
        Me.btnEditFile.Text = "添加文件"
        Me.btnEditFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEditFile.UseVisualStyleBackColor = True
        AddHandler btnEditFile.Click, AddressOf OnEditFile
        '
        'cmnuFileList
        '
        Me.cmnuFileList.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuRemove})
        Me.cmnuFileList.Name = "cmnuFileList"
        Me.cmnuFileList.Size = New System.Drawing.Size(203, 31)
        '
        'cmnuRemove
        '
        Me.cmnuRemove.Name = "cmnuRemove"
        Me.cmnuRemove.Size = New System.Drawing.Size(198, 26)
        Me.cmnuRemove.Text = "从选择列表中移除"
        AddHandler cmnuRemove.Click, AddressOf cmnuRemove_Click
        '
        'cmnuTasks
        '
        Me.cmnuTasks.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuAddMsgFile, Me.cmnuAddExcelFile})
        Me.cmnuTasks.Name = "cmnuTasks"
        Me.cmnuTasks.Size = New System.Drawing.Size(201, 53)
        '
        'cmnuAddMsgFile
        '
        Me.cmnuAddMsgFile.Name = "cmnuAddMsgFile"
        Me.cmnuAddMsgFile.Size = New System.Drawing.Size(199, 25)
        Me.cmnuAddMsgFile.Text = "从消息打印文件夹(&M)"
        AddHandler cmnuAddMsgFile.Click, AddressOf cmnuAddMsgFile_Click
        '
        'cmnuAddExcelFile
        '
        Me.cmnuAddExcelFile.Name = "cmnuAddExcelFile"
        Me.cmnuAddExcelFile.Size = New System.Drawing.Size(199, 26)
        Me.cmnuAddExcelFile.Text = "从Excel设置打印文件夹(&E)"
        AddHandler cmnuAddExcelFile.Click, AddressOf cmnuAddExcelFile_Click
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "openFileDialog1"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Location = New System.Drawing.Point(2, 36)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(72, 77)
        Me.Panel3.TabIndex = 31
        '
        'w1
        '
        Me.w1.Location = New System.Drawing.Point(49, 36)
        Me.w1.Name = "w1"
        Me.w1.Size = New System.Drawing.Size(5, 76)
        Me.w1.TabIndex = 24
        '
        'w2
        '
        Me.w2.Location = New System.Drawing.Point(182, 34)
        Me.w2.Name = "w2"
        Me.w2.Size = New System.Drawing.Size(3, 76)
        Me.w2.TabIndex = 18
        '
        'w3
        '
        Me.w3.Location = New System.Drawing.Point(148, 33)
        Me.w3.Name = "w3"
        Me.w3.Size = New System.Drawing.Size(4, 78)
        Me.w3.TabIndex = 15
        '
        'w4
        '
        Me.w4.Location = New System.Drawing.Point(199, 32)
        Me.w4.Name = "w4"
        Me.w4.Size = New System.Drawing.Size(4, 76)
        Me.w4.TabIndex = 12
        '
        'btnStopAll
        '
        Me.btnStopAll.SetImage(Global.OfficePrinter.Properties.Resources.[stop])
        Me.btnStopAll.Location = New System.Drawing.Point(3, 34)
        Me.btnStopAll.Name = "btnStopAll"
        Me.btnStopAll.Size = New System.Drawing.Size(65, 61)
        Me.btnStopAll.TabIndex = 6
        Me.btnStopAll.SetCaption("全部停止打印")
        AddHandler btnStopAll.Click, AddressOf btnStopAll_Click
        '
        'btnStopOne
        '
        Me.btnStopOne.SetImage(Global.OfficePrinter.Properties.Resources.pause)
        Me.btnStopOne.Location = New System.Drawing.Point(67, 36)
        Me.btnStopOne.Name = "btnStopOne"
        Me.btnStopOne.Size = New System.Drawing.Size(68, 64)
        Me.btnStopOne.TabIndex = 6
        Me.btnStopOne.SetCaption("停止打印")
        AddHandler btnStopOne.Click, AddressOf btnStopOne_Click
        '
        'btnStartAll
        '
        Me.btnStartAll.SetImage(Global.OfficePrinter.Properties.Resources.forward)
        Me.btnStartAll.Location = New System.Drawing.Point(200, 36)
        Me.btnStartAll.Name = "btnStartAll"
        Me.btnStartAll.Size = New System.Drawing.Size(67, 64)
        Me.btnStartAll.TabIndex = 10
        Me.btnStartAll.SetCaption("开始")
        AddHandler btnStartAll.Click, AddressOf btnStartAll_Click
        '
        'btnStartOne
        '
        Me.btnStartOne.SetImage(Global.OfficePrinter.Properties.Resources.pausebtn32)
        Me.btnStartOne.Location = New System.Drawing.Point(79, 35)
        Me.btnStartOne.Name = "btnStartOne"
        Me.btnStartOne.Size = New System.Drawing.Size(66, 60)
        Me.btnStartOne.TabIndex = 12
        Me.btnStartOne.SetCaption("继续打印")
        AddHandler btnStartOne.Click, AddressOf btnStartOne_Click
        '
        'btnPrintPreview
        '
        Me.btnPrintPreview.SetImage(Global.OfficePrinter.Properties.Resources.review)
        Me.btnPrintPreview.Location = New System.Drawing.Point(14, 34)
        Me.btnPrintPreview.Name = "btnPrintPreview"
        Me.btnPrintPreview.Size = New System.Drawing.Size(68, 60)
        Me.btnPrintPreview.TabIndex = 12
        Me.btnPrintPreview.SetCaption("快速预览")
        AddHandler btnPrintPreview.Click, AddressOf btnPrintPreview_Click
        '
        'Btn_Wait
        '
        Me.Btn_Wait.SetImage(Global.OfficePrinter.Properties.Resources.Schedule)
        Me.Btn_Wait.Location = New System.Drawing.Point(49, 37)
        Me.Btn_Wait.Name = "Btn_Wait"
        Me.Btn_Wait.Size = New System.Drawing.Size(66, 63)
        Me.Btn_Wait.TabIndex = 16
        Me.Btn_Wait.SetCaption("查看进度")
        AddHandler Btn_Wait.Click, AddressOf Btn_Wait_Click
        '
        'btnPrint
        '
        Me.btnPrint.SetImage(Global.OfficePrinter.Properties.Resources.print)
        Me.btnPrint.Location = New System.Drawing.Point(154, 36)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(69, 61)
        Me.btnPrint.TabIndex = 16
        Me.btnPrint.SetCaption("马上处理")
        AddHandler btnPrint.Click, AddressOf btnPrint_Click
        '
        'btnRefresh
        '
        Me.btnRefresh.SetImage(Global.OfficePrinter.Properties.Resources.refresh)
        Me.btnRefresh.Location = New System.Drawing.Point(236, 37)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(66, 62)
        Me.btnRefresh.TabIndex = 15
        Me.btnRefresh.SetCaption("刷新")
        AddHandler btnRefresh.Click, AddressOf btnRefresh_Click
        '
        'btnPrintAuth
        '
        Me.btnPrintAuth.SetImage(Global.OfficePrinter.Properties.Resources.release)
        Me.btnPrintAuth.Location = New System.Drawing.Point(203, 36)
        Me.btnPrintAuth.Name = "btnPrintAuth"
        Me.btnPrintAuth.Size = New System.Drawing.Size(67, 61)
        Me.btnPrintAuth.TabIndex = 17
        Me.btnPrintAuth.SetCaption("发布新件")
        AddHandler btnPrintAuth.Click, AddressOf btnPrintAuth_Click
        '
        'romAllList
        '
        Me.romAllList.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDisplayAll, Me.mnuDeleteAll})
        Me.romAllList.Name = "romAllList"
        Me.romAllList.Size = New System.Drawing.Size(142, 53)
        '
        'mnuDisplayAll
        '
        Me.mnuDisplayAll.Name = "mnuDisplayAll"
        Me.mnuDisplayAll.Size = New System.Drawing.Size(138, 24)
        Me.mnuDisplayAll.Text = "显示所有任务"
        AddHandler mnuDisplayAll.Click, AddressOf OnDisplayAll
        '
        'mnuDeleteAll
        '
        Me.mnuDeleteAll.Name = "mnuDeleteAll"
        Me.mnuDeleteAll.Size = New System.Drawing.Size(138, 24)
        Me.mnuDeleteAll.Text = "清空任务"
        AddHandler mnuDeleteAll.Click, AddressOf OnClearAll
        '
        'Panel4
        '
        Me.Panel4.AutoSize = True
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(3, Byte))
        Me.Panel4.ForeColor = System.Drawing.Color.DarkGray
        Me.Panel4.Location = New System.Drawing.Point(189, 10)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(148, 42)
        Me.Panel4.TabIndex = 33
        Me.Panel4.Text = "拖入打印对象"
        Me.Panel4.AllowDrop = True
        AddHandler Panel4.DragDrop, AddressOf Panel4_DragDrop
        AddHandler Panel4.DragEnter, AddressOf Panel4_DragEnter
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(210, 91)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.btnDeselectAll)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.btnPrintAuth)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Btn_Wait)
        Me.Controls.Add(Me.btnPrintPreview)
        Me.Controls.Add(Me.btnStartOne)
        Me.Controls.Add(Me.btnStartAll)
        Me.Controls.Add(Me.btnStopOne)
        Me.Controls.Add(Me.btnStopAll)
        Me.Controls.Add(Me.w1)
        Me.Controls.Add(Me.w2)
        Me.Controls.Add(Me.w3)
        Me.Controls.Add(Me.w4)
        Me.Controls.Add(Me.pnlPrintAttr)
        Me.Controls.Add(Me.lvwData)
        Me.Controls.Add(Me.ssResult)
        Me.Controls.Add(Me.pnlFilter)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnEditFolder)
        Me.Controls.Add(Me.btnEditFile)
        Me.Controls.Add(Me.Panel3)
        SetFormIcon(CType(resources.GetObject("$this.Icon"), System.Drawing.Icon))
        Me.Location = New System.Drawing.Point(1, 1)
        Me.MinimumSize = New System.Drawing.Size(25, 32)
        Me.Name = "Printer"
        Me.Text = "打印机"
        AddHandler FormClosing, AddressOf OnPrinterFormClosing
        AddHandler FormClosed, AddressOf OnPrintFormClosed
        AddHandler Load, AddressOf OnPrinterLoad
        Me.Controls.SetChildIndex(Me.Panel3, 4)
        Me.Controls.SetChildIndex(Me.btnEditFile, 2)
        Me.Controls.SetChildIndex(Me.btnEditFolder, 3)
        Me.Controls.SetChildIndex(Me.btnUpdate, 3)
        Me.Controls.SetChildIndex(Me.btnDelete, 1)
        Me.Controls.SetChildIndex(Me.pnlFilter, 2)
        Me.Controls.SetChildIndex(Me.ssResult, 0)
        Me.Controls.SetChildIndex(Me.lvwData, 4)
        Me.Controls.SetChildIndex(Me.pnlPrintAttr, 3)
        Me.Controls.SetChildIndex(Me.w4, 2)
        Me.Controls.SetChildIndex(Me.w3, 2)
        Me.Controls.SetChildIndex(Me.w2, 4)
        Me.Controls.SetChildIndex(Me.w1, 1)
        Me.Controls.SetChildIndex(Me.btnStopAll, 2)
        Me.Controls.SetChildIndex(Me.btnStopOne, 2)
        Me.Controls.SetChildIndex(Me.btnStartAll, 1)
        Me.Controls.SetChildIndex(Me.btnStartOne, 3)
        Me.Controls.SetChildIndex(Me.btnPrintPreview, 2)
        Me.Controls.SetChildIndex(Me.Btn_Wait, 4)
        Me.Controls.SetChildIndex(Me.btnPrint, 4)
        Me.Controls.SetChildIndex(Me.btnRefresh, 2)
        Me.Controls.SetChildIndex(Me.btnPrintAuth, 1)
        Me.Controls.SetChildIndex(Me.btnSelectAll, 0)
        Me.Controls.SetChildIndex(Me.btnDeselectAll, 3)
        Me.Controls.SetChildIndex(Me.Panel4, 0)
        Me.pnlFilter.ResumeLayout(False)
        Me.pnlFilter.PerformLayout()
        Me.ssResult.ResumeLayout(False)
        Me.ssResult.PerformLayout()
        Me.romFiles.ResumeLayout(False)
        Me.pnlPrintAttr.ResumeLayout(False)
        Me.pnlPrintAttr.PerformLayout()
        Me.tbsPrintAttr.ResumeLayout(False)
        Me.tbpRemindSet.ResumeLayout(False)
        Me.tbpRemindSet.PerformLayout()
        Me.tbpOtherSet.ResumeLayout(False)
        Me.tbpOtherSet.PerformLayout()
        Me.tbpAdvancedSet.ResumeLayout(False)
        Me.tbpAdvancedSet.PerformLayout()
        CType(Me.ctrlInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmnuFileList.ResumeLayout(False)
        Me.cmnuTasks.ResumeLayout(False)
        Me.romAllList.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
End Namespace
