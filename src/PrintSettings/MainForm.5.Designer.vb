Namespace PrintSettings
Partial Class MainForm
    Inherits BaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.FirstOptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.OptionsPanel = New System.Windows.Forms.Panel()
        Me.SecondOptionCheckBox = New System.Windows.Forms.CheckBox()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.StatusProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.StatusTextLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FilesListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.FilesContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FilesMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilesMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilesMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsPanel = New System.Windows.Forms.Panel()
        Me.SettingsCheckBox = New System.Windows.Forms.CheckBox()
        Me.SettingsButton = New System.Windows.Forms.Button()
        Me.SettingsTabControl = New System.Windows.Forms.TabControl()
        Me.FirstTabPage = New System.Windows.Forms.TabPage()
        Me.PageOneComboBox5 = New System.Windows.Forms.ComboBox()
        Me.PageOneComboBox4 = New System.Windows.Forms.ComboBox()
        Me.PageOneComboBox3 = New System.Windows.Forms.ComboBox()
        Me.PageOneLabel5 = New System.Windows.Forms.Label()
        Me.PageOneComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PageOneLabel4 = New System.Windows.Forms.Label()
        Me.PageOneComboBox2 = New System.Windows.Forms.ComboBox()
        Me.PageOneLabel3 = New System.Windows.Forms.Label()
        Me.PageOneLabel2 = New System.Windows.Forms.Label()
        Me.PageOneLabel1 = New System.Windows.Forms.Label()
        Me.SecondTabPage = New System.Windows.Forms.TabPage()
        Me.PageTwoCheckBox = New System.Windows.Forms.CheckBox()
        Me.PageTwoComboBox4 = New System.Windows.Forms.ComboBox()
        Me.PageTwoComboBox3 = New System.Windows.Forms.ComboBox()
        Me.PageTwoComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PageTwoLabel4 = New System.Windows.Forms.Label()
        Me.PageTwoComboBox2 = New System.Windows.Forms.ComboBox()
        Me.PageTwoLabel3 = New System.Windows.Forms.Label()
        Me.PageTwoLabel1 = New System.Windows.Forms.Label()
        Me.PageTwoLabel2 = New System.Windows.Forms.Label()
        Me.ThirdTabPage = New System.Windows.Forms.TabPage()
        Me.PageThreeCheckBox = New System.Windows.Forms.CheckBox()
        Me.SettingsUpDown = New System.Windows.Forms.NumericUpDown()
        Me.SettingsUpDownLabel = New System.Windows.Forms.Label()
        Me.PrinterLabel = New System.Windows.Forms.Label()
        Me.SettingsComboBox = New System.Windows.Forms.ComboBox()
        Me.PrinterComboBox = New System.Windows.Forms.ComboBox()
        Me.PrinterButton = New System.Windows.Forms.Button()
        Me.ToolButton1 = New ImageButton()
        Me.ToolButton2 = New ImageButton()
        Me.SmallButton1 = New System.Windows.Forms.Button()
        Me.SmallButton2 = New System.Windows.Forms.Button()
        Me.ActionButton1 = New System.Windows.Forms.Button()
        Me.ActionButton2 = New System.Windows.Forms.Button()
        Me.SecondContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SecondMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ThirdMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.Divider1 = New Divider(Me.components)
        Me.Divider2 = New Divider(Me.components)
        Me.Divider3 = New Divider(Me.components)
        Me.Divider4 = New Divider(Me.components)
        Me.ToolButton3 = New ImageButton()
        Me.ToolButton4 = New ImageButton()
        Me.ToolButton5 = New ImageButton()
        Me.ToolButton6 = New ImageButton()
        Me.ToolButton7 = New ImageButton()
        Me.ToolButton8 = New ImageButton()
        Me.ToolButton9 = New ImageButton()
        Me.ToolButton10 = New ImageButton()
        Me.ToolButton11 = New ImageButton()
        Me.FourthContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FourthMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FourthMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropHintLabel = New System.Windows.Forms.Label()
        Me.OptionsPanel.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.FilesContextMenu.SuspendLayout()
        Me.SettingsPanel.SuspendLayout()
        Me.SettingsTabControl.SuspendLayout()
        Me.FirstTabPage.SuspendLayout()
        Me.SecondTabPage.SuspendLayout()
        Me.ThirdTabPage.SuspendLayout()
        CType(Me.SettingsUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SecondContextMenu.SuspendLayout()
        Me.ThirdContextMenu.SuspendLayout()
        Me.FourthContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'FirstOptionCheckBox
        '
        Me.FirstOptionCheckBox.AutoSize = True
        Me.FirstOptionCheckBox.Location = New System.Drawing.Point(7, 22)
        Me.FirstOptionCheckBox.Name = "FirstOptionCheckBox"
        Me.FirstOptionCheckBox.Size = New System.Drawing.Size(82, 21)
        Me.FirstOptionCheckBox.TabIndex = 2
        Me.FirstOptionCheckBox.Text = ""
        Me.FirstOptionCheckBox.UseVisualStyleBackColor = True
        '
        'OptionsPanel
        '
        Me.OptionsPanel.Controls.Add(Me.SecondOptionCheckBox)
        Me.OptionsPanel.Controls.Add(Me.FirstOptionCheckBox)
        Me.OptionsPanel.Location = New System.Drawing.Point(137, 37)
        Me.OptionsPanel.Name = "OptionsPanel"
        Me.OptionsPanel.Size = New System.Drawing.Size(82, 82)
        Me.OptionsPanel.TabIndex = 16
        '
        'SecondOptionCheckBox
        '
        Me.SecondOptionCheckBox.AutoSize = True
        Me.SecondOptionCheckBox.Location = New System.Drawing.Point(8, 41)
        Me.SecondOptionCheckBox.Name = "SecondOptionCheckBox"
        Me.SecondOptionCheckBox.Size = New System.Drawing.Size(81, 24)
        Me.SecondOptionCheckBox.TabIndex = 5
        Me.SecondOptionCheckBox.Text = ""
        Me.SecondOptionCheckBox.UseVisualStyleBackColor = True
        AddHandler Me.SecondOptionCheckBox.CheckedChanged, New System.EventHandler(AddressOf Me.SecondOptionCheckBox_CheckedChanged)
        '
        'StatusBar
        '
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusProgressBar, Me.StatusTextLabel})
        Me.StatusBar.Location = New System.Drawing.Point(4, 207)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusBar.Size = New System.Drawing.Size(251, 28)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.TabIndex = 6
        Me.StatusBar.Text = ""
        '
        'StatusProgressBar
        '
        Me.StatusProgressBar.Name = "StatusProgressBar"
        Me.StatusProgressBar.Size = New System.Drawing.Size(83, 19)
        '
        'StatusTextLabel
        '
        Me.StatusTextLabel.Name = "StatusTextLabel"
        Me.StatusTextLabel.Size = New System.Drawing.Size(71, 28)
        Me.StatusTextLabel.Text = ""
        '
        'FilesListView
        '
        Me.FilesListView.AllowDrop = True
        Me.FilesListView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilesListView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FilesListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.FilesListView.ContextMenuStrip = Me.FilesContextMenu
        Me.FilesListView.FullRowSelect = True
        Me.FilesListView.Location = New System.Drawing.Point(9, 119)
        Me.FilesListView.Name = "FilesListView"
        Me.FilesListView.Size = New System.Drawing.Size(118, 11)
        Me.FilesListView.TabIndex = 20
        Me.FilesListView.UseCompatibleStateImageBehavior = False
        Me.FilesListView.View = System.Windows.Forms.View.Details
        AddHandler Me.FilesListView.ColumnClick, New System.Windows.Forms.ColumnClickEventHandler(AddressOf Me.FilesListView_ColumnClick)
        AddHandler Me.FilesListView.ItemDrag, New System.Windows.Forms.ItemDragEventHandler(AddressOf Me.FilesListView_ItemDrag)
        AddHandler Me.FilesListView.SelectedIndexChanged, New System.EventHandler(AddressOf Me.FilesListView_SelectedIndexChanged)
        AddHandler Me.FilesListView.DragDrop, New System.Windows.Forms.DragEventHandler(AddressOf Me.FilesListView_DragDrop)
        AddHandler Me.FilesListView.DragEnter, New System.Windows.Forms.DragEventHandler(AddressOf Me.FilesListView_DragEnter)
        AddHandler Me.FilesListView.DragOver, New System.Windows.Forms.DragEventHandler(AddressOf Me.FilesListView_DragOver)
        AddHandler Me.FilesListView.DragLeave, New System.EventHandler(AddressOf Me.FilesListView_DragLeave)
        AddHandler Me.FilesListView.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf Me.FilesListView_KeyDown)
        AddHandler Me.FilesListView.Resize, New System.EventHandler(AddressOf Me.FilesListView_Resize)
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 121
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = ""
        Me.ColumnHeader2.Width = 173
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = ""
        Me.ColumnHeader3.Width = 75
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = ""
        Me.ColumnHeader4.Width = 106
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = ""
        Me.ColumnHeader5.Width = 73
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = ""
        Me.ColumnHeader6.Width = 72
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = ""
        Me.ColumnHeader7.Width = 84
        '
        'FilesContextMenu
        '
        Me.FilesContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilesMenuItem1, Me.FilesMenuItem2, Me.FilesMenuItem3})
        Me.FilesContextMenu.Name = "FilesContextMenu"
        Me.FilesContextMenu.Size = New System.Drawing.Size(135, 82)
        '
        'FilesMenuItem1
        '
        Me.FilesMenuItem1.Enabled = False
        Me.FilesMenuItem1.Image = CType(OfficePrinter.Properties.Resources.FilesMenuImage1, System.Drawing.Image)
        Me.FilesMenuItem1.Name = "FilesMenuItem1"
        Me.FilesMenuItem1.Size = New System.Drawing.Size(131, 26)
        Me.FilesMenuItem1.Text = ""
        AddHandler Me.FilesMenuItem1.Click, New System.EventHandler(AddressOf Me.FilesMenuItem1_Click)
        '
        'FilesMenuItem2
        '
        Me.FilesMenuItem2.Enabled = False
        Me.FilesMenuItem2.Image = CType(OfficePrinter.Properties.Resources.FilesMenuImage2, System.Drawing.Image)
        Me.FilesMenuItem2.Name = "FilesMenuItem2"
        Me.FilesMenuItem2.Size = New System.Drawing.Size(130, 28)
        Me.FilesMenuItem2.Text = ""
        AddHandler Me.FilesMenuItem2.Click, New System.EventHandler(AddressOf Me.FilesMenuItem2_Click)
        '
        'FilesMenuItem3
        '
        Me.FilesMenuItem3.Enabled = False
        Me.FilesMenuItem3.Image = CType(OfficePrinter.Properties.Resources.FilesMenuImage3, System.Drawing.Image)
        Me.FilesMenuItem3.Name = "FilesMenuItem3"
        Me.FilesMenuItem3.Size = New System.Drawing.Size(132, 28)
        Me.FilesMenuItem3.Text = ""
        AddHandler Me.FilesMenuItem3.Click, New System.EventHandler(AddressOf Me.FilesMenuItem3_Click)
        '
        'SettingsPanel
        '
        Me.SettingsPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SettingsPanel.Controls.Add(Me.SettingsCheckBox)
        Me.SettingsPanel.Controls.Add(Me.SettingsButton)
        Me.SettingsPanel.Controls.Add(Me.SettingsTabControl)
        Me.SettingsPanel.Controls.Add(Me.SettingsUpDown)
        Me.SettingsPanel.Controls.Add(Me.SettingsUpDownLabel)
        Me.SettingsPanel.Controls.Add(Me.PrinterLabel)
        Me.SettingsPanel.Controls.Add(Me.SettingsComboBox)
        Me.SettingsPanel.Controls.Add(Me.PrinterComboBox)
        Me.SettingsPanel.Controls.Add(Me.PrinterButton)
        Me.SettingsPanel.Location = New System.Drawing.Point(94, 121)
        Me.SettingsPanel.Name = "SettingsPanel"
        Me.SettingsPanel.Size = New System.Drawing.Size(205, 114)
        Me.SettingsPanel.TabIndex = 24
        '
        'SettingsCheckBox
        '
        Me.SettingsCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SettingsCheckBox.AutoSize = True
        Me.SettingsCheckBox.Location = New System.Drawing.Point(113, 88)
        Me.SettingsCheckBox.Name = "SettingsCheckBox"
        Me.SettingsCheckBox.Size = New System.Drawing.Size(95, 19)
        Me.SettingsCheckBox.TabIndex = 8
        Me.SettingsCheckBox.Text = ""
        Me.SettingsCheckBox.UseVisualStyleBackColor = True
        AddHandler Me.SettingsCheckBox.CheckedChanged, New System.EventHandler(AddressOf Me.SettingsCheckBox_CheckedChanged)
        '
        'SettingsButton
        '
        Me.SettingsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SettingsButton.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.SettingsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsButton.Location = New System.Drawing.Point(7, 46)
        Me.SettingsButton.Name = "SettingsButton"
        Me.SettingsButton.Size = New System.Drawing.Size(93, 27)
        Me.SettingsButton.TabIndex = 12
        Me.SettingsButton.Text = ""
        Me.SettingsButton.UseVisualStyleBackColor = True
        AddHandler Me.SettingsButton.Click, New System.EventHandler(AddressOf Me.SettingsButton_Click)
        '
        'SettingsTabControl
        '
        Me.SettingsTabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SettingsTabControl.Controls.Add(Me.FirstTabPage)
        Me.SettingsTabControl.Controls.Add(Me.SecondTabPage)
        Me.SettingsTabControl.Controls.Add(Me.ThirdTabPage)
        Me.SettingsTabControl.Location = New System.Drawing.Point(7, 144)
        Me.SettingsTabControl.Name = "SettingsTabControl"
        Me.SettingsTabControl.SelectedIndex = 1
        Me.SettingsTabControl.Size = New System.Drawing.Size(197, 13)
        Me.SettingsTabControl.TabIndex = 9
        '
        'FirstTabPage
        '
        Me.FirstTabPage.BackColor = System.Drawing.SystemColors.Control
        Me.FirstTabPage.Controls.Add(Me.PageOneComboBox5)
        Me.FirstTabPage.Controls.Add(Me.PageOneComboBox4)
        Me.FirstTabPage.Controls.Add(Me.PageOneComboBox3)
        Me.FirstTabPage.Controls.Add(Me.PageOneLabel5)
        Me.FirstTabPage.Controls.Add(Me.PageOneComboBox1)
        Me.FirstTabPage.Controls.Add(Me.PageOneLabel4)
        Me.FirstTabPage.Controls.Add(Me.PageOneComboBox2)
        Me.FirstTabPage.Controls.Add(Me.PageOneLabel3)
        Me.FirstTabPage.Controls.Add(Me.PageOneLabel2)
        Me.FirstTabPage.Controls.Add(Me.PageOneLabel1)
        Me.FirstTabPage.Location = New System.Drawing.Point(11, 25)
        Me.FirstTabPage.Name = "FirstTabPage"
        Me.FirstTabPage.Padding = New System.Windows.Forms.Padding(8)
        Me.FirstTabPage.Size = New System.Drawing.Size(186, 61)
        Me.FirstTabPage.TabIndex = 4
        Me.FirstTabPage.Text = ""
        '
        'PageOneComboBox5
        '
        Me.PageOneComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PageOneComboBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PageOneComboBox5.FormattingEnabled = True
        Me.PageOneComboBox5.Items.AddRange(New Object() {"", "", "", "", "", ""})
        Me.PageOneComboBox5.Location = New System.Drawing.Point(13, 234)
        Me.PageOneComboBox5.Name = "PageOneComboBox5"
        Me.PageOneComboBox5.Size = New System.Drawing.Size(159, 26)
        Me.PageOneComboBox5.TabIndex = 12
        '
        'PageOneComboBox4
        '
        Me.PageOneComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PageOneComboBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PageOneComboBox4.FormattingEnabled = True
        Me.PageOneComboBox4.Items.AddRange(New Object() {""})
        Me.PageOneComboBox4.Location = New System.Drawing.Point(14, 183)
        Me.PageOneComboBox4.Name = "PageOneComboBox4"
        Me.PageOneComboBox4.Size = New System.Drawing.Size(162, 25)
        Me.PageOneComboBox4.TabIndex = 14
        '
        'PageOneComboBox3
        '
        Me.PageOneComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PageOneComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PageOneComboBox3.FormattingEnabled = True
        Me.PageOneComboBox3.Items.AddRange(New Object() {"", "", "", "", "", ""})
        Me.PageOneComboBox3.Location = New System.Drawing.Point(13, 134)
        Me.PageOneComboBox3.Name = "PageOneComboBox3"
        Me.PageOneComboBox3.Size = New System.Drawing.Size(161, 26)
        Me.PageOneComboBox3.TabIndex = 12
        '
        'PageOneLabel5
        '
        Me.PageOneLabel5.AutoSize = True
        Me.PageOneLabel5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PageOneLabel5.Location = New System.Drawing.Point(12, 222)
        Me.PageOneLabel5.Name = "PageOneLabel5"
        Me.PageOneLabel5.Size = New System.Drawing.Size(57, 19)
        Me.PageOneLabel5.TabIndex = 15
        Me.PageOneLabel5.Text = ""
        '
        'PageOneComboBox1
        '
        Me.PageOneComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PageOneComboBox1.FormattingEnabled = True
        Me.PageOneComboBox1.Items.AddRange(New Object() {"", "", ""})
        Me.PageOneComboBox1.Location = New System.Drawing.Point(10, 34)
        Me.PageOneComboBox1.Name = "PageOneComboBox1"
        Me.PageOneComboBox1.Size = New System.Drawing.Size(166, 24)
        Me.PageOneComboBox1.TabIndex = 1
        Me.PageOneComboBox1.Text = ""
        AddHandler Me.PageOneComboBox1.TextChanged, New System.EventHandler(AddressOf Me.PageOneComboBox1_TextChanged)
        AddHandler Me.PageOneComboBox1.Validating, New System.ComponentModel.CancelEventHandler(AddressOf Me.PageOneComboBox1_Validating)
        '
        'PageOneLabel4
        '
        Me.PageOneLabel4.AutoSize = True
        Me.PageOneLabel4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PageOneLabel4.Location = New System.Drawing.Point(8, 166)
        Me.PageOneLabel4.Name = "PageOneLabel4"
        Me.PageOneLabel4.Size = New System.Drawing.Size(67, 19)
        Me.PageOneLabel4.TabIndex = 8
        Me.PageOneLabel4.Text = ""
        '
        'PageOneComboBox2
        '
        Me.PageOneComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PageOneComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PageOneComboBox2.FormattingEnabled = True
        Me.PageOneComboBox2.Items.AddRange(New Object() {"", "", ""})
        Me.PageOneComboBox2.Location = New System.Drawing.Point(13, 84)
        Me.PageOneComboBox2.Name = "PageOneComboBox2"
        Me.PageOneComboBox2.Size = New System.Drawing.Size(159, 22)
        Me.PageOneComboBox2.TabIndex = 9
        '
        'PageOneLabel3
        '
        Me.PageOneLabel3.AutoSize = True
        Me.PageOneLabel3.Location = New System.Drawing.Point(12, 119)
        Me.PageOneLabel3.Name = "PageOneLabel3"
        Me.PageOneLabel3.Size = New System.Drawing.Size(40, 14)
        Me.PageOneLabel3.TabIndex = 8
        Me.PageOneLabel3.Text = ""
        '
        'PageOneLabel2
        '
        Me.PageOneLabel2.AutoSize = True
        Me.PageOneLabel2.Location = New System.Drawing.Point(14, 67)
        Me.PageOneLabel2.Name = "PageOneLabel2"
        Me.PageOneLabel2.Size = New System.Drawing.Size(70, 13)
        Me.PageOneLabel2.TabIndex = 6
        Me.PageOneLabel2.Text = ""
        '
        'PageOneLabel1
        '
        Me.PageOneLabel1.AutoSize = True
        Me.PageOneLabel1.Location = New System.Drawing.Point(11, 15)
        Me.PageOneLabel1.Name = "PageOneLabel1"
        Me.PageOneLabel1.Size = New System.Drawing.Size(68, 15)
        Me.PageOneLabel1.TabIndex = 7
        Me.PageOneLabel1.Text = ""
        '
        'SecondTabPage
        '
        Me.SecondTabPage.BackColor = System.Drawing.SystemColors.Control
        Me.SecondTabPage.Controls.Add(Me.PageTwoCheckBox)
        Me.SecondTabPage.Controls.Add(Me.PageTwoComboBox4)
        Me.SecondTabPage.Controls.Add(Me.PageTwoComboBox3)
        Me.SecondTabPage.Controls.Add(Me.PageTwoComboBox1)
        Me.SecondTabPage.Controls.Add(Me.PageTwoLabel4)
        Me.SecondTabPage.Controls.Add(Me.PageTwoComboBox2)
        Me.SecondTabPage.Controls.Add(Me.PageTwoLabel3)
        Me.SecondTabPage.Controls.Add(Me.PageTwoLabel1)
        Me.SecondTabPage.Controls.Add(Me.PageTwoLabel2)
        Me.SecondTabPage.Location = New System.Drawing.Point(10, 30)
        Me.SecondTabPage.Name = "SecondTabPage"
        Me.SecondTabPage.Padding = New System.Windows.Forms.Padding(4)
        Me.SecondTabPage.Size = New System.Drawing.Size(186, 102)
        Me.SecondTabPage.TabIndex = 7
        Me.SecondTabPage.Text = ""
        '
        'PageTwoCheckBox
        '
        Me.PageTwoCheckBox.AutoSize = True
        Me.PageTwoCheckBox.Location = New System.Drawing.Point(13, 22)
        Me.PageTwoCheckBox.Name = "PageTwoCheckBox"
        Me.PageTwoCheckBox.Size = New System.Drawing.Size(125, 24)
        Me.PageTwoCheckBox.TabIndex = 5
        Me.PageTwoCheckBox.Text = ""
        Me.PageTwoCheckBox.UseVisualStyleBackColor = True
        '
        'PageTwoComboBox4
        '
        Me.PageTwoComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PageTwoComboBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PageTwoComboBox4.FormattingEnabled = True
        Me.PageTwoComboBox4.Items.AddRange(New Object() {"", "", "", ""})
        Me.PageTwoComboBox4.Location = New System.Drawing.Point(11, 215)
        Me.PageTwoComboBox4.Name = "PageTwoComboBox4"
        Me.PageTwoComboBox4.Size = New System.Drawing.Size(163, 29)
        Me.PageTwoComboBox4.TabIndex = 14
        '
        'PageTwoComboBox3
        '
        Me.PageTwoComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PageTwoComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PageTwoComboBox3.FormattingEnabled = True
        Me.PageTwoComboBox3.Items.AddRange(New Object() {"", "", "", "", ""})
        Me.PageTwoComboBox3.Location = New System.Drawing.Point(17, 164)
        Me.PageTwoComboBox3.Name = "PageTwoComboBox3"
        Me.PageTwoComboBox3.Size = New System.Drawing.Size(160, 24)
        Me.PageTwoComboBox3.TabIndex = 9
        '
        'PageTwoComboBox1
        '
        Me.PageTwoComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PageTwoComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PageTwoComboBox1.FormattingEnabled = True
        Me.PageTwoComboBox1.Items.AddRange(New Object() {""})
        Me.PageTwoComboBox1.Location = New System.Drawing.Point(12, 69)
        Me.PageTwoComboBox1.Name = "PageTwoComboBox1"
        Me.PageTwoComboBox1.Size = New System.Drawing.Size(163, 26)
        Me.PageTwoComboBox1.TabIndex = 3
        '
        'PageTwoLabel4
        '
        Me.PageTwoLabel4.AutoSize = True
        Me.PageTwoLabel4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PageTwoLabel4.Location = New System.Drawing.Point(7, 203)
        Me.PageTwoLabel4.Name = "PageTwoLabel4"
        Me.PageTwoLabel4.Size = New System.Drawing.Size(56, 16)
        Me.PageTwoLabel4.TabIndex = 7
        Me.PageTwoLabel4.Text = ""
        '
        'PageTwoComboBox2
        '
        Me.PageTwoComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PageTwoComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PageTwoComboBox2.FormattingEnabled = True
        Me.PageTwoComboBox2.Items.AddRange(New Object() {"", "", ""})
        Me.PageTwoComboBox2.Location = New System.Drawing.Point(11, 114)
        Me.PageTwoComboBox2.Name = "PageTwoComboBox2"
        Me.PageTwoComboBox2.Size = New System.Drawing.Size(164, 22)
        Me.PageTwoComboBox2.TabIndex = 6
        '
        'PageTwoLabel3
        '
        Me.PageTwoLabel3.AutoSize = True
        Me.PageTwoLabel3.Location = New System.Drawing.Point(12, 152)
        Me.PageTwoLabel3.Name = "PageTwoLabel3"
        Me.PageTwoLabel3.Size = New System.Drawing.Size(46, 14)
        Me.PageTwoLabel3.TabIndex = 7
        Me.PageTwoLabel3.Text = ""
        '
        'PageTwoLabel1
        '
        Me.PageTwoLabel1.AutoSize = True
        Me.PageTwoLabel1.Location = New System.Drawing.Point(10, 49)
        Me.PageTwoLabel1.Name = "PageTwoLabel1"
        Me.PageTwoLabel1.Size = New System.Drawing.Size(68, 16)
        Me.PageTwoLabel1.TabIndex = 6
        Me.PageTwoLabel1.Text = ""
        '
        'PageTwoLabel2
        '
        Me.PageTwoLabel2.AutoSize = True
        Me.PageTwoLabel2.Location = New System.Drawing.Point(11, 96)
        Me.PageTwoLabel2.Name = "PageTwoLabel2"
        Me.PageTwoLabel2.Size = New System.Drawing.Size(67, 19)
        Me.PageTwoLabel2.TabIndex = 8
        Me.PageTwoLabel2.Text = ""
        '
        'ThirdTabPage
        '
        Me.ThirdTabPage.BackColor = System.Drawing.SystemColors.Control
        Me.ThirdTabPage.Controls.Add(Me.PageThreeCheckBox)
        Me.ThirdTabPage.Location = New System.Drawing.Point(4, 26)
        Me.ThirdTabPage.Name = "ThirdTabPage"
        Me.ThirdTabPage.Size = New System.Drawing.Size(191, 155)
        Me.ThirdTabPage.TabIndex = 6
        Me.ThirdTabPage.Text = ""
        '
        'PageThreeCheckBox
        '
        Me.PageThreeCheckBox.AutoSize = True
        Me.PageThreeCheckBox.Checked = True
        Me.PageThreeCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PageThreeCheckBox.Location = New System.Drawing.Point(13, 21)
        Me.PageThreeCheckBox.Name = "PageThreeCheckBox"
        Me.PageThreeCheckBox.Size = New System.Drawing.Size(160, 22)
        Me.PageThreeCheckBox.TabIndex = 3
        Me.PageThreeCheckBox.Text = ""
        Me.PageThreeCheckBox.UseVisualStyleBackColor = True
        '
        'SettingsUpDown
        '
        Me.SettingsUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SettingsUpDown.Location = New System.Drawing.Point(16, 99)
        Me.SettingsUpDown.Maximum = New Decimal(New Integer() {8, 6, 2, 0})
        Me.SettingsUpDown.Minimum = New Decimal(New Integer() {5, 2, 3, 0})
        Me.SettingsUpDown.Name = "SettingsUpDown"
        Me.SettingsUpDown.Size = New System.Drawing.Size(73, 26)
        Me.SettingsUpDown.TabIndex = 8
        Me.SettingsUpDown.Value = New Decimal(New Integer() {4, 6, 4, 0})
        '
        'SettingsUpDownLabel
        '
        Me.SettingsUpDownLabel.AutoSize = True
        Me.SettingsUpDownLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsUpDownLabel.Location = New System.Drawing.Point(10, 82)
        Me.SettingsUpDownLabel.Name = "SettingsUpDownLabel"
        Me.SettingsUpDownLabel.Size = New System.Drawing.Size(72, 13)
        Me.SettingsUpDownLabel.TabIndex = 8
        Me.SettingsUpDownLabel.Text = ""
        '
        'PrinterLabel
        '
        Me.PrinterLabel.AutoSize = True
        Me.PrinterLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrinterLabel.Location = New System.Drawing.Point(12, 29)
        Me.PrinterLabel.Name = "PrinterLabel"
        Me.PrinterLabel.Size = New System.Drawing.Size(82, 14)
        Me.PrinterLabel.TabIndex = 5
        Me.PrinterLabel.Text = ""
        '
        'SettingsComboBox
        '
        Me.SettingsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SettingsComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsComboBox.FormattingEnabled = True
        Me.SettingsComboBox.Items.AddRange(New Object() {"", "", ""})
        Me.SettingsComboBox.Location = New System.Drawing.Point(87, 99)
        Me.SettingsComboBox.Name = "SettingsComboBox"
        Me.SettingsComboBox.Size = New System.Drawing.Size(99, 22)
        Me.SettingsComboBox.TabIndex = 11
        AddHandler Me.SettingsComboBox.MouseHover, New System.EventHandler(AddressOf Me.SettingsComboBox_MouseHover)
        '
        'PrinterComboBox
        '
        Me.PrinterComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrinterComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrinterComboBox.FormattingEnabled = True
        Me.PrinterComboBox.Location = New System.Drawing.Point(11, 44)
        Me.PrinterComboBox.Name = "PrinterComboBox"
        Me.PrinterComboBox.Size = New System.Drawing.Size(177, 26)
        Me.PrinterComboBox.TabIndex = 8
        '
        'PrinterButton
        '
        Me.PrinterButton.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.PrinterButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrinterButton.Image = CType(OfficePrinter.Properties.Resources.PrinterButtonImage, System.Drawing.Image)
        Me.PrinterButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrinterButton.Location = New System.Drawing.Point(128, 19)
        Me.PrinterButton.Name = "PrinterButton"
        Me.PrinterButton.Size = New System.Drawing.Size(67, 26)
        Me.PrinterButton.TabIndex = 5
        Me.PrinterButton.Text = ""
        Me.PrinterButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrinterButton.UseVisualStyleBackColor = True
        AddHandler Me.PrinterButton.Click, New System.EventHandler(AddressOf Me.PrinterButton_Click)
        '
        'ToolButton1
        '
        Me.ToolButton1.SetImage(OfficePrinter.Properties.Resources.ToolImage1)
        Me.ToolButton1.Location = New System.Drawing.Point(81, 38)
        Me.ToolButton1.Name = "ToolButton1"
        Me.ToolButton1.Size = New System.Drawing.Size(69, 67)
        Me.ToolButton1.TabIndex = 11
        Me.ToolButton1.SetText("")
        AddHandler Me.ToolButton1.Click, New System.EventHandler(AddressOf Me.ToolButton1_Click)
        '
        'ToolButton2
        '
        Me.ToolButton2.SetImage(OfficePrinter.Properties.Resources.ToolImage2)
        Me.ToolButton2.Location = New System.Drawing.Point(163, 35)
        Me.ToolButton2.Name = "ToolButton2"
        Me.ToolButton2.Size = New System.Drawing.Size(69, 66)
        Me.ToolButton2.TabIndex = 23
        Me.ToolButton2.SetText("")
        AddHandler Me.ToolButton2.Click, New System.EventHandler(AddressOf Me.ToolButton2_Click)
        '
        'SmallButton1
        '
        Me.SmallButton1.FlatAppearance.BorderSize = 4
        Me.SmallButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SmallButton1.Image = CType(OfficePrinter.Properties.Resources.SmallButtonImage, System.Drawing.Image)
        Me.SmallButton1.Location = New System.Drawing.Point(116, 95)
        Me.SmallButton1.Name = "SmallButton1"
        Me.SmallButton1.Size = New System.Drawing.Size(69, 23)
        Me.SmallButton1.TabIndex = 20
        Me.SmallButton1.UseVisualStyleBackColor = True
        AddHandler Me.SmallButton1.Click, New System.EventHandler(AddressOf Me.SmallButton1_Click)
        '
        'SmallButton2
        '
        Me.SmallButton2.FlatAppearance.BorderSize = 4
        Me.SmallButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SmallButton2.Image = CType(OfficePrinter.Properties.Resources.SmallButtonImage, System.Drawing.Image)
        Me.SmallButton2.Location = New System.Drawing.Point(201, 94)
        Me.SmallButton2.Name = "SmallButton2"
        Me.SmallButton2.Size = New System.Drawing.Size(72, 22)
        Me.SmallButton2.TabIndex = 14
        Me.SmallButton2.UseVisualStyleBackColor = True
        AddHandler Me.SmallButton2.Click, New System.EventHandler(AddressOf Me.SmallButton2_Click)
        '
        'ActionButton1
        '
        Me.ActionButton1.Enabled = False
        Me.ActionButton1.FlatAppearance.BorderSize = 7
        Me.ActionButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton1.Image = CType(OfficePrinter.Properties.Resources.ActionImage1, System.Drawing.Image)
        Me.ActionButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ActionButton1.Location = New System.Drawing.Point(136, 68)
        Me.ActionButton1.Name = "ActionButton1"
        Me.ActionButton1.Size = New System.Drawing.Size(68, 32)
        Me.ActionButton1.TabIndex = 13
        Me.ActionButton1.Text = ""
        Me.ActionButton1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActionButton1.UseVisualStyleBackColor = True
        AddHandler Me.ActionButton1.Click, New System.EventHandler(AddressOf Me.ActionButton1_Click)
        '
        'ActionButton2
        '
        Me.ActionButton2.Enabled = False
        Me.ActionButton2.FlatAppearance.BorderSize = 3
        Me.ActionButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton2.Image = CType(OfficePrinter.Properties.Resources.ActionImage2, System.Drawing.Image)
        Me.ActionButton2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ActionButton2.Location = New System.Drawing.Point(138, 37)
        Me.ActionButton2.Name = "ActionButton2"
        Me.ActionButton2.Size = New System.Drawing.Size(66, 33)
        Me.ActionButton2.TabIndex = 8
        Me.ActionButton2.Text = ""
        Me.ActionButton2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActionButton2.UseVisualStyleBackColor = True
        AddHandler Me.ActionButton2.Click, New System.EventHandler(AddressOf Me.ActionButton2_Click)
        '
        'SecondContextMenu
        '
        Me.SecondContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SecondMenuItem})
        Me.SecondContextMenu.Name = "SecondContextMenu"
        Me.SecondContextMenu.Size = New System.Drawing.Size(201, 33)
        '
        'SecondMenuItem
        '
        Me.SecondMenuItem.Name = "SecondMenuItem"
        Me.SecondMenuItem.Size = New System.Drawing.Size(200, 30)
        Me.SecondMenuItem.Text = ""
        AddHandler Me.SecondMenuItem.Click, New System.EventHandler(AddressOf Me.SecondMenuItem_Click)
        '
        'ThirdContextMenu
        '
        Me.ThirdContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThirdMenuItem1, Me.ThirdMenuItem2})
        Me.ThirdContextMenu.Name = "ThirdContextMenu"
        Me.ThirdContextMenu.Size = New System.Drawing.Size(199, 58)
        '
        'ThirdMenuItem1
        '
        Me.ThirdMenuItem1.Name = "ThirdMenuItem1"
        Me.ThirdMenuItem1.Size = New System.Drawing.Size(200, 26)
        Me.ThirdMenuItem1.Text = ""
        AddHandler Me.ThirdMenuItem1.Click, New System.EventHandler(AddressOf Me.ThirdMenuItem1_Click)
        '
        'ThirdMenuItem2
        '
        Me.ThirdMenuItem2.Name = "ThirdMenuItem2"
        Me.ThirdMenuItem2.Size = New System.Drawing.Size(200, 30)
        Me.ThirdMenuItem2.Text = ""
        AddHandler Me.ThirdMenuItem2.Click, New System.EventHandler(AddressOf Me.ThirdMenuItem2_Click)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        '
        'TopPanel
        '
        Me.TopPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TopPanel.Location = New System.Drawing.Point(5, 34)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Size = New System.Drawing.Size(26, 81)
        Me.TopPanel.TabIndex = 34
        '
        'Divider1
        '
        Me.Divider1.Location = New System.Drawing.Point(36, 37)
        Me.Divider1.Name = "Divider1"
        Me.Divider1.Size = New System.Drawing.Size(7, 79)
        Me.Divider1.TabIndex = 27
        '
        'Divider2
        '
        Me.Divider2.Location = New System.Drawing.Point(57, 36)
        Me.Divider2.Name = "Divider2"
        Me.Divider2.Size = New System.Drawing.Size(7, 83)
        Me.Divider2.TabIndex = 21
        '
        'Divider3
        '
        Me.Divider3.Location = New System.Drawing.Point(11, 35)
        Me.Divider3.Name = "Divider3"
        Me.Divider3.Size = New System.Drawing.Size(3, 82)
        Me.Divider3.TabIndex = 17
        '
        'Divider4
        '
        Me.Divider4.Location = New System.Drawing.Point(204, 36)
        Me.Divider4.Name = "Divider4"
        Me.Divider4.Size = New System.Drawing.Size(1, 78)
        Me.Divider4.TabIndex = 12
        '
        'ToolButton3
        '
        Me.ToolButton3.SetImage(OfficePrinter.Properties.Resources.ToolImage3)
        Me.ToolButton3.Location = New System.Drawing.Point(3, 38)
        Me.ToolButton3.Name = "ToolButton3"
        Me.ToolButton3.Size = New System.Drawing.Size(66, 62)
        Me.ToolButton3.TabIndex = 4
        Me.ToolButton3.SetText("")
        AddHandler Me.ToolButton3.Click, New System.EventHandler(AddressOf Me.ToolButton3_Click)
        '
        'ToolButton4
        '
        Me.ToolButton4.SetImage(OfficePrinter.Properties.Resources.ToolImage4)
        Me.ToolButton4.Location = New System.Drawing.Point(71, 36)
        Me.ToolButton4.Name = "ToolButton4"
        Me.ToolButton4.Size = New System.Drawing.Size(70, 64)
        Me.ToolButton4.TabIndex = 7
        Me.ToolButton4.SetText("")
        AddHandler Me.ToolButton4.Click, New System.EventHandler(AddressOf Me.ToolButton4_Click)
        '
        'ToolButton5
        '
        Me.ToolButton5.SetImage(OfficePrinter.Properties.Resources.ToolImage5)
        Me.ToolButton5.Location = New System.Drawing.Point(201, 39)
        Me.ToolButton5.Name = "ToolButton5"
        Me.ToolButton5.Size = New System.Drawing.Size(68, 68)
        Me.ToolButton5.TabIndex = 13
        Me.ToolButton5.SetText("")
        AddHandler Me.ToolButton5.Click, New System.EventHandler(AddressOf Me.ToolButton5_Click)
        '
        'ToolButton6
        '
        Me.ToolButton6.SetImage(OfficePrinter.Properties.Resources.ToolImage6)
        Me.ToolButton6.Location = New System.Drawing.Point(125, 37)
        Me.ToolButton6.Name = "ToolButton6"
        Me.ToolButton6.Size = New System.Drawing.Size(70, 65)
        Me.ToolButton6.TabIndex = 8
        Me.ToolButton6.SetText("")
        AddHandler Me.ToolButton6.Click, New System.EventHandler(AddressOf Me.ToolButton6_Click)
        '
        'ToolButton7
        '
        Me.ToolButton7.SetImage(OfficePrinter.Properties.Resources.ToolImage7)
        Me.ToolButton7.Location = New System.Drawing.Point(217, 41)
        Me.ToolButton7.Name = "ToolButton7"
        Me.ToolButton7.Size = New System.Drawing.Size(66, 61)
        Me.ToolButton7.TabIndex = 14
        Me.ToolButton7.SetText("")
        AddHandler Me.ToolButton7.Click, New System.EventHandler(AddressOf Me.ToolButton7_Click)
        '
        'ToolButton8
        '
        Me.ToolButton8.SetImage(OfficePrinter.Properties.Resources.ToolImage8)
        Me.ToolButton8.Location = New System.Drawing.Point(80, 36)
        Me.ToolButton8.Name = "ToolButton8"
        Me.ToolButton8.Size = New System.Drawing.Size(67, 67)
        Me.ToolButton8.TabIndex = 14
        Me.ToolButton8.SetText("")
        AddHandler Me.ToolButton8.Click, New System.EventHandler(AddressOf Me.ToolButton8_Click)
        '
        'ToolButton9
        '
        Me.ToolButton9.SetImage(OfficePrinter.Properties.Resources.ToolImage9)
        Me.ToolButton9.Location = New System.Drawing.Point(245, 37)
        Me.ToolButton9.Name = "ToolButton9"
        Me.ToolButton9.Size = New System.Drawing.Size(66, 61)
        Me.ToolButton9.TabIndex = 19
        Me.ToolButton9.SetText("")
        AddHandler Me.ToolButton9.Click, New System.EventHandler(AddressOf Me.ToolButton9_Click)
        '
        'ToolButton10
        '
        Me.ToolButton10.SetImage(OfficePrinter.Properties.Resources.ToolImage10)
        Me.ToolButton10.Location = New System.Drawing.Point(130, 37)
        Me.ToolButton10.Name = "ToolButton10"
        Me.ToolButton10.Size = New System.Drawing.Size(69, 64)
        Me.ToolButton10.TabIndex = 14
        Me.ToolButton10.SetText("")
        AddHandler Me.ToolButton10.Click, New System.EventHandler(AddressOf Me.ToolButton10_Click)
        '
        'ToolButton11
        '
        Me.ToolButton11.SetImage(OfficePrinter.Properties.Resources.ToolImage11)
        Me.ToolButton11.Location = New System.Drawing.Point(173, 37)
        Me.ToolButton11.Name = "ToolButton11"
        Me.ToolButton11.Size = New System.Drawing.Size(70, 61)
        Me.ToolButton11.TabIndex = 19
        Me.ToolButton11.SetText("")
        AddHandler Me.ToolButton11.Click, New System.EventHandler(AddressOf Me.ToolButton11_Click)
        '
        'FourthContextMenu
        '
        Me.FourthContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FourthMenuItem1, Me.FourthMenuItem2})
        Me.FourthContextMenu.Name = "FourthContextMenu"
        Me.FourthContextMenu.Size = New System.Drawing.Size(142, 56)
        '
        'FourthMenuItem1
        '
        Me.FourthMenuItem1.Name = "FourthMenuItem1"
        Me.FourthMenuItem1.Size = New System.Drawing.Size(142, 26)
        Me.FourthMenuItem1.Text = ""
        AddHandler Me.FourthMenuItem1.Click, New System.EventHandler(AddressOf Me.FourthMenuItem1_Click)
        '
        'FourthMenuItem2
        '
        Me.FourthMenuItem2.Name = "FourthMenuItem2"
        Me.FourthMenuItem2.Size = New System.Drawing.Size(141, 31)
        Me.FourthMenuItem2.Text = ""
        AddHandler Me.FourthMenuItem2.Click, New System.EventHandler(AddressOf Me.FourthMenuItem2_Click)
        '
        'DropHintLabel
        '
        Me.DropHintLabel.AutoSize = True
        Me.DropHintLabel.BackColor = System.Drawing.Color.White
        Me.DropHintLabel.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(6, Byte))
        Me.DropHintLabel.ForeColor = System.Drawing.Color.DarkGray
        Me.DropHintLabel.Location = New System.Drawing.Point(43, 38)
        Me.DropHintLabel.Name = "DropHintLabel"
        Me.DropHintLabel.Size = New System.Drawing.Size(149, 46)
        Me.DropHintLabel.TabIndex = 33
        Me.DropHintLabel.Text = ""
        Me.DropHintLabel.AllowDrop = True
        AddHandler Me.DropHintLabel.DragDrop, New System.Windows.Forms.DragEventHandler(AddressOf Me.DropHintLabel_DragDrop)
        AddHandler Me.DropHintLabel.DragEnter, New System.Windows.Forms.DragEventHandler(AddressOf Me.DropHintLabel_DragEnter)
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(246, 8)
        Me.Controls.Add(Me.DropHintLabel)
        Me.Controls.Add(Me.ToolButton1)
        Me.Controls.Add(Me.ToolButton2)
        Me.Controls.Add(Me.ToolButton11)
        Me.Controls.Add(Me.ToolButton10)
        Me.Controls.Add(Me.ToolButton9)
        Me.Controls.Add(Me.ToolButton8)
        Me.Controls.Add(Me.ToolButton7)
        Me.Controls.Add(Me.ToolButton6)
        Me.Controls.Add(Me.ToolButton5)
        Me.Controls.Add(Me.ToolButton4)
        Me.Controls.Add(Me.ToolButton3)
        Me.Controls.Add(Me.Divider1)
        Me.Controls.Add(Me.Divider2)
        Me.Controls.Add(Me.Divider3)
        Me.Controls.Add(Me.Divider4)
        Me.Controls.Add(Me.SettingsPanel)
        Me.Controls.Add(Me.FilesListView)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.OptionsPanel)
        Me.Controls.Add(Me.SmallButton1)
        Me.Controls.Add(Me.SmallButton2)
        Me.Controls.Add(Me.ActionButton1)
        Me.Controls.Add(Me.ActionButton2)
        Me.Controls.Add(Me.TopPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.MinimumSize = New System.Drawing.Size(228, 43)
        Me.Name = "MainForm"
        Me.Text = ""
        AddHandler Me.FormClosing, New System.Windows.Forms.FormClosingEventHandler(AddressOf Me.MainForm_FormClosing)
        AddHandler Me.FormClosed, New System.Windows.Forms.FormClosedEventHandler(AddressOf Me.MainForm_FormClosed)
        AddHandler Me.Load, New System.EventHandler(AddressOf Me.MainForm_Load)
        Me.Controls.SetChildIndex(Me.TopPanel, 6)
        Me.Controls.SetChildIndex(Me.ActionButton2, 4)
        Me.Controls.SetChildIndex(Me.ActionButton1, 5)
        Me.Controls.SetChildIndex(Me.SmallButton2, 7)
        Me.Controls.SetChildIndex(Me.SmallButton1, 4)
        Me.Controls.SetChildIndex(Me.OptionsPanel, 6)
        Me.Controls.SetChildIndex(Me.StatusBar, 4)
        Me.Controls.SetChildIndex(Me.FilesListView, 1)
        Me.Controls.SetChildIndex(Me.SettingsPanel, 2)
        Me.Controls.SetChildIndex(Me.Divider4, 8)
        Me.Controls.SetChildIndex(Me.Divider3, 5)
        Me.Controls.SetChildIndex(Me.Divider2, 6)
        Me.Controls.SetChildIndex(Me.Divider1, 5)
        Me.Controls.SetChildIndex(Me.ToolButton3, 3)
        Me.Controls.SetChildIndex(Me.ToolButton4, 4)
        Me.Controls.SetChildIndex(Me.ToolButton5, 7)
        Me.Controls.SetChildIndex(Me.ToolButton6, 1)
        Me.Controls.SetChildIndex(Me.ToolButton7, 7)
        Me.Controls.SetChildIndex(Me.ToolButton8, 3)
        Me.Controls.SetChildIndex(Me.ToolButton9, 1)
        Me.Controls.SetChildIndex(Me.ToolButton10, 6)
        Me.Controls.SetChildIndex(Me.ToolButton11, 2)
        Me.Controls.SetChildIndex(Me.ToolButton2, 6)
        Me.Controls.SetChildIndex(Me.ToolButton1, 4)
        Me.Controls.SetChildIndex(Me.DropHintLabel, 2)
        Me.OptionsPanel.ResumeLayout(False)
        Me.OptionsPanel.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.FilesContextMenu.ResumeLayout(False)
        Me.SettingsPanel.ResumeLayout(False)
        Me.SettingsPanel.PerformLayout()
        Me.SettingsTabControl.ResumeLayout(False)
        Me.FirstTabPage.ResumeLayout(False)
        Me.FirstTabPage.PerformLayout()
        Me.SecondTabPage.ResumeLayout(False)
        Me.SecondTabPage.PerformLayout()
        Me.ThirdTabPage.ResumeLayout(False)
        Me.ThirdTabPage.PerformLayout()
        CType(Me.SettingsUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SecondContextMenu.ResumeLayout(False)
        Me.ThirdContextMenu.ResumeLayout(False)
        Me.FourthContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
