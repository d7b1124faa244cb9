Imports LicenseCryptoHelpers

Namespace PrintSettings
Partial Public Class MainForm
    Inherits BaseForm

    Private Sub InitializeComponent10()

        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ckBinA3 = New System.Windows.Forms.CheckBox
        Me.panInA3 = New System.Windows.Forms.Panel
        Me.ckBinChinese = New System.Windows.Forms.CheckBox
        Me.stsMain = New System.Windows.Forms.StatusStrip
        Me.tspMain = New System.Windows.Forms.ToolStripProgressBar
        Me.tslMain = New System.Windows.Forms.ToolStripStatusLabel
        Me.lsvMain = New System.Windows.Forms.ListView
        Me.columnHeaderFile = New System.Windows.Forms.ColumnHeader
        Me.columnHeaderParam = New System.Windows.Forms.ColumnHeader
        Me.columnHeaderCopies = New System.Windows.Forms.ColumnHeader
        Me.columnHeaderPrinter = New System.Windows.Forms.ColumnHeader
        Me.columnHeaderPaper = New System.Windows.Forms.ColumnHeader
        Me.columnHeaderSide = New System.Windows.Forms.ColumnHeader
        Me.columnHeaderClip = New System.Windows.Forms.ColumnHeader
        Me.cmsCtx = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiRemove = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiClear = New System.Windows.Forms.ToolStripMenuItem
        Me.panRight = New System.Windows.Forms.Panel
        Me.ckbWatch = New System.Windows.Forms.CheckBox
        Me.btnWatch = New System.Windows.Forms.Button
        Me.tabFiles = New System.Windows.Forms.TabControl
        Me.tabPrinter = New System.Windows.Forms.TabPage
        Me.cobColorStyle = New System.Windows.Forms.ComboBox
        Me.cobColorType = New System.Windows.Forms.ComboBox
        Me.cobRotate = New System.Windows.Forms.ComboBox
        Me.lblColorStyle = New System.Windows.Forms.Label
        Me.cobPaper = New System.Windows.Forms.ComboBox
        Me.lblRotate = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.ComboBox
        Me.lblColorType = New System.Windows.Forms.Label
        Me.lblOrien = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.tabPages = New System.Windows.Forms.TabPage
        Me.ckbCollated = New System.Windows.Forms.CheckBox
        Me.cobTwo = New System.Windows.Forms.ComboBox
        Me.cobClip = New System.Windows.Forms.ComboBox
        Me.cobBox = New System.Windows.Forms.ComboBox
        Me.lblTwo = New System.Windows.Forms.Label
        Me.cobSide = New System.Windows.Forms.ComboBox
        Me.lblSide = New System.Windows.Forms.Label
        Me.lblClip = New System.Windows.Forms.Label
        Me.lblBox = New System.Windows.Forms.Label
        Me.tabCopy = New System.Windows.Forms.TabPage
        Me.ckPS = New System.Windows.Forms.CheckBox
        Me.numCopy = New System.Windows.Forms.NumericUpDown
        Me.lblCopies = New System.Windows.Forms.Label
        Me.lblClassify = New System.Windows.Forms.Label
        Me.cobPrinter = New System.Windows.Forms.ComboBox
        Me.cobParams = New System.Windows.Forms.ComboBox
        Me.btnScan = New System.Windows.Forms.Button
        Me.btnSend = New ImageButton
        Me.btnSetup = New ImageButton
        Me.btnStop = New System.Windows.Forms.Button
        Me.btnPause = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnUp = New System.Windows.Forms.Button
        Me.cmsPrinter = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsParams = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiModify = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog
        Me.dlgScan = New System.Windows.Forms.FolderBrowserDialog
        Me.dlgToSave = New System.Windows.Forms.SaveFileDialog
        Me.panTool = New System.Windows.Forms.Panel
        Me.divider1 = New Divider(Me.components)
        Me.divider2 = New Divider(Me.components)
        Me.divider3 = New Divider(Me.components)
        Me.divider4 = New Divider(Me.components)
        Me.btnAdd = New ImageButton
        Me.btnRemove = New ImageButton
        Me.btnClear = New ImageButton
        Me.btnHelp = New ImageButton
        Me.btnOption = New ImageButton
        Me.btnPages = New ImageButton
        Me.btnFileConvert = New ImageButton
        Me.btnNewPrint = New ImageButton
        Me.btnBox = New ImageButton
        Me.cmsOutPath = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenOutputPathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyOutputPathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lblDrag = New System.Windows.Forms.Label
        Me.panInA3.SuspendLayout()
        Me.stsMain.SuspendLayout()
        Me.cmsCtx.SuspendLayout()
        Me.panRight.SuspendLayout()
        Me.tabFiles.SuspendLayout()
        Me.tabPrinter.SuspendLayout()
        Me.tabPages.SuspendLayout()
        Me.tabCopy.SuspendLayout()
        CType(Me.numCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsPrinter.SuspendLayout()
        Me.cmsParams.SuspendLayout()
        Me.cmsOutPath.SuspendLayout()
        Me.SuspendLayout()
        '
        'ckBinA3
        '
        Me.ckBinA3.AutoSize = True
        Me.ckBinA3.Location = New System.Drawing.Point(2, 16)
        Me.ckBinA3.Name = "ckBinA3"
        Me.ckBinA3.Size = New System.Drawing.Size(78, 17)
        Me.ckBinA3.TabIndex = 0
        Me.ckBinA3.Text = CkBinA3Text(StringTable.GetString(48582))
        Me.ckBinA3.UseVisualStyleBackColor = True
        '
        'panInA3
        '
        Me.panInA3.Controls.Add(Me.ckBinChinese)
        Me.panInA3.Controls.Add(Me.ckBinA3)
        Me.panInA3.Location = New System.Drawing.Point(393, 32)
        Me.panInA3.Name = "panInA3"
        Me.panInA3.Size = New System.Drawing.Size(76, 76)
        Me.panInA3.TabIndex = 10
        '
        'ckBinChinese
        '
        Me.ckBinChinese.AutoSize = True
        Me.ckBinChinese.Location = New System.Drawing.Point(2, 39)
        Me.ckBinChinese.Name = "ckBinChinese"
        Me.ckBinChinese.Size = New System.Drawing.Size(78, 17)
        Me.ckBinChinese.TabIndex = 1
        Me.ckBinChinese.Text = CkBinChineseText()
        Me.ckBinChinese.UseVisualStyleBackColor = True
        AddHandler Me.ckBinChinese.CheckedChanged, AddressOf ckBinChinese_CheckedChanged
        '
        'stsMain
        '
        Me.stsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspMain, Me.tslMain})
        Me.stsMain.Location = New System.Drawing.Point(2, 633)
        Me.stsMain.Name = "stsMain"
        Me.stsMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.stsMain.Size = New System.Drawing.Size(896, 25)
        Me.stsMain.SizingGrip = False
        Me.stsMain.TabIndex = 6
        Me.stsMain.Text = StsMainText()
        '
        'tspMain
        '
        Me.tspMain.Name = "tspMain"
        Me.tspMain.Size = New System.Drawing.Size(300, 19)
        '
        'tslMain
        '
        Me.tslMain.Name = "tslMain"
        Me.tslMain.Size = New System.Drawing.Size(66, 20)
        Me.tslMain.Text = TslMainText(StringTable.GetString(48634))
        '
        'lsvMain
        '
        Me.lsvMain.AllowDrop = True
        Me.lsvMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lsvMain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lsvMain.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.columnHeaderFile, Me.columnHeaderParam, Me.columnHeaderCopies, Me.columnHeaderPrinter, Me.columnHeaderPaper, Me.columnHeaderSide, Me.columnHeaderClip})
        Me.lsvMain.ContextMenuStrip = Me.cmsCtx
        Me.lsvMain.FullRowSelect = True
        Me.lsvMain.Location = New System.Drawing.Point(5, 114)
        Me.lsvMain.Name = "lsvMain"
        Me.lsvMain.Size = New System.Drawing.Size(684, 519)
        Me.lsvMain.TabIndex = 18
        Me.lsvMain.UseCompatibleStateImageBehavior = False
        Me.lsvMain.View = System.Windows.Forms.View.Details
        AddHandler Me.lsvMain.ColumnClick, AddressOf lsvMain_ColumnClick
        AddHandler Me.lsvMain.ItemDrag, AddressOf lsvMain_ItemDrag
        AddHandler Me.lsvMain.SelectedIndexChanged, AddressOf lsvMain_SelectedIndexChanged
        AddHandler Me.lsvMain.DragDrop, AddressOf lsvMain_DragDrop
        AddHandler Me.lsvMain.DragEnter, AddressOf lsvMain_DragEnter
        AddHandler Me.lsvMain.DragOver, AddressOf lsvMain_DragOver
        AddHandler Me.lsvMain.DragLeave, AddressOf lsvMain_DragLeave
        AddHandler Me.lsvMain.KeyDown, AddressOf lsvMain_KeyDown
        AddHandler Me.lsvMain.Resize, AddressOf lsvMain_Resize
        '
        'columnHeaderFile
        '
        Me.columnHeaderFile.Text = ColumnFileText()
        Me.columnHeaderFile.Width = 120
        '
        'columnHeaderParam
        '
        Me.columnHeaderParam.Text = ColumnParamText(StringTable.GetString(48686))
        Me.columnHeaderParam.Width = 170
        '
        'columnHeaderCopies
        '
        Me.columnHeaderCopies.Text = ColumnCopiesText(StringTable.GetString(48714))
        Me.columnHeaderCopies.Width = 70
        '
        'columnHeaderPrinter
        '
        Me.columnHeaderPrinter.Text = ColumnPrinterText(StringTable.GetString(48742))
        Me.columnHeaderPrinter.Width = 100
        '
        'columnHeaderPaper
        '
        Me.columnHeaderPaper.Text = ColumnPaperText()
        Me.columnHeaderPaper.Width = 70
        '
        'columnHeaderSide
        '
        Me.columnHeaderSide.Text = ColumnSideText()
        Me.columnHeaderSide.Width = 70
        '
        'columnHeaderClip
        '
        Me.columnHeaderClip.Text = ColumnClipText()
        Me.columnHeaderClip.Width = 80
        '
        'cmsCtx
        '
        Me.cmsCtx.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAdd, Me.tsmiRemove, Me.tsmiClear})
        Me.cmsCtx.Name = "cmsCtx"
        Me.cmsCtx.Size = New System.Drawing.Size(130, 76)
        '
        'tsmiAdd
        '
        Me.tsmiAdd.Enabled = False
        Me.tsmiAdd.Image = Global.OfficePrinter.Properties.Resources.AddMenuImage()
        Me.tsmiAdd.Name = "tsmiAdd"
        Me.tsmiAdd.Size = New System.Drawing.Size(129, 24)
        Me.tsmiAdd.Text = TsmiAddText(StringTable.GetString(48794))
        AddHandler Me.tsmiAdd.Click, AddressOf tsmiAdd_Click
        '
        'tsmiRemove
        '
        Me.tsmiRemove.Enabled = False
        Me.tsmiRemove.Image = Global.OfficePrinter.Properties.Resources.RemoveMenuImage()
        Me.tsmiRemove.Name = "tsmiRemove"
        Me.tsmiRemove.Size = New System.Drawing.Size(129, 24)
        Me.tsmiRemove.Text = TsmiRemoveText(StringTable.GetString(48846))
        AddHandler Me.tsmiRemove.Click, AddressOf tsmiRemove_Click
        '
        'tsmiClear
        '
        Me.tsmiClear.Enabled = False
        Me.tsmiClear.Image = Global.OfficePrinter.Properties.Resources.ClearMenuImage()
        Me.tsmiClear.Name = "tsmiClear"
        Me.tsmiClear.Size = New System.Drawing.Size(129, 24)
        Me.tsmiClear.Text = TsmiClearText(StringTable.GetString(48898))
        AddHandler Me.tsmiClear.Click, AddressOf tsmiClear_Click
        '
        'panRight
        '
        Me.panRight.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panRight.Controls.Add(Me.ckbWatch)
        Me.panRight.Controls.Add(Me.btnWatch)
        Me.panRight.Controls.Add(Me.tabFiles)
        Me.panRight.Controls.Add(Me.numCopy)
        Me.panRight.Controls.Add(Me.lblCopies)
        Me.panRight.Controls.Add(Me.lblClassify)
        Me.panRight.Controls.Add(Me.cobPrinter)
        Me.panRight.Controls.Add(Me.cobParams)
        Me.panRight.Controls.Add(Me.btnScan)
        Me.panRight.Location = New System.Drawing.Point(695, 114)
        Me.panRight.Name = "panRight"
        Me.panRight.Size = New System.Drawing.Size(200, 519)
        Me.panRight.TabIndex = 19
        '
        'ckbWatch
        '
        Me.ckbWatch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ckbWatch.AutoSize = True
        Me.ckbWatch.Location = New System.Drawing.Point(106, 497)
        Me.ckbWatch.Name = "ckbWatch"
        Me.ckbWatch.Size = New System.Drawing.Size(91, 17)
        Me.ckbWatch.TabIndex = 8
        Me.ckbWatch.Text = CkbWatchText()
        Me.ckbWatch.UseVisualStyleBackColor = True
        AddHandler Me.ckbWatch.CheckedChanged, AddressOf ckbWatch_CheckedChanged
        '
        'btnWatch
        '
        Me.btnWatch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnWatch.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btnWatch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWatch.Location = New System.Drawing.Point(3, 493)
        Me.btnWatch.Name = "btnWatch"
        Me.btnWatch.Size = New System.Drawing.Size(90, 23)
        Me.btnWatch.TabIndex = 7
        Me.btnWatch.Text = BtnWatchText()
        Me.btnWatch.UseVisualStyleBackColor = True
        AddHandler Me.btnWatch.Click, AddressOf btnWatch_Click
        '
        'tabFiles
        '
        Me.tabFiles.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabFiles.Controls.Add(Me.tabPrinter)
        Me.tabFiles.Controls.Add(Me.tabPages)
        Me.tabFiles.Controls.Add(Me.tabCopy)
        Me.tabFiles.Location = New System.Drawing.Point(3, 141)
        Me.tabFiles.Name = "tabFiles"
        Me.tabFiles.SelectedIndex = 0
        Me.tabFiles.Size = New System.Drawing.Size(194, 350)
        Me.tabFiles.TabIndex = 6
        '
        'tabPrinter
        '
        Me.tabPrinter.BackColor = System.Drawing.SystemColors.Control
        Me.tabPrinter.Controls.Add(Me.cobColorStyle)
        Me.tabPrinter.Controls.Add(Me.cobColorType)
        Me.tabPrinter.Controls.Add(Me.cobRotate)
        Me.tabPrinter.Controls.Add(Me.lblColorStyle)
        Me.tabPrinter.Controls.Add(Me.cobPaper)
        Me.tabPrinter.Controls.Add(Me.lblRotate)
        Me.tabPrinter.Controls.Add(Me.txtName)
        Me.tabPrinter.Controls.Add(Me.lblColorType)
        Me.tabPrinter.Controls.Add(Me.lblOrien)
        Me.tabPrinter.Controls.Add(Me.lblName)
        Me.tabPrinter.Location = New System.Drawing.Point(4, 22)
        Me.tabPrinter.Name = "tabPrinter"
        Me.tabPrinter.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPrinter.Size = New System.Drawing.Size(186, 324)
        Me.tabPrinter.TabIndex = 0
        Me.tabPrinter.Text = TabPrinterText()
        '
        'cobColorStyle
        '
        Me.cobColorStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobColorStyle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cobColorStyle.FormattingEnabled = True
        Me.cobColorStyle.Items.AddRange(New Object() {ColorStyleItem1(), ColorStyleItem2(StringTable.GetString(48950)), ColorStyleItem3(), ColorStyleItem4(), ColorStyleItem5(StringTable.GetString(49042)), ColorStyleItem6()})
        Me.cobColorStyle.Location = New System.Drawing.Point(9, 230)
        Me.cobColorStyle.Name = "cobColorStyle"
        Me.cobColorStyle.Size = New System.Drawing.Size(156, 21)
        Me.cobColorStyle.TabIndex = 9
        '
        'cobColorType
        '
        Me.cobColorType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobColorType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cobColorType.FormattingEnabled = True
        Me.cobColorType.Items.AddRange(New Object() {ColorTypeItem1(StringTable.GetString(49134))})
        Me.cobColorType.Location = New System.Drawing.Point(9, 180)
        Me.cobColorType.Name = "cobColorType"
        Me.cobColorType.Size = New System.Drawing.Size(156, 21)
        Me.cobColorType.TabIndex = 7
        '
        'cobRotate
        '
        Me.cobRotate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobRotate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cobRotate.FormattingEnabled = True
        Me.cobRotate.Items.AddRange(New Object() {RotateItem1(), RotateItem2(), RotateItem3(StringTable.GetString(49162)), RotateItem4(StringTable.GetString(49230)), RotateItem5(), RotateItem6()})
        Me.cobRotate.Location = New System.Drawing.Point(9, 130)
        Me.cobRotate.Name = "cobRotate"
        Me.cobRotate.Size = New System.Drawing.Size(156, 21)
        Me.cobRotate.TabIndex = 5
        '
        'lblColorStyle
        '
        Me.lblColorStyle.AutoSize = True
        Me.lblColorStyle.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblColorStyle.Location = New System.Drawing.Point(6, 214)
        Me.lblColorStyle.Name = "lblColorStyle"
        Me.lblColorStyle.Size = New System.Drawing.Size(52, 13)
        Me.lblColorStyle.TabIndex = 8
        Me.lblColorStyle.Text = LblColorStyleText(StringTable.GetString(49298))
        '
        'cobPaper
        '
        Me.cobPaper.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cobPaper.FormattingEnabled = True
        Me.cobPaper.Items.AddRange(New Object() {PaperItem1(), PaperItem2(), PaperItem3(StringTable.GetString(49350))})
        Me.cobPaper.Location = New System.Drawing.Point(6, 29)
        Me.cobPaper.Name = "cobPaper"
        Me.cobPaper.Size = New System.Drawing.Size(159, 21)
        Me.cobPaper.TabIndex = 1
        Me.cobPaper.Text = CobPaperText()
        AddHandler Me.cobPaper.TextChanged, AddressOf cobPaper_TextChanged
        AddHandler Me.cobPaper.Validating, AddressOf cobPaper_Validating
        '
        'lblRotate
        '
        Me.lblRotate.AutoSize = True
        Me.lblRotate.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblRotate.Location = New System.Drawing.Point(6, 164)
        Me.lblRotate.Name = "lblRotate"
        Me.lblRotate.Size = New System.Drawing.Size(65, 13)
        Me.lblRotate.TabIndex = 6
        Me.lblRotate.Text = LblRotateText()
        '
        'txtName
        '
        Me.txtName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtName.FormattingEnabled = True
        Me.txtName.Items.AddRange(New Object() {NameItem1(), NameItem2(StringTable.GetString(49378)), NameItem3(StringTable.GetString(49406))})
        Me.txtName.Location = New System.Drawing.Point(9, 80)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(156, 21)
        Me.txtName.TabIndex = 3
        '
        'lblColorType
        '
        Me.lblColorType.AutoSize = True
        Me.lblColorType.Location = New System.Drawing.Point(6, 114)
        Me.lblColorType.Name = "lblColorType"
        Me.lblColorType.Size = New System.Drawing.Size(39, 13)
        Me.lblColorType.TabIndex = 4
        Me.lblColorType.Text = LblColorTypeText(StringTable.GetString(49434))
        '
        'lblOrien
        '
        Me.lblOrien.AutoSize = True
        Me.lblOrien.Location = New System.Drawing.Point(6, 64)
        Me.lblOrien.Name = "lblOrien"
        Me.lblOrien.Size = New System.Drawing.Size(65, 13)
        Me.lblOrien.TabIndex = 2
        Me.lblOrien.Text = LblOrienText()
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(6, 13)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(65, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = LblNameText()
        '
        'tabPages
        '
        Me.tabPages.BackColor = System.Drawing.SystemColors.Control
        Me.tabPages.Controls.Add(Me.ckbCollated)
        Me.tabPages.Controls.Add(Me.cobTwo)
        Me.tabPages.Controls.Add(Me.cobClip)
        Me.tabPages.Controls.Add(Me.cobBox)
        Me.tabPages.Controls.Add(Me.lblTwo)
        Me.tabPages.Controls.Add(Me.cobSide)
        Me.tabPages.Controls.Add(Me.lblSide)
        Me.tabPages.Controls.Add(Me.lblClip)
        Me.tabPages.Controls.Add(Me.lblBox)
        Me.tabPages.Location = New System.Drawing.Point(4, 22)
        Me.tabPages.Name = "tabPages"
        Me.tabPages.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPages.Size = New System.Drawing.Size(186, 324)
        Me.tabPages.TabIndex = 1
        Me.tabPages.Text = TabPagesText()
        '
        'ckbCollated
        '
        Me.ckbCollated.AutoSize = True
        Me.ckbCollated.Location = New System.Drawing.Point(9, 16)
        Me.ckbCollated.Name = "ckbCollated"
        Me.ckbCollated.Size = New System.Drawing.Size(120, 17)
        Me.ckbCollated.TabIndex = 0
        Me.ckbCollated.Text = CkbCollatedText()
        Me.ckbCollated.UseVisualStyleBackColor = True
        '
        'cobTwo
        '
        Me.cobTwo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobTwo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cobTwo.FormattingEnabled = True
        Me.cobTwo.Items.AddRange(New Object() {TwoItem1(StringTable.GetString(49486)), TwoItem2(StringTable.GetString(49514)), TwoItem3(), TwoItem4()})
        Me.cobTwo.Location = New System.Drawing.Point(9, 212)
        Me.cobTwo.Name = "cobTwo"
        Me.cobTwo.Size = New System.Drawing.Size(156, 21)
        Me.cobTwo.TabIndex = 8
        '
        'cobClip
        '
        Me.cobClip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobClip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cobClip.FormattingEnabled = True
        Me.cobClip.Items.AddRange(New Object() {ClipItem1(), ClipItem2(StringTable.GetString(49646)), ClipItem3(StringTable.GetString(49698)), ClipItem4(), ClipItem5()})
        Me.cobClip.Location = New System.Drawing.Point(9, 162)
        Me.cobClip.Name = "cobClip"
        Me.cobClip.Size = New System.Drawing.Size(156, 21)
        Me.cobClip.TabIndex = 6
        '
        'cobBox
        '
        Me.cobBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cobBox.FormattingEnabled = True
        Me.cobBox.Items.AddRange(New Object() {BoxItem1()})
        Me.cobBox.Location = New System.Drawing.Point(9, 62)
        Me.cobBox.Name = "cobBox"
        Me.cobBox.Size = New System.Drawing.Size(156, 21)
        Me.cobBox.TabIndex = 2
        '
        'lblTwo
        '
        Me.lblTwo.AutoSize = True
        Me.lblTwo.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblTwo.Location = New System.Drawing.Point(6, 196)
        Me.lblTwo.Name = "lblTwo"
        Me.lblTwo.Size = New System.Drawing.Size(52, 13)
        Me.lblTwo.TabIndex = 7
        Me.lblTwo.Text = LblTwoText()
        '
        'cobSide
        '
        Me.cobSide.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobSide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cobSide.FormattingEnabled = True
        Me.cobSide.Items.AddRange(New Object() {SideItem1(StringTable.GetString(49790)), SideItem2(), SideItem3()})
        Me.cobSide.Location = New System.Drawing.Point(9, 112)
        Me.cobSide.Name = "cobSide"
        Me.cobSide.Size = New System.Drawing.Size(156, 21)
        Me.cobSide.TabIndex = 4
        '
        'lblSide
        '
        Me.lblSide.AutoSize = True
        Me.lblSide.Location = New System.Drawing.Point(6, 146)
        Me.lblSide.Name = "lblSide"
        Me.lblSide.Size = New System.Drawing.Size(39, 13)
        Me.lblSide.TabIndex = 5
        Me.lblSide.Text = LblSideText()
        '
        'lblClip
        '
        Me.lblClip.AutoSize = True
        Me.lblClip.Location = New System.Drawing.Point(6, 46)
        Me.lblClip.Name = "lblClip"
        Me.lblClip.Size = New System.Drawing.Size(65, 13)
        Me.lblClip.TabIndex = 1
        Me.lblClip.Text = LblClipText(StringTable.GetString(49818))
        '
        'lblBox
        '
        Me.lblBox.AutoSize = True
        Me.lblBox.Location = New System.Drawing.Point(6, 96)
        Me.lblBox.Name = "lblBox"
        Me.lblBox.Size = New System.Drawing.Size(65, 13)
        Me.lblBox.TabIndex = 3
        Me.lblBox.Text = LblBoxText()
        '
        'tabCopy
        '
        Me.tabCopy.BackColor = System.Drawing.SystemColors.Control
        Me.tabCopy.Controls.Add(Me.ckPS)
        Me.tabCopy.Location = New System.Drawing.Point(4, 22)
        Me.tabCopy.Name = "tabCopy"
        Me.tabCopy.Size = New System.Drawing.Size(186, 324)
        Me.tabCopy.TabIndex = 2
        Me.tabCopy.Text = TabCopyText(StringTable.GetString(49870))
        '
        'ckPS
        '
        Me.ckPS.AutoSize = True
        Me.ckPS.Checked = True
        Me.ckPS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckPS.Location = New System.Drawing.Point(9, 16)
        Me.ckPS.Name = "ckPS"
        Me.ckPS.Size = New System.Drawing.Size(158, 17)
        Me.ckPS.TabIndex = 0
        Me.ckPS.Text = CkPSText(StringTable.GetString(49922))
        Me.ckPS.UseVisualStyleBackColor = True
        '
        'numCopy
        '
        Me.numCopy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numCopy.Location = New System.Drawing.Point(10, 95)
        Me.numCopy.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numCopy.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numCopy.Name = "numCopy"
        Me.numCopy.Size = New System.Drawing.Size(70, 22)
        Me.numCopy.TabIndex = 4
        Me.numCopy.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblCopies
        '
        Me.lblCopies.AutoSize = True
        Me.lblCopies.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCopies.Location = New System.Drawing.Point(7, 76)
        Me.lblCopies.Name = "lblCopies"
        Me.lblCopies.Size = New System.Drawing.Size(65, 13)
        Me.lblCopies.TabIndex = 3
        Me.lblCopies.Text = LblCopiesText(StringTable.GetString(50014))
        '
        'lblClassify
        '
        Me.lblClassify.AutoSize = True
        Me.lblClassify.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblClassify.Location = New System.Drawing.Point(7, 24)
        Me.lblClassify.Name = "lblClassify"
        Me.lblClassify.Size = New System.Drawing.Size(78, 13)
        Me.lblClassify.TabIndex = 1
        Me.lblClassify.Text = LblClassifyText()
        '
        'cobPrinter
        '
        Me.cobPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobPrinter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cobPrinter.FormattingEnabled = True
        Me.cobPrinter.Items.AddRange(New Object() {PrinterItem1(StringTable.GetString(50066)), PrinterItem2(), PrinterItem3()})
        Me.cobPrinter.Location = New System.Drawing.Point(86, 94)
        Me.cobPrinter.Name = "cobPrinter"
        Me.cobPrinter.Size = New System.Drawing.Size(99, 21)
        Me.cobPrinter.TabIndex = 5
        AddHandler Me.cobPrinter.MouseHover, AddressOf cobPrinter_MouseHover
        '
        'cobParams
        '
        Me.cobParams.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobParams.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cobParams.FormattingEnabled = True
        Me.cobParams.Location = New System.Drawing.Point(10, 42)
        Me.cobParams.Name = "cobParams"
        Me.cobParams.Size = New System.Drawing.Size(175, 21)
        Me.cobParams.TabIndex = 2
        '
        'btnScan
        '
        Me.btnScan.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btnScan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnScan.Image = Global.OfficePrinter.Properties.Resources.ScanImage()
        Me.btnScan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnScan.Location = New System.Drawing.Point(125, 13)
        Me.btnScan.Name = "btnScan"
        Me.btnScan.Size = New System.Drawing.Size(60, 23)
        Me.btnScan.TabIndex = 0
        Me.btnScan.Text = BtnScanText(StringTable.GetString(50094))
        Me.btnScan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnScan.UseVisualStyleBackColor = True
        AddHandler Me.btnScan.Click, AddressOf btnScan_Click
        '
        'btnSend
        '
        Me.btnSend.SetImage(Global.OfficePrinter.Properties.Resources.SendImage())
        Me.btnSend.Location = New System.Drawing.Point(328, 33)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(65, 60)
        Me.btnSend.TabIndex = 9
        Me.btnSend.SetCaption(BtnSendText())
        AddHandler Me.btnSend.Click, AddressOf btnSend_Click
        '
        'btnSetup
        '
        Me.btnSetup.SetImage(Global.OfficePrinter.Properties.Resources.SetupImage())
        Me.btnSetup.Location = New System.Drawing.Point(730, 32)
        Me.btnSetup.Name = "btnSetup"
        Me.btnSetup.Size = New System.Drawing.Size(65, 60)
        Me.btnSetup.TabIndex = 16
        Me.btnSetup.SetCaption(BtnSetupText())
        AddHandler Me.btnSetup.Click, AddressOf btnSetup_Click
        '
        'btnStop
        '
        Me.btnStop.FlatAppearance.BorderSize = 0
        Me.btnStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStop.Image = Global.OfficePrinter.Properties.Resources.StopPauseImage()
        Me.btnStop.Location = New System.Drawing.Point(600, 92)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(65, 16)
        Me.btnStop.TabIndex = 14
        Me.btnStop.UseVisualStyleBackColor = True
        AddHandler Me.btnStop.Click, AddressOf btnStop_Click
        '
        'btnPause
        '
        Me.btnPause.FlatAppearance.BorderSize = 0
        Me.btnPause.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPause.Image = Global.OfficePrinter.Properties.Resources.StopPauseImage()
        Me.btnPause.Location = New System.Drawing.Point(198, 92)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(65, 16)
        Me.btnPause.TabIndex = 7
        Me.btnPause.UseVisualStyleBackColor = True
        AddHandler Me.btnPause.Click, AddressOf btnPause_Click
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.FlatAppearance.BorderSize = 0
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Image = Global.OfficePrinter.Properties.Resources.DeleteImage()
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDelete.Location = New System.Drawing.Point(132, 62)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(65, 30)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = BtnDeleteText()
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.UseVisualStyleBackColor = True
        AddHandler Me.btnDelete.Click, AddressOf btnDelete_Click
        '
        'btnUp
        '
        Me.btnUp.Enabled = False
        Me.btnUp.FlatAppearance.BorderSize = 0
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUp.Image = Global.OfficePrinter.Properties.Resources.UpImage()
        Me.btnUp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUp.Location = New System.Drawing.Point(132, 32)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(65, 30)
        Me.btnUp.TabIndex = 4
        Me.btnUp.Text = BtnUpText()
        Me.btnUp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUp.UseVisualStyleBackColor = True
        AddHandler Me.btnUp.Click, AddressOf btnUp_Click
        '
        'cmsPrinter
        '
        Me.cmsPrinter.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiPrint})
        Me.cmsPrinter.Name = "cmsPrinter"
        Me.cmsPrinter.Size = New System.Drawing.Size(199, 28)
        '
        'tsmiPrint
        '
        Me.tsmiPrint.Name = "tsmiPrint"
        Me.tsmiPrint.Size = New System.Drawing.Size(198, 24)
        Me.tsmiPrint.Text = TsmiPrintText(StringTable.GetString(50122))
        AddHandler Me.tsmiPrint.Click, AddressOf tsmiPrint_Click
        '
        'cmsParams
        '
        Me.cmsParams.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiModify, Me.tsmiDelete})
        Me.cmsParams.Name = "cmsParams"
        Me.cmsParams.Size = New System.Drawing.Size(199, 52)
        '
        'tsmiModify
        '
        Me.tsmiModify.Name = "tsmiModify"
        Me.tsmiModify.Size = New System.Drawing.Size(198, 24)
        Me.tsmiModify.Text = TsmiModifyText(StringTable.GetString(50214))
        AddHandler Me.tsmiModify.Click, AddressOf tsmiModify_Click
        '
        'tsmiDelete
        '
        Me.tsmiDelete.Name = "tsmiDelete"
        Me.tsmiDelete.Size = New System.Drawing.Size(198, 24)
        Me.tsmiDelete.Text = TsmiDeleteText()
        AddHandler Me.tsmiDelete.Click, AddressOf tsmiDelete_Click
        '
        'dlgOpen
        '
        Me.dlgOpen.FileName = DlgOpenFileName(StringTable.GetString(50282))
        '
        'panTool
        '
        Me.panTool.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panTool.Location = New System.Drawing.Point(2, 32)
        Me.panTool.Name = "panTool"
        Me.panTool.Size = New System.Drawing.Size(896, 76)
        Me.panTool.TabIndex = 30
        '
        'divider1
        '
        Me.divider1.Location = New System.Drawing.Point(795, 32)
        Me.divider1.Name = "btnColorType"
        Me.divider1.Size = New System.Drawing.Size(1, 76)
        Me.divider1.TabIndex = 21
        '
        'divider2
        '
        Me.divider2.Location = New System.Drawing.Point(599, 32)
        Me.divider2.Name = "btnSend2"
        Me.divider2.Size = New System.Drawing.Size(1, 76)
        Me.divider2.TabIndex = 17
        '
        'divider3
        '
        Me.divider3.Location = New System.Drawing.Point(469, 32)
        Me.divider3.Name = "btnRotate"
        Me.divider3.Size = New System.Drawing.Size(1, 76)
        Me.divider3.TabIndex = 13
        '
        'divider4
        '
        Me.divider4.Location = New System.Drawing.Point(197, 32)
        Me.divider4.Name = "btnColorStyle"
        Me.divider4.Size = New System.Drawing.Size(1, 76)
        Me.divider4.TabIndex = 8
        '
        'btnAdd
        '
        Me.btnAdd.SetImage(Global.OfficePrinter.Properties.Resources.AddImage())
        Me.btnAdd.Location = New System.Drawing.Point(2, 33)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(65, 60)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.SetCaption(BtnAddText(StringTable.GetString(50334)))
        AddHandler Me.btnAdd.Click, AddressOf btnAdd_Click
        '
        'btnRemove
        '
        Me.btnRemove.SetImage(Global.OfficePrinter.Properties.Resources.RemoveImage())
        Me.btnRemove.Location = New System.Drawing.Point(67, 33)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(65, 60)
        Me.btnRemove.TabIndex = 3
        Me.btnRemove.SetCaption(BtnRemoveText(StringTable.GetString(50386)))
        AddHandler Me.btnRemove.Click, AddressOf btnRemove_Click
        '
        'btnClear
        '
        Me.btnClear.SetImage(Global.OfficePrinter.Properties.Resources.ClearImage())
        Me.btnClear.Location = New System.Drawing.Point(198, 33)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(65, 60)
        Me.btnClear.TabIndex = 6
        Me.btnClear.SetCaption(BtnClearText(StringTable.GetString(50438)))
        AddHandler Me.btnClear.Click, AddressOf btnClear_Click
        '
        'btnHelp
        '
        Me.btnHelp.SetImage(Global.OfficePrinter.Properties.Resources.HelpImage())
        Me.btnHelp.Location = New System.Drawing.Point(263, 33)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(65, 60)
        Me.btnHelp.TabIndex = 8
        Me.btnHelp.SetCaption(BtnHelpText())
        AddHandler Me.btnHelp.Click, AddressOf btnHelp_Click
        '
        'btnOption
        '
        Me.btnOption.SetImage(Global.OfficePrinter.Properties.Resources.OptionImage())
        Me.btnOption.Location = New System.Drawing.Point(470, 33)
        Me.btnOption.Name = "btnOption"
        Me.btnOption.Size = New System.Drawing.Size(65, 60)
        Me.btnOption.TabIndex = 11
        Me.btnOption.SetCaption(BtnOptionText())
        AddHandler Me.btnOption.Click, AddressOf btnOption_Click
        '
        'btnPages
        '
        Me.btnPages.SetImage(Global.OfficePrinter.Properties.Resources.PagesImage())
        Me.btnPages.Location = New System.Drawing.Point(534, 33)
        Me.btnPages.Name = "btnPages"
        Me.btnPages.Size = New System.Drawing.Size(65, 60)
        Me.btnPages.TabIndex = 12
        Me.btnPages.SetCaption(BtnPagesText(StringTable.GetString(50490)))
        AddHandler Me.btnPages.Click, AddressOf btnPages_Click
        '
        'btnFileConvert
        '
        Me.btnFileConvert.SetImage(Global.OfficePrinter.Properties.Resources.FileConvertImage())
        Me.btnFileConvert.Location = New System.Drawing.Point(665, 33)
        Me.btnFileConvert.Name = "btnFileConvert"
        Me.btnFileConvert.Size = New System.Drawing.Size(65, 60)
        Me.btnFileConvert.TabIndex = 15
        Me.btnFileConvert.SetCaption(BtnFileConvertText())
        AddHandler Me.btnFileConvert.Click, AddressOf btnFileConvert_Click
        '
        'btnNewPrint
        '
        Me.btnNewPrint.SetImage(Global.OfficePrinter.Properties.Resources.NewPrintImage())
        Me.btnNewPrint.Location = New System.Drawing.Point(600, 33)
        Me.btnNewPrint.Name = "btnNewPrint"
        Me.btnNewPrint.Size = New System.Drawing.Size(65, 60)
        Me.btnNewPrint.TabIndex = 13
        Me.btnNewPrint.SetCaption(BtnNewPrintText())
        AddHandler Me.btnNewPrint.Click, AddressOf btnNewPrint_Click
        '
        'btnBox
        '
        Me.btnBox.SetImage(Global.OfficePrinter.Properties.Resources.BoxImage())
        Me.btnBox.Location = New System.Drawing.Point(796, 32)
        Me.btnBox.Name = "btnBox"
        Me.btnBox.Size = New System.Drawing.Size(65, 60)
        Me.btnBox.TabIndex = 17
        Me.btnBox.SetCaption(BtnBoxText())
        AddHandler Me.btnBox.Click, AddressOf btnBox_Click
        '
        'cmsOutPath
        '
        Me.cmsOutPath.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenOutputPathToolStripMenuItem, Me.CopyOutputPathToolStripMenuItem})
        Me.cmsOutPath.Name = "cmsOutPath"
        Me.cmsOutPath.Size = New System.Drawing.Size(139, 52)
        '
        'OpenOutputPathToolStripMenuItem
        '
        Me.OpenOutputPathToolStripMenuItem.Name = "OpenOutputPathToolStripMenuItem"
        Me.OpenOutputPathToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.OpenOutputPathToolStripMenuItem.Text = OpenOutputPathText()
        AddHandler Me.OpenOutputPathToolStripMenuItem.Click, AddressOf OpenOutputPathToolStripMenuItem_Click
        '
        'CopyOutputPathToolStripMenuItem
        '
        Me.CopyOutputPathToolStripMenuItem.Name = "CopyOutputPathToolStripMenuItem"
        Me.CopyOutputPathToolStripMenuItem.Size = New System.Drawing.Size(138, 24)
        Me.CopyOutputPathToolStripMenuItem.Text = CopyOutputPathText()
        AddHandler Me.CopyOutputPathToolStripMenuItem.Click, AddressOf CopyOutputPathToolStripMenuItem_Click
        '
        'lblDrag
        '
        Me.lblDrag.AutoSize = True
        Me.lblDrag.BackColor = System.Drawing.Color.White
        Me.lblDrag.Font = New System.Drawing.Font(LblDragFontName(StringTable.GetString(50542)), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrag.ForeColor = System.Drawing.Color.DarkGray
        Me.lblDrag.Location = New System.Drawing.Point(274, 352)
        Me.lblDrag.Name = "lblDrag"
        Me.lblDrag.Size = New System.Drawing.Size(146, 42)
        Me.lblDrag.TabIndex = 31
        Me.lblDrag.Text = LblDragText()
        Me.lblDrag.AllowDrop = True
        AddHandler Me.lblDrag.DragDrop, AddressOf lblDrag_DragDrop
        AddHandler Me.lblDrag.DragEnter, AddressOf lblDrag_DragEnter
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 660)
        Me.Controls.Add(Me.lblDrag)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.btnSetup)
        Me.Controls.Add(Me.btnBox)
        Me.Controls.Add(Me.btnNewPrint)
        Me.Controls.Add(Me.btnFileConvert)
        Me.Controls.Add(Me.btnPages)
        Me.Controls.Add(Me.btnOption)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.divider1)
        Me.Controls.Add(Me.divider2)
        Me.Controls.Add(Me.divider3)
        Me.Controls.Add(Me.divider4)
        Me.Controls.Add(Me.panRight)
        Me.Controls.Add(Me.lsvMain)
        Me.Controls.Add(Me.stsMain)
        Me.Controls.Add(Me.panInA3)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnPause)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.panTool)
        SetFormIcon(CType(resources.GetObject(IconResourceKey()), System.Drawing.Icon))
        Me.Location = New System.Drawing.Point(0, 0)
        Me.MinimumSize = New System.Drawing.Size(800, 400)
        Me.Name = "frmMain"
        Me.Text = FormText()
        AddHandler Me.FormClosing, AddressOf MainForm_FormClosing
        AddHandler Me.FormClosed, AddressOf MainForm_FormClosed
        AddHandler Me.Load, AddressOf MainForm_Load
        Me.Controls.SetChildIndex(Me.panTool, 0)
        Me.Controls.SetChildIndex(Me.btnUp, 0)
        Me.Controls.SetChildIndex(Me.btnDelete, 0)
        Me.Controls.SetChildIndex(Me.btnPause, 0)
        Me.Controls.SetChildIndex(Me.btnStop, 0)
        Me.Controls.SetChildIndex(Me.panInA3, 0)
        Me.Controls.SetChildIndex(Me.stsMain, 0)
        Me.Controls.SetChildIndex(Me.lsvMain, 0)
        Me.Controls.SetChildIndex(Me.panRight, 0)
        Me.Controls.SetChildIndex(Me.divider4, 0)
        Me.Controls.SetChildIndex(Me.divider3, 0)
        Me.Controls.SetChildIndex(Me.divider2, 0)
        Me.Controls.SetChildIndex(Me.divider1, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.Controls.SetChildIndex(Me.btnRemove, 0)
        Me.Controls.SetChildIndex(Me.btnClear, 0)
        Me.Controls.SetChildIndex(Me.btnHelp, 0)
        Me.Controls.SetChildIndex(Me.btnOption, 0)
        Me.Controls.SetChildIndex(Me.btnPages, 0)
        Me.Controls.SetChildIndex(Me.btnFileConvert, 0)
        Me.Controls.SetChildIndex(Me.btnNewPrint, 0)
        Me.Controls.SetChildIndex(Me.btnBox, 0)
        Me.Controls.SetChildIndex(Me.btnSetup, 0)
        Me.Controls.SetChildIndex(Me.btnSend, 0)
        Me.Controls.SetChildIndex(Me.lblDrag, 0)
        Me.panInA3.ResumeLayout(False)
        Me.panInA3.PerformLayout()
        Me.stsMain.ResumeLayout(False)
        Me.stsMain.PerformLayout()
        Me.cmsCtx.ResumeLayout(False)
        Me.panRight.ResumeLayout(False)
        Me.panRight.PerformLayout()
        Me.tabFiles.ResumeLayout(False)
        Me.tabPrinter.ResumeLayout(False)
        Me.tabPrinter.PerformLayout()
        Me.tabPages.ResumeLayout(False)
        Me.tabPages.PerformLayout()
        Me.tabCopy.ResumeLayout(False)
        Me.tabCopy.PerformLayout()
        CType(Me.numCopy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsPrinter.ResumeLayout(False)
        Me.cmsParams.ResumeLayout(False)
        Me.cmsOutPath.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
