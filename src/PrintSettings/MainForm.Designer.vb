Namespace PrintSettings
    Partial Class MainForm
        Inherits BaseForm

        Private Sub InitializeComponent()
            If LicenseCryptoHelpers.StringTable.IsReady(5760) Then
                Me.components = New System.ComponentModel.Container()
                Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
                Me.FooterCheckBox = New System.Windows.Forms.CheckBox()
                Me.Panel1 = New System.Windows.Forms.Panel()
                Me.CheckBox1 = New System.Windows.Forms.CheckBox()
                Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
                Me.ProgressScan = New System.Windows.Forms.ToolStripProgressBar()
                Me.scan_status = New System.Windows.Forms.ToolStripStatusLabel()
                Me.listprint_view = New System.Windows.Forms.ListView()
                Me.cheader = New System.Windows.Forms.ColumnHeader()
                Me.ceheader1 = New System.Windows.Forms.ColumnHeader()
                Me.ceheader2 = New System.Windows.Forms.ColumnHeader()
                Me.ceheader3 = New System.Windows.Forms.ColumnHeader()
                Me.ceheader4 = New System.Windows.Forms.ColumnHeader()
                Me.ceheader5 = New System.Windows.Forms.ColumnHeader()
                Me.ceheader6 = New System.Windows.Forms.ColumnHeader()
                Me.ContextMenu1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
                Me.CancelPrint = New System.Windows.Forms.ToolStripMenuItem()
                Me.ReprintFile = New System.Windows.Forms.ToolStripMenuItem()
                Me.StopPrinter = New System.Windows.Forms.ToolStripMenuItem()
                Me.Panel2 = New System.Windows.Forms.Panel()
                Me.CheckBox2 = New System.Windows.Forms.CheckBox()
                Me.Searchbtn = New System.Windows.Forms.Button()
                Me.TabControl1 = New System.Windows.Forms.TabControl()
                Me.GeneralTab = New System.Windows.Forms.TabPage()
                Me.ExplorerChooser = New System.Windows.Forms.ComboBox()
                Me.SubFolderChooser = New System.Windows.Forms.ComboBox()
                Me.FileTypeChooser = New System.Windows.Forms.ComboBox()
                Me.printerset = New System.Windows.Forms.Label()
                Me.PrinterChooser = New System.Windows.Forms.ComboBox()
                Me.libraryset = New System.Windows.Forms.Label()
                Me.ExplorerRootFolder = New System.Windows.Forms.ComboBox()
                Me.folderset = New System.Windows.Forms.Label()
                Me.filetypeset = New System.Windows.Forms.Label()
                Me.choosefolder = New System.Windows.Forms.Label()
                Me.LogsTab = New System.Windows.Forms.TabPage()
                Me.UseCustomHeader = New System.Windows.Forms.CheckBox()
                Me.HeaderTypeChoose = New System.Windows.Forms.ComboBox()
                Me.DataFromChoose = New System.Windows.Forms.ComboBox()
                Me.TypeDataChoose = New System.Windows.Forms.ComboBox()
                Me.mustin = New System.Windows.Forms.Label()
                Me.DirectionData = New System.Windows.Forms.ComboBox()
                Me.datefrom = New System.Windows.Forms.Label()
                Me.dataforheader = New System.Windows.Forms.Label()
                Me.typedata = New System.Windows.Forms.Label()
                Me.ScannerTap = New System.Windows.Forms.TabPage()
                Me.EnhHeaderTrkBar = New System.Windows.Forms.CheckBox()
                Me.ScaneTrackBar = New System.Windows.Forms.NumericUpDown()
                Me.brightenXlabel = New System.Windows.Forms.Label()
                Me.brightenYlabel = New System.Windows.Forms.Label()
                Me.HnctrackBar = New System.Windows.Forms.ComboBox()
                Me.WnctrackBar = New System.Windows.Forms.ComboBox()
                Me.brightenx = New System.Windows.Forms.Button()
                Me.xaxis1 = New ImageButton()
                Me.yaxis1 = New ImageButton()
                Me.Button2 = New System.Windows.Forms.Button()
                Me.Button1 = New System.Windows.Forms.Button()
                Me.cmopenhardcopy = New System.Windows.Forms.Button()
                Me.openhardcopy = New System.Windows.Forms.Button()
                Me.BirthDayRightClick = New System.Windows.Forms.ContextMenuStrip(Me.components)
                Me.ResetDateContext = New System.Windows.Forms.ToolStripMenuItem()
                Me.CalendarRightClick = New System.Windows.Forms.ContextMenuStrip(Me.components)
                Me.UseThisSkin = New System.Windows.Forms.ToolStripMenuItem()
                Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
                Me.OpenFileLib = New System.Windows.Forms.OpenFileDialog()
                Me.OpenFolder = New System.Windows.Forms.FolderBrowserDialog()
                Me.SaveFile = New System.Windows.Forms.SaveFileDialog()
                Me.DocsMinimizeNoti = New System.Windows.Forms.Panel()
                Me.Label19 = New Divider(Me.components)
                Me.Label18 = New Divider(Me.components)
                Me.Label15 = New Divider(Me.components)
                Me.Label14 = New Divider(Me.components)
                Me.startbegin = New ImageButton()
                Me.Getheader = New ImageButton()
                Me.Button12 = New ImageButton()
                Me.Closebtn = New ImageButton()
                Me.ColorsBtn = New ImageButton()
                Me.Deletebtn = New ImageButton()
                Me.connectbtn = New ImageButton()
                Me.PrinterBtn = New ImageButton()
                Me.BirthDaybtn = New ImageButton()
                Me.Label13 = New System.Windows.Forms.ContextMenuStrip(Me.components)
                Me.IgnoeDelete = New System.Windows.Forms.ToolStripMenuItem()
                Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
                Me.Label7 = New System.Windows.Forms.Label()
                Me.Panel1.SuspendLayout()
                Me.StatusStrip1.SuspendLayout()
                Me.ContextMenu1.SuspendLayout()
                Me.Panel2.SuspendLayout()
                Me.TabControl1.SuspendLayout()
                Me.GeneralTab.SuspendLayout()
                Me.LogsTab.SuspendLayout()
                Me.ScannerTap.SuspendLayout()
                CType(Me.ScaneTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
                Me.BirthDayRightClick.SuspendLayout()
                Me.CalendarRightClick.SuspendLayout()
                Me.Label13.SuspendLayout()
                Me.SuspendLayout()
                '
                'FooterCheckBox
                '
                Me.FooterCheckBox.AutoSize = True
                Me.FooterCheckBox.Location = New System.Drawing.Point(3, 22)
                Me.FooterCheckBox.Name = LicenseCryptoHelpers.StringTable.GetString(1018)
                Me.FooterCheckBox.Size = New System.Drawing.Size(84, 19)
                Me.FooterCheckBox.TabIndex = 3
                Me.FooterCheckBox.Text = FooterCheckBoxText(LicenseCryptoHelpers.StringTable.GetString(46316))
                Me.FooterCheckBox.UseVisualStyleBackColor = True
                '
                'Panel1
                '
                Me.Panel1.Controls.Add(Me.CheckBox1)
                Me.Panel1.Controls.Add(Me.FooterCheckBox)
                Me.Panel1.Location = New System.Drawing.Point(37, 34)
                Me.Panel1.Name = LicenseCryptoHelpers.StringTable.GetString(1034)
                Me.Panel1.Size = New System.Drawing.Size(76, 78)
                Me.Panel1.TabIndex = 17
                '
                'CheckBox1
                '
                Me.CheckBox1.AutoSize = True
                Me.CheckBox1.Location = New System.Drawing.Point(4, 42)
                Me.CheckBox1.Name = LicenseCryptoHelpers.StringTable.GetString(1050)
                Me.CheckBox1.Size = New System.Drawing.Size(85, 19)
                Me.CheckBox1.TabIndex = 6
                Me.CheckBox1.Text = CheckBox1Text()
                Me.CheckBox1.UseVisualStyleBackColor = True
                AddHandler Me.CheckBox1.CheckedChanged, New System.EventHandler(AddressOf Me.CheckBox1_CheckedChanged)
                '
                'StatusStrip1
                '
                Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgressScan, Me.scan_status})
                Me.StatusStrip1.Location = New System.Drawing.Point(5, 16)
                Me.StatusStrip1.Name = LicenseCryptoHelpers.StringTable.GetString(1066)
                Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
                Me.StatusStrip1.Size = New System.Drawing.Size(26, 31)
                Me.StatusStrip1.SizingGrip = False
                Me.StatusStrip1.TabIndex = 14
                Me.StatusStrip1.Text = StatusStrip1Text()
                '
                'ProgressScan
                '
                Me.ProgressScan.Name = LicenseCryptoHelpers.StringTable.GetString(1082)
                Me.ProgressScan.Size = New System.Drawing.Size(56, 21)
                '
                'scan_status
                '
                Me.scan_status.Name = LicenseCryptoHelpers.StringTable.GetString(1098)
                Me.scan_status.Size = New System.Drawing.Size(69, 27)
                Me.scan_status.Text = ScanStatusText(LicenseCryptoHelpers.StringTable.GetString(46368))
                '
                'listprint_view
                '
                Me.listprint_view.AllowDrop = True
                Me.listprint_view.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
                Me.listprint_view.BorderStyle = System.Windows.Forms.BorderStyle.None
                Me.listprint_view.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.cheader, Me.ceheader1, Me.ceheader2, Me.ceheader3, Me.ceheader4, Me.ceheader5, Me.ceheader6})
                Me.listprint_view.ContextMenuStrip = Me.ContextMenu1
                Me.listprint_view.FullRowSelect = True
                Me.listprint_view.Location = New System.Drawing.Point(7, 120)
                Me.listprint_view.Name = LicenseCryptoHelpers.StringTable.GetString(1114)
                Me.listprint_view.Size = New System.Drawing.Size(180, 225)
                Me.listprint_view.TabIndex = 24
                Me.listprint_view.UseCompatibleStateImageBehavior = False
                Me.listprint_view.View = System.Windows.Forms.View.Details
                AddHandler Me.listprint_view.ColumnClick, New System.Windows.Forms.ColumnClickEventHandler(AddressOf Me.listprint_view_ColumnClick)
                AddHandler Me.listprint_view.ItemDrag, New System.Windows.Forms.ItemDragEventHandler(AddressOf Me.listprint_view_ItemDrag)
                AddHandler Me.listprint_view.SelectedIndexChanged, New System.EventHandler(AddressOf Me.listprint_view_SelectedIndexChanged)
                AddHandler Me.listprint_view.DragDrop, New System.Windows.Forms.DragEventHandler(AddressOf Me.listprint_view_DragDrop)
                AddHandler Me.listprint_view.DragEnter, New System.Windows.Forms.DragEventHandler(AddressOf Me.listprint_view_DragEnter)
                AddHandler Me.listprint_view.DragOver, New System.Windows.Forms.DragEventHandler(AddressOf Me.listprint_view_DragOver)
                AddHandler Me.listprint_view.DragLeave, New System.EventHandler(AddressOf Me.listprint_view_DragLeave)
                AddHandler Me.listprint_view.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf Me.listprint_view_KeyDown)
                AddHandler Me.listprint_view.Resize, New System.EventHandler(AddressOf Me.listprint_view_Resize)
                '
                'cheader
                '
                Me.cheader.Text = ColumnHeader0Text()
                Me.cheader.Width = 122
                '
                'ceheader1
                '
                Me.ceheader1.Text = ColumnHeader1Text(LicenseCryptoHelpers.StringTable.GetString(46420))
                Me.ceheader1.Width = 175
                '
                'ceheader2
                '
                Me.ceheader2.Text = ColumnHeader2Text()
                Me.ceheader2.Width = 72
                '
                'ceheader3
                '
                Me.ceheader3.Text = ColumnHeader3Text()
                Me.ceheader3.Width = 102
                '
                'ceheader4
                '
                Me.ceheader4.Text = ColumnHeader4Text()
                Me.ceheader4.Width = 74
                '
                'ceheader5
                '
                Me.ceheader5.Text = ColumnHeader5Text()
                Me.ceheader5.Width = 73
                '
                'ceheader6
                '
                Me.ceheader6.Text = ColumnHeader6Text(LicenseCryptoHelpers.StringTable.GetString(46448))
                Me.ceheader6.Width = 87
                '
                'ContextMenu1
                '
                Me.ContextMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelPrint, Me.ReprintFile, Me.StopPrinter})
                Me.ContextMenu1.Name = LicenseCryptoHelpers.StringTable.GetString(11410)
                Me.ContextMenu1.Size = New System.Drawing.Size(131, 79)
                '
                'CancelPrint
                '
                Me.CancelPrint.Enabled = False
                Me.CancelPrint.Image = Global.My.Resources.Resources.w4EIL3FmskM
                Me.CancelPrint.Name = LicenseCryptoHelpers.StringTable.GetString(11426)
                Me.CancelPrint.Size = New System.Drawing.Size(135, 25)
                Me.CancelPrint.Text = CancelPrintText(LicenseCryptoHelpers.StringTable.GetString(46476))
                AddHandler Me.CancelPrint.Click, New System.EventHandler(AddressOf Me.CancelPrint_Click)
                '
                'ReprintFile
                '
                Me.ReprintFile.Enabled = False
                Me.ReprintFile.Image = Global.My.Resources.Resources.caEILXdljD2
                Me.ReprintFile.Name = LicenseCryptoHelpers.StringTable.GetString(11442)
                Me.ReprintFile.Size = New System.Drawing.Size(134, 31)
                Me.ReprintFile.Text = ReprintFileText(LicenseCryptoHelpers.StringTable.GetString(46528))
                AddHandler Me.ReprintFile.Click, New System.EventHandler(AddressOf Me.ReprintFile_Click)
                '
                'StopPrinter
                '
                Me.StopPrinter.Enabled = False
                Me.StopPrinter.Image = Global.My.Resources.Resources.umnIZINbOCw
                Me.StopPrinter.Name = LicenseCryptoHelpers.StringTable.GetString(41184)
                Me.StopPrinter.Size = New System.Drawing.Size(134, 27)
                Me.StopPrinter.Text = StopPrinterText()
                AddHandler Me.StopPrinter.Click, New System.EventHandler(AddressOf Me.StopPrinter_Click)
                '
                'Panel2
                '
                Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
                Me.Panel2.Controls.Add(Me.CheckBox2)
                Me.Panel2.Controls.Add(Me.Searchbtn)
                Me.Panel2.Controls.Add(Me.TabControl1)
                Me.Panel2.Controls.Add(Me.ScaneTrackBar)
                Me.Panel2.Controls.Add(Me.brightenXlabel)
                Me.Panel2.Controls.Add(Me.brightenYlabel)
                Me.Panel2.Controls.Add(Me.HnctrackBar)
                Me.Panel2.Controls.Add(Me.WnctrackBar)
                Me.Panel2.Controls.Add(Me.brightenx)
                Me.Panel2.Location = New System.Drawing.Point(250, 115)
                Me.Panel2.Name = LicenseCryptoHelpers.StringTable.GetString(41202)
                Me.Panel2.Size = New System.Drawing.Size(203, 212)
                Me.Panel2.TabIndex = 25
                '
                'CheckBox2
                '
                Me.CheckBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
                Me.CheckBox2.AutoSize = True
                Me.CheckBox2.Location = New System.Drawing.Point(114, 116)
                Me.CheckBox2.Name = LicenseCryptoHelpers.StringTable.GetString(41220)
                Me.CheckBox2.Size = New System.Drawing.Size(94, 22)
                Me.CheckBox2.TabIndex = 15
                Me.CheckBox2.Text = CheckBox2Text()
                Me.CheckBox2.UseVisualStyleBackColor = True
                AddHandler Me.CheckBox2.CheckedChanged, New System.EventHandler(AddressOf Me.CheckBox2_CheckedChanged)
                '
                'Searchbtn
                '
                Me.Searchbtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
                Me.Searchbtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
                Me.Searchbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.Searchbtn.Location = New System.Drawing.Point(7, 161)
                Me.Searchbtn.Name = LicenseCryptoHelpers.StringTable.GetString(41290)
                Me.Searchbtn.Size = New System.Drawing.Size(95, 30)
                Me.Searchbtn.TabIndex = 8
                Me.Searchbtn.Text = SearchButtonText()
                Me.Searchbtn.UseVisualStyleBackColor = True
                AddHandler Me.Searchbtn.Click, New System.EventHandler(AddressOf Me.Searchbtn_Click)
                '
                'TabControl1
                '
                Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
                Me.TabControl1.Controls.Add(Me.GeneralTab)
                Me.TabControl1.Controls.Add(Me.LogsTab)
                Me.TabControl1.Controls.Add(Me.ScannerTap)
                Me.TabControl1.Location = New System.Drawing.Point(3, 145)
                Me.TabControl1.Name = LicenseCryptoHelpers.StringTable.GetString(41308)
                Me.TabControl1.SelectedIndex = 1
                Me.TabControl1.Size = New System.Drawing.Size(196, 110)
                Me.TabControl1.TabIndex = 9
                '
                'GeneralTab
                '
                Me.GeneralTab.BackColor = System.Drawing.SystemColors.Control
                Me.GeneralTab.Controls.Add(Me.ExplorerChooser)
                Me.GeneralTab.Controls.Add(Me.SubFolderChooser)
                Me.GeneralTab.Controls.Add(Me.FileTypeChooser)
                Me.GeneralTab.Controls.Add(Me.printerset)
                Me.GeneralTab.Controls.Add(Me.PrinterChooser)
                Me.GeneralTab.Controls.Add(Me.libraryset)
                Me.GeneralTab.Controls.Add(Me.ExplorerRootFolder)
                Me.GeneralTab.Controls.Add(Me.folderset)
                Me.GeneralTab.Controls.Add(Me.filetypeset)
                Me.GeneralTab.Controls.Add(Me.choosefolder)
                Me.GeneralTab.Location = New System.Drawing.Point(8, 26)
                Me.GeneralTab.Name = LicenseCryptoHelpers.StringTable.GetString(41326)
                Me.GeneralTab.Padding = New System.Windows.Forms.Padding(8)
                Me.GeneralTab.Size = New System.Drawing.Size(190, 110)
                Me.GeneralTab.TabIndex = 1
                Me.GeneralTab.Text = GeneralTabText()
                '
                'ExplorerChooser
                '
                Me.ExplorerChooser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
                Me.ExplorerChooser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.ExplorerChooser.FormattingEnabled = True
                Me.ExplorerChooser.Items.AddRange(New Object() {ExplorerItem0Text(), ExplorerItem1Text(), ExplorerItem2Text(LicenseCryptoHelpers.StringTable.GetString(46580)), ExplorerItem3Text(LicenseCryptoHelpers.StringTable.GetString(46672)), ExplorerItem4Text(), ExplorerItem5Text(LicenseCryptoHelpers.StringTable.GetString(46764))})
                Me.ExplorerChooser.Location = New System.Drawing.Point(11, 237)
                Me.ExplorerChooser.Name = LicenseCryptoHelpers.StringTable.GetString(41464)
                Me.ExplorerChooser.Size = New System.Drawing.Size(160, 28)
                Me.ExplorerChooser.TabIndex = 14
                '
                'SubFolderChooser
                '
                Me.SubFolderChooser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
                Me.SubFolderChooser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.SubFolderChooser.FormattingEnabled = True
                Me.SubFolderChooser.Items.AddRange(New Object() {SubFolderItem0Text(LicenseCryptoHelpers.StringTable.GetString(46880))})
                Me.SubFolderChooser.Location = New System.Drawing.Point(13, 184)
                Me.SubFolderChooser.Name = LicenseCryptoHelpers.StringTable.GetString(41510)
                Me.SubFolderChooser.Size = New System.Drawing.Size(158, 25)
                Me.SubFolderChooser.TabIndex = 10
                '
                'FileTypeChooser
                '
                Me.FileTypeChooser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
                Me.FileTypeChooser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.FileTypeChooser.FormattingEnabled = True
                Me.FileTypeChooser.Items.AddRange(New Object() {FileTypeItem0Text(LicenseCryptoHelpers.StringTable.GetString(46908)), FileTypeItem1Text(), FileTypeItem2Text(), FileTypeItem3Text(LicenseCryptoHelpers.StringTable.GetString(46936)), FileTypeItem4Text(LicenseCryptoHelpers.StringTable.GetString(47004)), FileTypeItem5Text(LicenseCryptoHelpers.StringTable.GetString(47072))})
                Me.FileTypeChooser.Location = New System.Drawing.Point(10, 133)
                Me.FileTypeChooser.Name = LicenseCryptoHelpers.StringTable.GetString(41800)
                Me.FileTypeChooser.Size = New System.Drawing.Size(161, 24)
                Me.FileTypeChooser.TabIndex = 9
                '
                'printerset
                '
                Me.printerset.AutoSize = True
                Me.printerset.ForeColor = System.Drawing.SystemColors.GrayText
                Me.printerset.Location = New System.Drawing.Point(14, 220)
                Me.printerset.Name = LicenseCryptoHelpers.StringTable.GetString(41818)
                Me.printerset.Size = New System.Drawing.Size(56, 19)
                Me.printerset.TabIndex = 10
                Me.printerset.Text = PrinterSetText()
                '
                'PrinterChooser
                '
                Me.PrinterChooser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.PrinterChooser.FormattingEnabled = True
                Me.PrinterChooser.Items.AddRange(New Object() {PrinterItem0Text(), PrinterItem1Text(), PrinterItem2Text()})
                Me.PrinterChooser.Location = New System.Drawing.Point(8, 32)
                Me.PrinterChooser.Name = LicenseCryptoHelpers.StringTable.GetString(41920)
                Me.PrinterChooser.Size = New System.Drawing.Size(166, 23)
                Me.PrinterChooser.TabIndex = 1
                Me.PrinterChooser.Text = PrinterChooserText()
                AddHandler Me.PrinterChooser.TextChanged, New System.EventHandler(AddressOf Me.PrinterChooser_TextChanged)
                AddHandler Me.PrinterChooser.Validating, New System.ComponentModel.CancelEventHandler(AddressOf Me.PrinterChooser_Validating)
                '
                'libraryset
                '
                Me.libraryset.AutoSize = True
                Me.libraryset.ForeColor = System.Drawing.SystemColors.GrayText
                Me.libraryset.Location = New System.Drawing.Point(12, 171)
                Me.libraryset.Name = LicenseCryptoHelpers.StringTable.GetString(41938)
                Me.libraryset.Size = New System.Drawing.Size(69, 18)
                Me.libraryset.TabIndex = 9
                Me.libraryset.Text = LibrarySetText(LicenseCryptoHelpers.StringTable.GetString(47140))
                '
                'ExplorerRootFolder
                '
                Me.ExplorerRootFolder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
                Me.ExplorerRootFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.ExplorerRootFolder.FormattingEnabled = True
                Me.ExplorerRootFolder.Items.AddRange(New Object() {RootFolderItem0Text(), RootFolderItem1Text(), RootFolderItem2Text()})
                Me.ExplorerRootFolder.Location = New System.Drawing.Point(15, 83)
                Me.ExplorerRootFolder.Name = LicenseCryptoHelpers.StringTable.GetString(42064)
                Me.ExplorerRootFolder.Size = New System.Drawing.Size(160, 28)
                Me.ExplorerRootFolder.TabIndex = 8
                '
                'folderset
                '
                Me.folderset.AutoSize = True
                Me.folderset.Location = New System.Drawing.Point(8, 118)
                Me.folderset.Name = LicenseCryptoHelpers.StringTable.GetString(42082)
                Me.folderset.Size = New System.Drawing.Size(43, 17)
                Me.folderset.TabIndex = 10
                Me.folderset.Text = FolderSetText(LicenseCryptoHelpers.StringTable.GetString(47192))
                '
                'filetypeset
                '
                Me.filetypeset.AutoSize = True
                Me.filetypeset.Location = New System.Drawing.Point(7, 67)
                Me.filetypeset.Name = LicenseCryptoHelpers.StringTable.GetString(42152)
                Me.filetypeset.Size = New System.Drawing.Size(70, 16)
                Me.filetypeset.TabIndex = 7
                Me.filetypeset.Text = FileTypeSetText(LicenseCryptoHelpers.StringTable.GetString(47244))
                '
                'choosefolder
                '
                Me.choosefolder.AutoSize = True
                Me.choosefolder.Location = New System.Drawing.Point(6, 17)
                Me.choosefolder.Name = LicenseCryptoHelpers.StringTable.GetString(42222)
                Me.choosefolder.Size = New System.Drawing.Size(68, 16)
                Me.choosefolder.TabIndex = 5
                Me.choosefolder.Text = ChooseFolderText()
                '
                'LogsTab
                '
                Me.LogsTab.BackColor = System.Drawing.SystemColors.Control
                Me.LogsTab.Controls.Add(Me.UseCustomHeader)
                Me.LogsTab.Controls.Add(Me.HeaderTypeChoose)
                Me.LogsTab.Controls.Add(Me.DataFromChoose)
                Me.LogsTab.Controls.Add(Me.TypeDataChoose)
                Me.LogsTab.Controls.Add(Me.mustin)
                Me.LogsTab.Controls.Add(Me.DirectionData)
                Me.LogsTab.Controls.Add(Me.datefrom)
                Me.LogsTab.Controls.Add(Me.dataforheader)
                Me.LogsTab.Controls.Add(Me.typedata)
                Me.LogsTab.Location = New System.Drawing.Point(12, 30)
                Me.LogsTab.Name = LicenseCryptoHelpers.StringTable.GetString(42292)
                Me.LogsTab.Padding = New System.Windows.Forms.Padding(8)
                Me.LogsTab.Size = New System.Drawing.Size(193, 183)
                Me.LogsTab.TabIndex = 5
                Me.LogsTab.Text = LogsTabText()
                '
                'UseCustomHeader
                '
                Me.UseCustomHeader.AutoSize = True
                Me.UseCustomHeader.Location = New System.Drawing.Point(11, 22)
                Me.UseCustomHeader.Name = LicenseCryptoHelpers.StringTable.GetString(42310)
                Me.UseCustomHeader.Size = New System.Drawing.Size(123, 22)
                Me.UseCustomHeader.TabIndex = 2
                Me.UseCustomHeader.Text = UseCustomHeaderText(LicenseCryptoHelpers.StringTable.GetString(48468))
                Me.UseCustomHeader.UseVisualStyleBackColor = True
                '
                'HeaderTypeChoose
                '
                Me.HeaderTypeChoose.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
                Me.HeaderTypeChoose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.HeaderTypeChoose.FormattingEnabled = True
                Me.HeaderTypeChoose.Items.AddRange(New Object() {HeaderTypeItem0Text(LicenseCryptoHelpers.StringTable.GetString(47364)), HeaderTypeItem1Text(), HeaderTypeItem2Text(LicenseCryptoHelpers.StringTable.GetString(47392)), HeaderTypeItem3Text()})
                Me.HeaderTypeChoose.Location = New System.Drawing.Point(16, 217)
                Me.HeaderTypeChoose.Name = LicenseCryptoHelpers.StringTable.GetString(42472)
                Me.HeaderTypeChoose.Size = New System.Drawing.Size(163, 23)
                Me.HeaderTypeChoose.TabIndex = 14
                '
                'DataFromChoose
                '
                Me.DataFromChoose.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
                Me.DataFromChoose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.DataFromChoose.FormattingEnabled = True
                Me.DataFromChoose.Items.AddRange(New Object() {DataFromItem0Text(LicenseCryptoHelpers.StringTable.GetString(47508)), DataFromItem1Text(LicenseCryptoHelpers.StringTable.GetString(47536)), DataFromItem2Text(), DataFromItem3Text(), DataFromItem4Text()})
                Me.DataFromChoose.Location = New System.Drawing.Point(10, 166)
                Me.DataFromChoose.Name = LicenseCryptoHelpers.StringTable.GetString(42674)
                Me.DataFromChoose.Size = New System.Drawing.Size(163, 21)
                Me.DataFromChoose.TabIndex = 10
                '
                'TypeDataChoose
                '
                Me.TypeDataChoose.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
                Me.TypeDataChoose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.TypeDataChoose.FormattingEnabled = True
                Me.TypeDataChoose.Items.AddRange(New Object() {TypeDataItem0Text(LicenseCryptoHelpers.StringTable.GetString(47588))})
                Me.TypeDataChoose.Location = New System.Drawing.Point(10, 65)
                Me.TypeDataChoose.Name = LicenseCryptoHelpers.StringTable.GetString(42692)
                Me.TypeDataChoose.Size = New System.Drawing.Size(160, 26)
                Me.TypeDataChoose.TabIndex = 7
                '
                'mustin
                '
                Me.mustin.AutoSize = True
                Me.mustin.ForeColor = System.Drawing.SystemColors.GrayText
                Me.mustin.Location = New System.Drawing.Point(7, 200)
                Me.mustin.Name = LicenseCryptoHelpers.StringTable.GetString(42710)
                Me.mustin.Size = New System.Drawing.Size(54, 14)
                Me.mustin.TabIndex = 9
                Me.mustin.Text = MustInText()
                '
                'DirectionData
                '
                Me.DirectionData.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
                Me.DirectionData.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.DirectionData.FormattingEnabled = True
                Me.DirectionData.Items.AddRange(New Object() {DirectionItem0Text(LicenseCryptoHelpers.StringTable.GetString(47616)), DirectionItem1Text(), DirectionItem2Text()})
                Me.DirectionData.Location = New System.Drawing.Point(16, 117)
                Me.DirectionData.Name = LicenseCryptoHelpers.StringTable.GetString(42808)
                Me.DirectionData.Size = New System.Drawing.Size(163, 28)
                Me.DirectionData.TabIndex = 9
                '
                'datefrom
                '
                Me.datefrom.AutoSize = True
                Me.datefrom.Location = New System.Drawing.Point(11, 151)
                Me.datefrom.Name = LicenseCryptoHelpers.StringTable.GetString(42826)
                Me.datefrom.Size = New System.Drawing.Size(41, 15)
                Me.datefrom.TabIndex = 7
                Me.datefrom.Text = DateFromText(LicenseCryptoHelpers.StringTable.GetString(47644))
                '
                'dataforheader
                '
                Me.dataforheader.AutoSize = True
                Me.dataforheader.Location = New System.Drawing.Point(9, 48)
                Me.dataforheader.Name = LicenseCryptoHelpers.StringTable.GetString(42844)
                Me.dataforheader.Size = New System.Drawing.Size(65, 16)
                Me.dataforheader.TabIndex = 4
                Me.dataforheader.Text = DataForHeaderText()
                '
                'typedata
                '
                Me.typedata.AutoSize = True
                Me.typedata.Location = New System.Drawing.Point(8, 96)
                Me.typedata.Name = LicenseCryptoHelpers.StringTable.GetString(42914)
                Me.typedata.Size = New System.Drawing.Size(69, 16)
                Me.typedata.TabIndex = 6
                Me.typedata.Text = TypeDataText(LicenseCryptoHelpers.StringTable.GetString(47696))
                '
                'ScannerTap
                '
                Me.ScannerTap.BackColor = System.Drawing.SystemColors.Control
                Me.ScannerTap.Controls.Add(Me.EnhHeaderTrkBar)
                Me.ScannerTap.Location = New System.Drawing.Point(4, 26)
                Me.ScannerTap.Name = LicenseCryptoHelpers.StringTable.GetString(42984)
                Me.ScannerTap.Size = New System.Drawing.Size(192, 52)
                Me.ScannerTap.TabIndex = 8
                Me.ScannerTap.Text = ScannerTabText(LicenseCryptoHelpers.StringTable.GetString(47748))
                '
                'EnhHeaderTrkBar
                '
                Me.EnhHeaderTrkBar.AutoSize = True
                Me.EnhHeaderTrkBar.Checked = True
                Me.EnhHeaderTrkBar.CheckState = System.Windows.Forms.CheckState.Checked
                Me.EnhHeaderTrkBar.Location = New System.Drawing.Point(13, 24)
                Me.EnhHeaderTrkBar.Name = LicenseCryptoHelpers.StringTable.GetString(43002)
                Me.EnhHeaderTrkBar.Size = New System.Drawing.Size(161, 24)
                Me.EnhHeaderTrkBar.TabIndex = 0
                Me.EnhHeaderTrkBar.Text = EnhHeaderText()
                Me.EnhHeaderTrkBar.UseVisualStyleBackColor = True
                '
                'ScaneTrackBar
                '
                Me.ScaneTrackBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                Me.ScaneTrackBar.Location = New System.Drawing.Point(12, 98)
                Me.ScaneTrackBar.Maximum = New Decimal(New Integer() {118, 5, 6, 0})
                Me.ScaneTrackBar.Minimum = New Decimal(New Integer() {6, 7, 0, 0})
                Me.ScaneTrackBar.Name = LicenseCryptoHelpers.StringTable.GetString(43020)
                Me.ScaneTrackBar.Size = New System.Drawing.Size(71, 29)
                Me.ScaneTrackBar.TabIndex = 6
                Me.ScaneTrackBar.Value = New Decimal(New Integer() {5, 3, 4, 0})
                '
                'brightenXlabel
                '
                Me.brightenXlabel.AutoSize = True
                Me.brightenXlabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.brightenXlabel.Location = New System.Drawing.Point(8, 77)
                Me.brightenXlabel.Name = LicenseCryptoHelpers.StringTable.GetString(43038)
                Me.brightenXlabel.Size = New System.Drawing.Size(69, 18)
                Me.brightenXlabel.TabIndex = 8
                Me.brightenXlabel.Text = BrightenXLabelText(LicenseCryptoHelpers.StringTable.GetString(47800))
                '
                'brightenYlabel
                '
                Me.brightenYlabel.AutoSize = True
                Me.brightenYlabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.brightenYlabel.Location = New System.Drawing.Point(10, 27)
                Me.brightenYlabel.Name = LicenseCryptoHelpers.StringTable.GetString(43108)
                Me.brightenYlabel.Size = New System.Drawing.Size(81, 14)
                Me.brightenYlabel.TabIndex = 4
                Me.brightenYlabel.Text = BrightenYLabelText()
                '
                'HnctrackBar
                '
                Me.HnctrackBar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
                Me.HnctrackBar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.HnctrackBar.FormattingEnabled = True
                Me.HnctrackBar.Items.AddRange(New Object() {HncItem0Text(LicenseCryptoHelpers.StringTable.GetString(47852)), HncItem1Text(), HncItem2Text(LicenseCryptoHelpers.StringTable.GetString(47880))})
                Me.HnctrackBar.Location = New System.Drawing.Point(88, 95)
                Me.HnctrackBar.Name = LicenseCryptoHelpers.StringTable.GetString(43154)
                Me.HnctrackBar.Size = New System.Drawing.Size(101, 24)
                Me.HnctrackBar.TabIndex = 10
                AddHandler Me.HnctrackBar.MouseHover, New System.EventHandler(AddressOf Me.HnctrackBar_MouseHover)
                '
                'WnctrackBar
                '
                Me.WnctrackBar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
                Me.WnctrackBar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.WnctrackBar.FormattingEnabled = True
                Me.WnctrackBar.Location = New System.Drawing.Point(13, 47)
                Me.WnctrackBar.Name = LicenseCryptoHelpers.StringTable.GetString(43172)
                Me.WnctrackBar.Size = New System.Drawing.Size(183, 26)
                Me.WnctrackBar.TabIndex = 7
                '
                'brightenx
                '
                Me.brightenx.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
                Me.brightenx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.brightenx.Image = Global.My.Resources.Resources.d47ILTqmNvs
                Me.brightenx.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
                Me.brightenx.Location = New System.Drawing.Point(130, 16)
                Me.brightenx.Name = LicenseCryptoHelpers.StringTable.GetString(43190)
                Me.brightenx.Size = New System.Drawing.Size(67, 24)
                Me.brightenx.TabIndex = 3
                Me.brightenx.Text = BrightenXText()
                Me.brightenx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
                Me.brightenx.UseVisualStyleBackColor = True
                AddHandler Me.brightenx.Click, New System.EventHandler(AddressOf Me.brightenx_Click)
                '
                'xaxis1
                '
                Me.xaxis1.SetButtonImage(Global.My.Resources.Resources.sgoILi69Li5)
                Me.xaxis1.Location = New System.Drawing.Point(116, 37)
                Me.xaxis1.Name = LicenseCryptoHelpers.StringTable.GetString(43208)
                Me.xaxis1.Size = New System.Drawing.Size(66, 62)
                Me.xaxis1.TabIndex = 14
                Me.xaxis1.SetButtonText(XAxisText())
                AddHandler Me.xaxis1.Click, New System.EventHandler(AddressOf Me.xaxis1_Click)
                '
                'yaxis1
                '
                Me.yaxis1.SetButtonImage(Global.My.Resources.Resources.dbjIZPiIoBf)
                Me.yaxis1.Location = New System.Drawing.Point(179, 35)
                Me.yaxis1.Name = LicenseCryptoHelpers.StringTable.GetString(43226)
                Me.yaxis1.Size = New System.Drawing.Size(70, 63)
                Me.yaxis1.TabIndex = 20
                Me.yaxis1.SetButtonText(YAxisText())
                AddHandler Me.yaxis1.Click, New System.EventHandler(AddressOf Me.yaxis1_Click)
                '
                'Button2
                '
                Me.Button2.FlatAppearance.BorderSize = 5
                Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.Button2.Image = Global.My.Resources.Resources.Q8gILKsgYEu
                Me.Button2.Location = New System.Drawing.Point(47, 93)
                Me.Button2.Name = LicenseCryptoHelpers.StringTable.GetString(43296)
                Me.Button2.Size = New System.Drawing.Size(73, 23)
                Me.Button2.TabIndex = 17
                Me.Button2.UseVisualStyleBackColor = True
                AddHandler Me.Button2.Click, New System.EventHandler(AddressOf Me.Button2_Click)
                '
                'Button1
                '
                Me.Button1.FlatAppearance.BorderSize = 2
                Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.Button1.Image = Global.My.Resources.Resources.Q8gILKsgYEu
                Me.Button1.Location = New System.Drawing.Point(200, 98)
                Me.Button1.Name = LicenseCryptoHelpers.StringTable.GetString(43314)
                Me.Button1.Size = New System.Drawing.Size(71, 19)
                Me.Button1.TabIndex = 12
                Me.Button1.UseVisualStyleBackColor = True
                AddHandler Me.Button1.Click, New System.EventHandler(AddressOf Me.Button1_Click)
                '
                'cmopenhardcopy
                '
                Me.cmopenhardcopy.Enabled = False
                Me.cmopenhardcopy.FlatAppearance.BorderSize = 3
                Me.cmopenhardcopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.cmopenhardcopy.Image = Global.My.Resources.Resources.KEgIZ4dHVN5
                Me.cmopenhardcopy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
                Me.cmopenhardcopy.Location = New System.Drawing.Point(132, 68)
                Me.cmopenhardcopy.Name = LicenseCryptoHelpers.StringTable.GetString(43332)
                Me.cmopenhardcopy.Size = New System.Drawing.Size(69, 32)
                Me.cmopenhardcopy.TabIndex = 11
                Me.cmopenhardcopy.Text = CmOpenHardcopyText(LicenseCryptoHelpers.StringTable.GetString(47932))
                Me.cmopenhardcopy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
                Me.cmopenhardcopy.UseVisualStyleBackColor = True
                AddHandler Me.cmopenhardcopy.Click, New System.EventHandler(AddressOf Me.cmopenhardcopy_Click)
                '
                'openhardcopy
                '
                Me.openhardcopy.Enabled = False
                Me.openhardcopy.FlatAppearance.BorderSize = 2
                Me.openhardcopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                Me.openhardcopy.Image = Global.My.Resources.Resources.BnQIL0X6knB
                Me.openhardcopy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
                Me.openhardcopy.Location = New System.Drawing.Point(136, 35)
                Me.openhardcopy.Name = LicenseCryptoHelpers.StringTable.GetString(43378)
                Me.openhardcopy.Size = New System.Drawing.Size(69, 34)
                Me.openhardcopy.TabIndex = 10
                Me.openhardcopy.Text = OpenHardcopyText()
                Me.openhardcopy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
                Me.openhardcopy.UseVisualStyleBackColor = True
                AddHandler Me.openhardcopy.Click, New System.EventHandler(AddressOf Me.openhardcopy_Click)
                '
                'BirthDayRightClick
                '
                Me.BirthDayRightClick.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetDateContext})
                Me.BirthDayRightClick.Name = LicenseCryptoHelpers.StringTable.GetString(43424)
                Me.BirthDayRightClick.Size = New System.Drawing.Size(202, 35)
                '
                'ResetDateContext
                '
                Me.ResetDateContext.Name = LicenseCryptoHelpers.StringTable.GetString(43442)
                Me.ResetDateContext.Size = New System.Drawing.Size(200, 27)
                Me.ResetDateContext.Text = ResetDateText(LicenseCryptoHelpers.StringTable.GetString(47960))
                AddHandler Me.ResetDateContext.Click, New System.EventHandler(AddressOf Me.ResetDateContext_Click)
                '
                'CalendarRightClick
                '
                Me.CalendarRightClick.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UseThisSkin, Me.ToolStripMenuItem1})
                Me.CalendarRightClick.Name = LicenseCryptoHelpers.StringTable.GetString(43460)
                Me.CalendarRightClick.Size = New System.Drawing.Size(204, 57)
                '
                'UseThisSkin
                '
                Me.UseThisSkin.Name = LicenseCryptoHelpers.StringTable.GetString(43478)
                Me.UseThisSkin.Size = New System.Drawing.Size(201, 28)
                Me.UseThisSkin.Text = UseThisSkinText()
                AddHandler Me.UseThisSkin.Click, New System.EventHandler(AddressOf Me.UseThisSkin_Click)
                '
                'ToolStripMenuItem1
                '
                Me.ToolStripMenuItem1.Name = LicenseCryptoHelpers.StringTable.GetString(43564)
                Me.ToolStripMenuItem1.Size = New System.Drawing.Size(198, 27)
                Me.ToolStripMenuItem1.Text = ToolStripMenuItem1Text()
                AddHandler Me.ToolStripMenuItem1.Click, New System.EventHandler(AddressOf Me.ToolStripMenuItem1_Click)
                '
                'OpenFileLib
                '
                Me.OpenFileLib.FileName = OpenFileName(LicenseCryptoHelpers.StringTable.GetString(48052))
                '
                'DocsMinimizeNoti
                '
                Me.DocsMinimizeNoti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
                Me.DocsMinimizeNoti.Location = New System.Drawing.Point(5, 38)
                Me.DocsMinimizeNoti.Name = LicenseCryptoHelpers.StringTable.GetString(43582)
                Me.DocsMinimizeNoti.Size = New System.Drawing.Size(219, 76)
                Me.DocsMinimizeNoti.TabIndex = 33
                '
                'Label19
                '
                Me.Label19.Location = New System.Drawing.Point(42, 35)
                Me.Label19.Name = LicenseCryptoHelpers.StringTable.GetString(43600)
                Me.Label19.Size = New System.Drawing.Size(6, 77)
                Me.Label19.TabIndex = 27
                '
                'Label18
                '
                Me.Label18.Location = New System.Drawing.Point(52, 35)
                Me.Label18.Name = LicenseCryptoHelpers.StringTable.GetString(43618)
                Me.Label18.Size = New System.Drawing.Size(1, 78)
                Me.Label18.TabIndex = 22
                '
                'Label15
                '
                Me.Label15.Location = New System.Drawing.Point(234, 36)
                Me.Label15.Name = LicenseCryptoHelpers.StringTable.GetString(43636)
                Me.Label15.Size = New System.Drawing.Size(6, 81)
                Me.Label15.TabIndex = 18
                '
                'Label14
                '
                Me.Label14.Location = New System.Drawing.Point(201, 33)
                Me.Label14.Name = LicenseCryptoHelpers.StringTable.GetString(43654)
                Me.Label14.Size = New System.Drawing.Size(3, 81)
                Me.Label14.TabIndex = 13
                '
                'startbegin
                '
                Me.startbegin.SetButtonImage(Global.My.Resources.Resources.GNYILnrbqr1)
                Me.startbegin.Location = New System.Drawing.Point(6, 39)
                Me.startbegin.Name = LicenseCryptoHelpers.StringTable.GetString(43672)
                Me.startbegin.Size = New System.Drawing.Size(68, 64)
                Me.startbegin.TabIndex = 5
                Me.startbegin.SetButtonText(StartBeginText())
                AddHandler Me.startbegin.Click, New System.EventHandler(AddressOf Me.startbegin_Click)
                '
                'Getheader
                '
                Me.Getheader.SetButtonImage(Global.My.Resources.Resources.JQCILSSVYDo)
                Me.Getheader.Location = New System.Drawing.Point(69, 34)
                Me.Getheader.Name = LicenseCryptoHelpers.StringTable.GetString(43690)
                Me.Getheader.Size = New System.Drawing.Size(71, 64)
                Me.Getheader.TabIndex = 5
                Me.Getheader.SetButtonText(GetHeaderButtonText(LicenseCryptoHelpers.StringTable.GetString(48104)))
                AddHandler Me.Getheader.Click, New System.EventHandler(AddressOf Me.Getheader_Click)
                '
                'Button12
                '
                Me.Button12.SetButtonImage(Global.My.Resources.Resources.dSsILyHUOPr)
                Me.Button12.Location = New System.Drawing.Point(203, 35)
                Me.Button12.Name = LicenseCryptoHelpers.StringTable.GetString(43760)
                Me.Button12.Size = New System.Drawing.Size(67, 64)
                Me.Button12.TabIndex = 9
                Me.Button12.SetButtonText(Button12Text())
                AddHandler Me.Button12.Click, New System.EventHandler(AddressOf Me.Button12_Click)
                '
                'Closebtn
                '
                Me.Closebtn.SetButtonImage(Global.My.Resources.Resources.mBHIL2FgDD0)
                Me.Closebtn.Location = New System.Drawing.Point(164, 35)
                Me.Closebtn.Name = LicenseCryptoHelpers.StringTable.GetString(43830)
                Me.Closebtn.Size = New System.Drawing.Size(67, 67)
                Me.Closebtn.TabIndex = 10
                Me.Closebtn.SetButtonText(CloseButtonText())
                AddHandler Me.Closebtn.Click, New System.EventHandler(AddressOf Me.Closebtn_Click)
                '
                'ColorsBtn
                '
                Me.ColorsBtn.SetButtonImage(Global.My.Resources.Resources.I8QILJBNPwr)
                Me.ColorsBtn.Location = New System.Drawing.Point(153, 39)
                Me.ColorsBtn.Name = LicenseCryptoHelpers.StringTable.GetString(43900)
                Me.ColorsBtn.Size = New System.Drawing.Size(67, 67)
                Me.ColorsBtn.TabIndex = 18
                Me.ColorsBtn.SetButtonText(ColorsButtonText(LicenseCryptoHelpers.StringTable.GetString(48156)))
                AddHandler Me.ColorsBtn.Click, New System.EventHandler(AddressOf Me.ColorsBtn_Click)
                '
                'Deletebtn
                '
                Me.Deletebtn.SetButtonImage(Global.My.Resources.Resources.n1TIL5VwDnX)
                Me.Deletebtn.Location = New System.Drawing.Point(127, 35)
                Me.Deletebtn.Name = LicenseCryptoHelpers.StringTable.GetString(43918)
                Me.Deletebtn.Size = New System.Drawing.Size(68, 65)
                Me.Deletebtn.TabIndex = 15
                Me.Deletebtn.SetButtonText(DeleteButtonText(LicenseCryptoHelpers.StringTable.GetString(48208)))
                AddHandler Me.Deletebtn.Click, New System.EventHandler(AddressOf Me.Deletebtn_Click)
                '
                'connectbtn
                '
                Me.connectbtn.SetButtonImage(Global.My.Resources.Resources.YBeILcNV9GC)
                Me.connectbtn.Location = New System.Drawing.Point(123, 41)
                Me.connectbtn.Name = LicenseCryptoHelpers.StringTable.GetString(43936)
                Me.connectbtn.Size = New System.Drawing.Size(71, 65)
                Me.connectbtn.TabIndex = 21
                Me.connectbtn.SetButtonText(ConnectButtonText(LicenseCryptoHelpers.StringTable.GetString(48260)))
                AddHandler Me.connectbtn.Click, New System.EventHandler(AddressOf Me.connectbtn_Click)
                '
                'PrinterBtn
                '
                Me.PrinterBtn.SetButtonImage(Global.My.Resources.Resources.UiQILf0cvkP)
                Me.PrinterBtn.Location = New System.Drawing.Point(148, 40)
                Me.PrinterBtn.Name = LicenseCryptoHelpers.StringTable.GetString(44006)
                Me.PrinterBtn.Size = New System.Drawing.Size(69, 60)
                Me.PrinterBtn.TabIndex = 18
                Me.PrinterBtn.SetButtonText(PrinterButtonText(LicenseCryptoHelpers.StringTable.GetString(48312)))
                AddHandler Me.PrinterBtn.Click, New System.EventHandler(AddressOf Me.PrinterBtn_Click)
                '
                'BirthDaybtn
                '
                Me.BirthDaybtn.SetButtonImage(Global.My.Resources.Resources.W5XILrc72l2)
                Me.BirthDaybtn.Location = New System.Drawing.Point(48, 37)
                Me.BirthDaybtn.Name = LicenseCryptoHelpers.StringTable.GetString(44024)
                Me.BirthDaybtn.Size = New System.Drawing.Size(68, 61)
                Me.BirthDaybtn.TabIndex = 24
                Me.BirthDaybtn.SetButtonText(BirthDayButtonText())
                AddHandler Me.BirthDaybtn.Click, New System.EventHandler(AddressOf Me.BirthDaybtn_Click)
                '
                'Label13
                '
                Me.Label13.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IgnoeDelete, Me.ToolStripMenuItem2})
                Me.Label13.Name = LicenseCryptoHelpers.StringTable.GetString(44042)
                Me.Label13.Size = New System.Drawing.Size(143, 54)
                '
                'IgnoeDelete
                '
                Me.IgnoeDelete.Name = LicenseCryptoHelpers.StringTable.GetString(44060)
                Me.IgnoeDelete.Size = New System.Drawing.Size(142, 28)
                Me.IgnoeDelete.Text = IgnoreDeleteText(LicenseCryptoHelpers.StringTable.GetString(48364))
                AddHandler Me.IgnoeDelete.Click, New System.EventHandler(AddressOf Me.IgnoeDelete_Click)
                '
                'ToolStripMenuItem2
                '
                Me.ToolStripMenuItem2.Name = LicenseCryptoHelpers.StringTable.GetString(44078)
                Me.ToolStripMenuItem2.Size = New System.Drawing.Size(142, 30)
                Me.ToolStripMenuItem2.Text = ToolStripMenuItem2Text()
                AddHandler Me.ToolStripMenuItem2.Click, New System.EventHandler(AddressOf Me.ToolStripMenuItem2_Click)
                '
                'Label7
                '
                Me.Label7.AutoSize = True
                Me.Label7.BackColor = System.Drawing.Color.White
                Me.Label7.Font = New System.Drawing.Font(FontFamilyName(LicenseCryptoHelpers.StringTable.GetString(48416)), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(4, Byte))
                Me.Label7.ForeColor = System.Drawing.Color.DarkGray
                Me.Label7.Location = New System.Drawing.Point(199, 20)
                Me.Label7.Name = LicenseCryptoHelpers.StringTable.GetString(44200)
                Me.Label7.Size = New System.Drawing.Size(151, 46)
                Me.Label7.TabIndex = 35
                Me.Label7.Text = Label7Text()
                Me.Label7.AllowDrop = True
                AddHandler Me.Label7.DragDrop, New System.Windows.Forms.DragEventHandler(AddressOf Me.Label7_DragDrop)
                AddHandler Me.Label7.DragEnter, New System.Windows.Forms.DragEventHandler(AddressOf Me.Label7_DragEnter)
                '
                'MainForm
                '
                Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
                Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
                Me.ClientSize = New System.Drawing.Size(5, 113)
                Me.Controls.Add(Me.Label7)
                Me.Controls.Add(Me.xaxis1)
                Me.Controls.Add(Me.yaxis1)
                Me.Controls.Add(Me.BirthDaybtn)
                Me.Controls.Add(Me.PrinterBtn)
                Me.Controls.Add(Me.connectbtn)
                Me.Controls.Add(Me.Deletebtn)
                Me.Controls.Add(Me.ColorsBtn)
                Me.Controls.Add(Me.Closebtn)
                Me.Controls.Add(Me.Button12)
                Me.Controls.Add(Me.Getheader)
                Me.Controls.Add(Me.startbegin)
                Me.Controls.Add(Me.Label19)
                Me.Controls.Add(Me.Label18)
                Me.Controls.Add(Me.Label15)
                Me.Controls.Add(Me.Label14)
                Me.Controls.Add(Me.Panel2)
                Me.Controls.Add(Me.listprint_view)
                Me.Controls.Add(Me.StatusStrip1)
                Me.Controls.Add(Me.Panel1)
                Me.Controls.Add(Me.Button2)
                Me.Controls.Add(Me.Button1)
                Me.Controls.Add(Me.cmopenhardcopy)
                Me.Controls.Add(Me.openhardcopy)
                Me.Controls.Add(Me.DocsMinimizeNoti)
                SetFormIcon(CType(resources.GetObject(IconResourceKey()), System.Drawing.Icon))
                Me.Location = New System.Drawing.Point(3, 3)
                Me.MinimumSize = New System.Drawing.Size(183, 91)
                Me.Name = LicenseCryptoHelpers.StringTable.GetString(44218)
                Me.Text = FormTitleText()
                AddHandler Me.FormClosing, New System.Windows.Forms.FormClosingEventHandler(AddressOf Me.MainForm_FormClosing)
                AddHandler Me.FormClosed, New System.Windows.Forms.FormClosedEventHandler(AddressOf Me.MainForm_FormClosed)
                AddHandler Me.Load, New System.EventHandler(AddressOf Me.MainForm_Load)
                Me.Controls.SetChildIndex(Me.DocsMinimizeNoti, 4)
                Me.Controls.SetChildIndex(Me.openhardcopy, 2)
                Me.Controls.SetChildIndex(Me.cmopenhardcopy, 6)
                Me.Controls.SetChildIndex(Me.Button1, 6)
                Me.Controls.SetChildIndex(Me.Button2, 6)
                Me.Controls.SetChildIndex(Me.Panel1, 5)
                Me.Controls.SetChildIndex(Me.StatusStrip1, 3)
                Me.Controls.SetChildIndex(Me.listprint_view, 5)
                Me.Controls.SetChildIndex(Me.Panel2, 5)
                Me.Controls.SetChildIndex(Me.Label14, 3)
                Me.Controls.SetChildIndex(Me.Label15, 1)
                Me.Controls.SetChildIndex(Me.Label18, 5)
                Me.Controls.SetChildIndex(Me.Label19, 5)
                Me.Controls.SetChildIndex(Me.startbegin, 3)
                Me.Controls.SetChildIndex(Me.Getheader, 1)
                Me.Controls.SetChildIndex(Me.Button12, 7)
                Me.Controls.SetChildIndex(Me.Closebtn, 7)
                Me.Controls.SetChildIndex(Me.ColorsBtn, 5)
                Me.Controls.SetChildIndex(Me.Deletebtn, 4)
                Me.Controls.SetChildIndex(Me.connectbtn, 6)
                Me.Controls.SetChildIndex(Me.PrinterBtn, 7)
                Me.Controls.SetChildIndex(Me.BirthDaybtn, 0)
                Me.Controls.SetChildIndex(Me.yaxis1, 7)
                Me.Controls.SetChildIndex(Me.xaxis1, 7)
                Me.Controls.SetChildIndex(Me.Label7, 2)
                Me.Panel1.ResumeLayout(False)
                Me.Panel1.PerformLayout()
                Me.StatusStrip1.ResumeLayout(False)
                Me.StatusStrip1.PerformLayout()
                Me.ContextMenu1.ResumeLayout(False)
                Me.Panel2.ResumeLayout(False)
                Me.Panel2.PerformLayout()
                Me.TabControl1.ResumeLayout(False)
                Me.GeneralTab.ResumeLayout(False)
                Me.GeneralTab.PerformLayout()
                Me.LogsTab.ResumeLayout(False)
                Me.LogsTab.PerformLayout()
                Me.ScannerTap.ResumeLayout(False)
                Me.ScannerTap.PerformLayout()
                CType(Me.ScaneTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
                Me.BirthDayRightClick.ResumeLayout(False)
                Me.CalendarRightClick.ResumeLayout(False)
                Me.Label13.ResumeLayout(False)
                Me.ResumeLayout(False)
                Me.PerformLayout()
            End If
        End Sub

    End Class
End Namespace
