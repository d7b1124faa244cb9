/*
 * Builds the main window's controls, menus and dialogs, and wires their event handlers.
 */
using System;
using System.Collections.Generic;
using System.Text;

namespace FormsUi
{
    public partial class MainForm : System.Windows.Forms.Form
    {
        /// <summary>
        /// Suspends layout first and resumes it last, so controls lay out once.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(MainForm));

            this.coloredCheckBox = new System.Windows.Forms.CheckBox();
            this.colorPanel = new System.Windows.Forms.Panel();
            this.colorCheckBox = new System.Windows.Forms.CheckBox();
            this.statusStrip = new System.Windows.Forms.StatusStrip();
            this.progressBar = new System.Windows.Forms.ToolStripProgressBar();
            this.statusLabel = new System.Windows.Forms.ToolStripStatusLabel();
            this.fileListView = new System.Windows.Forms.ListView();
            this.fileColumn = new System.Windows.Forms.ColumnHeader();
            this.pathColumn = new System.Windows.Forms.ColumnHeader();
            this.startColumn = new System.Windows.Forms.ColumnHeader();
            this.totalPagesColumn = new System.Windows.Forms.ColumnHeader();
            this.deleteColumn = new System.Windows.Forms.ColumnHeader();
            this.extraColumn = new System.Windows.Forms.ColumnHeader();
            this.actionColumn = new System.Windows.Forms.ColumnHeader();
            this.spacerColumn = new System.Windows.Forms.ColumnHeader();
            this.fileContextMenu = new System.Windows.Forms.ContextMenuStrip(this.components);
            this.editMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.removeMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.removeFileMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.moveMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.menuSeparator = new System.Windows.Forms.ToolStripSeparator();
            this.rescanMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.reloadMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.settingsPanel = new System.Windows.Forms.Panel();
            this.selectAllCheckBox = new System.Windows.Forms.CheckBox();
            this.collapseButton = new System.Windows.Forms.Button();
            this.settingsTabControl = new System.Windows.Forms.TabControl();
            this.textTabPage = new System.Windows.Forms.TabPage();
            this.xPositionUpDown = new System.Windows.Forms.NumericUpDown();
            this.watermarkTextLabel = new System.Windows.Forms.Label();
            this.watermarkTextBox = new System.Windows.Forms.TextBox();
            this.overCheckBox = new System.Windows.Forms.CheckBox();
            this.xLabel = new System.Windows.Forms.Label();
            this.colorComboBox = new System.Windows.Forms.ComboBox();
            this.rotationLabel = new System.Windows.Forms.Label();
            this.yPositionUpDown = new System.Windows.Forms.NumericUpDown();
            this.yLabel = new System.Windows.Forms.Label();
            this.rotationComboBox = new System.Windows.Forms.ComboBox();
            this.orientationButton = new System.Windows.Forms.Button();
            this.stampsTabPage = new System.Windows.Forms.TabPage();
            this.savedStampComboBox = new System.Windows.Forms.ComboBox();
            this.stampTextComboBox = new System.Windows.Forms.ComboBox();
            this.themeComboBox = new System.Windows.Forms.ComboBox();
            this.selectExistingLabel = new System.Windows.Forms.Label();
            this.stampOptionComboBox = new System.Windows.Forms.ComboBox();
            this.optionLabel = new System.Windows.Forms.Label();
            this.stampStyleComboBox = new System.Windows.Forms.ComboBox();
            this.selectSavedLabel = new System.Windows.Forms.Label();
            this.businessLabel = new System.Windows.Forms.Label();
            this.churchLabel = new System.Windows.Forms.Label();
            this.advancedTabPage = new System.Windows.Forms.TabPage();
            this.protectionComboBox = new System.Windows.Forms.ComboBox();
            this.upLabel = new System.Windows.Forms.Label();
            this.passwordTextBox = new System.Windows.Forms.TextBox();
            this.pageSelectComboBox = new System.Windows.Forms.ComboBox();
            this.downLabel = new System.Windows.Forms.Label();
            this.layerComboBox = new System.Windows.Forms.ComboBox();
            this.overlayComboBox = new System.Windows.Forms.ComboBox();
            this.printOptionComboBox = new System.Windows.Forms.ComboBox();
            this.printLabel = new System.Windows.Forms.Label();
            this.allowComboBox = new System.Windows.Forms.ComboBox();
            this.pageSelectLabel = new System.Windows.Forms.Label();
            this.allowLabel = new System.Windows.Forms.Label();
            this.passwordLabel = new System.Windows.Forms.Label();
            this.deletionTabPage = new System.Windows.Forms.TabPage();
            this.deletionModeComboBox = new System.Windows.Forms.ComboBox();
            this.pagesLabel = new System.Windows.Forms.Label();
            this.hiddenTextCheckBox = new System.Windows.Forms.CheckBox();
            this.reloadContextMenu = new System.Windows.Forms.ContextMenuStrip(this.components);
            this.reloadAllMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.clipboardContextMenu = new System.Windows.Forms.ContextMenuStrip(this.components);
            this.copyMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.cutMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.openFileDialog = new System.Windows.Forms.OpenFileDialog();
            this.folderBrowserDialog = new System.Windows.Forms.FolderBrowserDialog();
            this.saveFileDialog = new System.Windows.Forms.SaveFileDialog();
            this.presetContextMenu = new System.Windows.Forms.ContextMenuStrip(this.components);
            this.savePresetMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.loadPresetMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.deletePresetMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.dropLabel = new System.Windows.Forms.Label();
            this.iconButton = new System.Windows.Forms.Button();
            this.topIconButton = new System.Windows.Forms.Button();
            this.previewButton = new System.Windows.Forms.Button();
            this.tasksButton = new System.Windows.Forms.Button();
            this.infoLinkLabel = new System.Windows.Forms.LinkLabel();
            this.toolImageButton1 = new ImageControls.ImageButton();
            this.toolImageButton2 = new ImageControls.ImageButton();
            this.toolImageButton3 = new ImageControls.ImageButton();
            this.toolImageButton4 = new ImageControls.ImageButton();
            this.moveImageButton = new ImageControls.ImageButton();
            this.reloadImageButton = new ImageControls.ImageButton();
            this.rescanImageButton = new ImageControls.ImageButton();
            this.toolImageButton5 = new ImageControls.ImageButton();
            this.toolImageButton6 = new ImageControls.ImageButton();
            this.toolImageButton7 = new ImageControls.ImageButton();
            this.toolImageButton8 = new ImageControls.ImageButton();
            this.commandPanel1 = new FramedControls.CommandPanel(this.components);
            this.commandPanel2 = new FramedControls.CommandPanel(this.components);
            this.commandPanel3 = new FramedControls.CommandPanel(this.components);
            this.commandPanel4 = new FramedControls.CommandPanel(this.components);
            this.colorPanel.SuspendLayout();
            this.statusStrip.SuspendLayout();
            this.fileContextMenu.SuspendLayout();
            this.settingsPanel.SuspendLayout();
            this.settingsTabControl.SuspendLayout();
            this.textTabPage.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.xPositionUpDown)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.yPositionUpDown)).BeginInit();
            this.stampsTabPage.SuspendLayout();
            this.advancedTabPage.SuspendLayout();
            this.deletionTabPage.SuspendLayout();
            this.reloadContextMenu.SuspendLayout();
            this.clipboardContextMenu.SuspendLayout();
            this.presetContextMenu.SuspendLayout();
            this.SuspendLayout();

            // 
            // coloredCheckBox
            // 
            this.coloredCheckBox.AutoSize = true;
            this.coloredCheckBox.Checked = true;
            this.coloredCheckBox.CheckState = System.Windows.Forms.CheckState.Checked;
            this.coloredCheckBox.Location = new System.Drawing.Point(117, 141);
            this.coloredCheckBox.Name = ("coloredCheckBox");
            this.coloredCheckBox.Size = new System.Drawing.Size(116, 219);
            this.coloredCheckBox.TabIndex = 25;
            this.coloredCheckBox.Text = ("Colored");
            this.coloredCheckBox.UseVisualStyleBackColor = true;
            // 
            // colorPanel
            // 
            this.colorPanel.Controls.Add(this.colorCheckBox);
            this.colorPanel.Controls.Add(this.coloredCheckBox);
            this.colorPanel.Location = new System.Drawing.Point(403, 108);
            this.colorPanel.Name = ("colorPanel");
            this.colorPanel.Size = new System.Drawing.Size(63, 135);
            this.colorPanel.TabIndex = 125;
            // 
            // colorCheckBox
            // 
            this.colorCheckBox.AutoSize = true;
            this.colorCheckBox.Location = new System.Drawing.Point(103, 27);
            this.colorCheckBox.Name = ("colorCheckBox");
            this.colorCheckBox.Size = new System.Drawing.Size(68, 121);
            this.colorCheckBox.TabIndex = 102;
            this.colorCheckBox.Text = ("Color ");
            this.colorCheckBox.UseVisualStyleBackColor = true;
            this.colorCheckBox.CheckedChanged += new System.EventHandler(this.colorCheckBox_CheckedChanged);
            // 
            // statusStrip
            // 
            this.statusStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.progressBar,
            this.statusLabel});
            this.statusStrip.Location = new System.Drawing.Point(20, 580);
            this.statusStrip.Name = ("statusStrip");
            this.statusStrip.Size = new System.Drawing.Size(886, 117);
            this.statusStrip.TabIndex = 68;
            this.statusStrip.Text = ("Total Pages Deleted :0");
            // 
            // progressBar
            // 
            this.progressBar.Name = ("progressBar");
            this.progressBar.Size = new System.Drawing.Size(300, 70);
            // 
            // statusLabel
            // 
            this.statusLabel.Name = ("statusLabel");
            this.statusLabel.Size = new System.Drawing.Size(187, 173);
            this.statusLabel.Text = ("Status");
            // 
            // fileListView
            // 
            this.fileListView.AllowDrop = true;
            this.fileListView.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
                        | System.Windows.Forms.AnchorStyles.Left)
                        | System.Windows.Forms.AnchorStyles.Right)));
            this.fileListView.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] {
            this.fileColumn,
            this.pathColumn,
            this.startColumn,
            this.totalPagesColumn,
            this.deleteColumn,
            this.extraColumn,
            this.actionColumn,
            this.spacerColumn});
            this.fileListView.ContextMenuStrip = this.fileContextMenu;
            this.fileListView.FullRowSelect = true;
            this.fileListView.Location = new System.Drawing.Point(249, 45);
            this.fileListView.Name = ("fileListView");
            this.fileListView.Size = new System.Drawing.Size(674, 496);
            this.fileListView.TabIndex = 251;
            this.fileListView.UseCompatibleStateImageBehavior = false;
            this.fileListView.View = System.Windows.Forms.View.Details;
            this.fileListView.ColumnClick += new System.Windows.Forms.ColumnClickEventHandler(this.fileListView_ColumnClick);
            this.fileListView.ItemDrag += new System.Windows.Forms.ItemDragEventHandler(this.fileListView_ItemDrag);
            this.fileListView.SelectedIndexChanged += new System.EventHandler(this.fileListView_SelectedIndexChanged);
            this.fileListView.DragDrop += new System.Windows.Forms.DragEventHandler(this.fileListView_DragDrop);
            this.fileListView.DragEnter += new System.Windows.Forms.DragEventHandler(this.fileListView_DragEnter);
            this.fileListView.DragOver += new System.Windows.Forms.DragEventHandler(this.fileListView_DragOver);
            this.fileListView.DragLeave += new System.EventHandler(this.fileListView_DragLeave);
            this.fileListView.KeyDown += new System.Windows.Forms.KeyEventHandler(this.fileListView_KeyDown);
            this.fileListView.MouseDoubleClick += new System.Windows.Forms.MouseEventHandler(this.fileListView_MouseDoubleClick);
            this.fileListView.Resize += new System.EventHandler(this.fileListView_Resize);
            // 
            // fileColumn
            // 
            this.fileColumn.Text = ("File");
            this.fileColumn.Width = 148;
            // 
            // pathColumn
            // 
            this.pathColumn.Text = ("Document Path");
            this.pathColumn.Width = 189;
            // 
            // startColumn
            // 
            this.startColumn.Text = ("Start");
            // 
            // totalPagesColumn
            // 
            this.totalPagesColumn.Text = ("Total Pages");
            this.totalPagesColumn.Width = 83;
            // 
            // deleteColumn
            // 
            this.deleteColumn.Text = ("Delete");
            // 
            // extraColumn
            // 
            this.extraColumn.Text = ("");
            // 
            // actionColumn
            // 
            this.actionColumn.Text = ("Action");
            // 
            // spacerColumn
            // 
            this.spacerColumn.Text = ("");
            this.spacerColumn.Width = 17;
            // 
            // fileContextMenu
            // 
            this.fileContextMenu.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.editMenuItem,
            this.removeMenuItem,
            this.removeFileMenuItem,
            this.moveMenuItem,
            this.menuSeparator,
            this.rescanMenuItem,
            this.reloadMenuItem});
            this.fileContextMenu.Name = ("fileContextMenu");
            this.fileContextMenu.Size = new System.Drawing.Size(4, 235);
            // 
            // editMenuItem
            // 
            this.editMenuItem.Enabled = false;
            this.editMenuItem.Image = global::OfficePrinter.Properties.Resources.EditIcon();
            this.editMenuItem.Name = ("editMenuItem");
            this.editMenuItem.Size = new System.Drawing.Size(82, 160);
            this.editMenuItem.Text = ("Edit");
            this.editMenuItem.Click += new System.EventHandler(this.editMenuItem_Click);
            // 
            // removeMenuItem
            // 
            this.removeMenuItem.Enabled = false;
            this.removeMenuItem.Image = global::OfficePrinter.Properties.Resources.RemoveIcon();
            this.removeMenuItem.Name = ("removeMenuItem");
            this.removeMenuItem.Size = new System.Drawing.Size(219, 218);
            this.removeMenuItem.Text = ("Remove");
            this.removeMenuItem.Click += new System.EventHandler(this.removeMenuItem_Click);
            // 
            // removeFileMenuItem
            // 
            this.removeFileMenuItem.Enabled = false;
            this.removeFileMenuItem.Image = global::OfficePrinter.Properties.Resources.RemoveFileIcon();
            this.removeFileMenuItem.Name = ("removeFileMenuItem");
            this.removeFileMenuItem.Size = new System.Drawing.Size(94, 155);
            this.removeFileMenuItem.Text = ("&Remove");
            this.removeFileMenuItem.Click += new System.EventHandler(this.removeFileMenuItem_Click);
            // 
            // moveMenuItem
            // 
            this.moveMenuItem.Enabled = false;
            this.moveMenuItem.Image = global::OfficePrinter.Properties.Resources.MoveIcon();
            this.moveMenuItem.Name = ("moveMenuItem");
            this.moveMenuItem.Size = new System.Drawing.Size(74, 152);
            this.moveMenuItem.Text = ("&Move");
            this.moveMenuItem.Click += new System.EventHandler(this.moveMenuItem_Click);
            // 
            // menuSeparator
            // 
            this.menuSeparator.Name = ("menuSeparator");
            this.menuSeparator.Size = new System.Drawing.Size(156, 236);
            // 
            // rescanMenuItem
            // 
            this.rescanMenuItem.Image = global::OfficePrinter.Properties.Resources.RescanIcon();
            this.rescanMenuItem.Name = ("rescanMenuItem");
            this.rescanMenuItem.Size = new System.Drawing.Size(243, 41);
            this.rescanMenuItem.Text = ("Rescan");
            this.rescanMenuItem.Click += new System.EventHandler(this.rescanMenuItem_Click);
            // 
            // reloadMenuItem
            // 
            this.reloadMenuItem.Image = global::OfficePrinter.Properties.Resources.ReloadIcon();
            this.reloadMenuItem.Name = ("reloadMenuItem");
            this.reloadMenuItem.Size = new System.Drawing.Size(181, 140);
            this.reloadMenuItem.Text = ("Reload");
            this.reloadMenuItem.Click += new System.EventHandler(this.reloadMenuItem_Click);
            // 
            // settingsPanel
            // 
            this.settingsPanel.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
                        | System.Windows.Forms.AnchorStyles.Right)));
            this.settingsPanel.Controls.Add(this.selectAllCheckBox);
            this.settingsPanel.Controls.Add(this.collapseButton);
            this.settingsPanel.Controls.Add(this.settingsTabControl);
            this.settingsPanel.Location = new System.Drawing.Point(684, 201);
            this.settingsPanel.Name = ("settingsPanel");
            this.settingsPanel.Size = new System.Drawing.Size(130, 496);
            this.settingsPanel.TabIndex = 187;
            // 
            // selectAllCheckBox
            // 
            this.selectAllCheckBox.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.selectAllCheckBox.AutoSize = true;
            this.selectAllCheckBox.Location = new System.Drawing.Point(248, 471);
            this.selectAllCheckBox.Name = ("selectAllCheckBox");
            this.selectAllCheckBox.Size = new System.Drawing.Size(209, 198);
            this.selectAllCheckBox.TabIndex = 225;
            this.selectAllCheckBox.Text = ("Select all                            ");
            this.selectAllCheckBox.UseVisualStyleBackColor = true;
            this.selectAllCheckBox.CheckedChanged += new System.EventHandler(this.selectAllCheckBox_CheckedChanged);
            // 
            // collapseButton
            // 
            this.collapseButton.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.collapseButton.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
            this.collapseButton.Location = new System.Drawing.Point(236, 468);
            this.collapseButton.Name = ("collapseButton");
            this.collapseButton.Size = new System.Drawing.Size(71, 68);
            this.collapseButton.TabIndex = 242;
            this.collapseButton.Text = (">");
            this.collapseButton.UseVisualStyleBackColor = true;
            this.collapseButton.Click += new System.EventHandler(this.collapseButton_Click);
            // 
            // settingsTabControl
            // 
            this.settingsTabControl.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
                        | System.Windows.Forms.AnchorStyles.Left)
                        | System.Windows.Forms.AnchorStyles.Right)));
            this.settingsTabControl.Controls.Add(this.textTabPage);
            this.settingsTabControl.Controls.Add(this.stampsTabPage);
            this.settingsTabControl.Controls.Add(this.advancedTabPage);
            this.settingsTabControl.Controls.Add(this.deletionTabPage);
            this.settingsTabControl.Location = new System.Drawing.Point(191, 21);
            this.settingsTabControl.Name = ("settingsTabControl");
            this.settingsTabControl.SelectedIndex = 11;
            this.settingsTabControl.Size = new System.Drawing.Size(65, 462);
            this.settingsTabControl.TabIndex = 20;
            this.settingsTabControl.Selected += new System.Windows.Forms.TabControlEventHandler(this.settingsTabControl_Selected);
            // 
            // textTabPage
            // 
            this.textTabPage.Controls.Add(this.infoLinkLabel);
            this.textTabPage.Controls.Add(this.xPositionUpDown);
            this.textTabPage.Controls.Add(this.watermarkTextLabel);
            this.textTabPage.Controls.Add(this.watermarkTextBox);
            this.textTabPage.Controls.Add(this.overCheckBox);
            this.textTabPage.Controls.Add(this.xLabel);
            this.textTabPage.Controls.Add(this.colorComboBox);
            this.textTabPage.Controls.Add(this.rotationLabel);
            this.textTabPage.Controls.Add(this.yPositionUpDown);
            this.textTabPage.Controls.Add(this.yLabel);
            this.textTabPage.Controls.Add(this.rotationComboBox);
            this.textTabPage.Controls.Add(this.orientationButton);
            this.textTabPage.Location = new System.Drawing.Point(115, 47);
            this.textTabPage.Name = ("textTabPage");
            this.textTabPage.Size = new System.Drawing.Size(176, 434);
            this.textTabPage.TabIndex = 168;
            this.textTabPage.Text = ("Text");
            this.textTabPage.UseVisualStyleBackColor = true;
            // 
            // xPositionUpDown
            // 
            this.xPositionUpDown.Location = new System.Drawing.Point(195, 174);
            this.xPositionUpDown.Name = ("xPositionUpDown");
            this.xPositionUpDown.Size = new System.Drawing.Size(32, 193);
            this.xPositionUpDown.TabIndex = 6;
            // 
            // watermarkTextLabel
            // 
            this.watermarkTextLabel.AutoSize = true;
            this.watermarkTextLabel.Location = new System.Drawing.Point(4, 112);
            this.watermarkTextLabel.Name = ("watermarkTextLabel");
            this.watermarkTextLabel.Size = new System.Drawing.Size(152, 30);
            this.watermarkTextLabel.TabIndex = 203;
            this.watermarkTextLabel.Text = ("Watermark Text");
            // 
            // watermarkTextBox
            // 
            this.watermarkTextBox.Location = new System.Drawing.Point(59, 256);
            this.watermarkTextBox.Name = ("watermarkTextBox");
            this.watermarkTextBox.Size = new System.Drawing.Size(85, 11);
            this.watermarkTextBox.TabIndex = 189;
            this.watermarkTextBox.Text = ("CONFIDENTIAL");
            this.watermarkTextBox.Validating += new System.ComponentModel.CancelEventHandler(this.watermarkTextBox_Validating);
            // 
            // overCheckBox
            // 
            this.overCheckBox.AutoSize = true;
            this.overCheckBox.Checked = true;
            this.overCheckBox.CheckState = System.Windows.Forms.CheckState.Checked;
            this.overCheckBox.Location = new System.Drawing.Point(249, 237);
            this.overCheckBox.Name = ("overCheckBox");
            this.overCheckBox.Size = new System.Drawing.Size(221, 85);
            this.overCheckBox.TabIndex = 6;
            this.overCheckBox.Text = ("Over");
            this.overCheckBox.UseVisualStyleBackColor = true;
            this.overCheckBox.CheckedChanged += new System.EventHandler(this.overCheckBox_CheckedChanged);
            // 
            // xLabel
            // 
            this.xLabel.AutoSize = true;
            this.xLabel.Location = new System.Drawing.Point(165, 220);
            this.xLabel.Name = ("xLabel");
            this.xLabel.Size = new System.Drawing.Size(215, 233);
            this.xLabel.TabIndex = 232;
            this.xLabel.Text = ("X:");
            // 
            // colorComboBox
            // 
            this.colorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.colorComboBox.FormattingEnabled = true;
            this.colorComboBox.Items.AddRange(new object[] {
            ("White"),
            ("Black"),
            ("Red")});
            this.colorComboBox.Location = new System.Drawing.Point(40, 121);
            this.colorComboBox.Name = ("colorComboBox");
            this.colorComboBox.Size = new System.Drawing.Size(107, 155);
            this.colorComboBox.TabIndex = 209;
            this.colorComboBox.MouseHover += new System.EventHandler(this.colorComboBox_MouseHover);
            // 
            // rotationLabel
            // 
            this.rotationLabel.AutoSize = true;
            this.rotationLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.rotationLabel.Location = new System.Drawing.Point(23, 20);
            this.rotationLabel.Name = ("rotationLabel");
            this.rotationLabel.Size = new System.Drawing.Size(54, 129);
            this.rotationLabel.TabIndex = 177;
            this.rotationLabel.Text = ("Rotation:");
            // 
            // yPositionUpDown
            // 
            this.yPositionUpDown.Location = new System.Drawing.Point(6, 220);
            this.yPositionUpDown.Maximum = new decimal(new int[] {
            100004,
            16,
            175,
            0});
            this.yPositionUpDown.Minimum = new decimal(new int[] {
            40,
            132,
            239,
            0});
            this.yPositionUpDown.Name = ("yPositionUpDown");
            this.yPositionUpDown.Size = new System.Drawing.Size(54, 208);
            this.yPositionUpDown.TabIndex = 147;
            this.yPositionUpDown.Value = new decimal(new int[] {
            154,
            53,
            195,
            0});
            // 
            // yLabel
            // 
            this.yLabel.AutoSize = true;
            this.yLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.yLabel.Location = new System.Drawing.Point(84, 189);
            this.yLabel.Name = ("yLabel");
            this.yLabel.Size = new System.Drawing.Size(9, 68);
            this.yLabel.TabIndex = 233;
            this.yLabel.Text = ("Y");
            // 
            // rotationComboBox
            // 
            this.rotationComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.rotationComboBox.FormattingEnabled = true;
            this.rotationComboBox.Location = new System.Drawing.Point(28, 28);
            this.rotationComboBox.Name = ("rotationComboBox");
            this.rotationComboBox.Size = new System.Drawing.Size(73, 32);
            this.rotationComboBox.TabIndex = 178;
            // 
            // orientationButton
            // 
            this.orientationButton.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
            this.orientationButton.Image = global::OfficePrinter.Properties.Resources.OrientationIcon();
            this.orientationButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.orientationButton.Location = new System.Drawing.Point(48, 106);
            this.orientationButton.Name = ("orientationButton");
            this.orientationButton.Size = new System.Drawing.Size(15, 66);
            this.orientationButton.TabIndex = 212;
            this.orientationButton.Text = ("Vertical");
            this.orientationButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.orientationButton.UseVisualStyleBackColor = true;
            this.orientationButton.Click += new System.EventHandler(this.orientationButton_Click);
            // 
            // stampsTabPage
            // 
            this.stampsTabPage.BackColor = System.Drawing.SystemColors.Control;
            this.stampsTabPage.Controls.Add(this.savedStampComboBox);
            this.stampsTabPage.Controls.Add(this.stampTextComboBox);
            this.stampsTabPage.Controls.Add(this.themeComboBox);
            this.stampsTabPage.Controls.Add(this.selectExistingLabel);
            this.stampsTabPage.Controls.Add(this.stampOptionComboBox);
            this.stampsTabPage.Controls.Add(this.optionLabel);
            this.stampsTabPage.Controls.Add(this.stampStyleComboBox);
            this.stampsTabPage.Controls.Add(this.selectSavedLabel);
            this.stampsTabPage.Controls.Add(this.businessLabel);
            this.stampsTabPage.Controls.Add(this.churchLabel);
            this.stampsTabPage.Location = new System.Drawing.Point(60, 208);
            this.stampsTabPage.Name = ("stampsTabPage");
            this.stampsTabPage.Padding = new System.Windows.Forms.Padding(212);
            this.stampsTabPage.Size = new System.Drawing.Size(30, 434);
            this.stampsTabPage.TabIndex = 206;
            this.stampsTabPage.Text = ("Stamps");
            // 
            // savedStampComboBox
            // 
            this.savedStampComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.savedStampComboBox.FormattingEnabled = true;
            this.savedStampComboBox.Items.AddRange(new object[] {
            ("SlideShow"),
            ("101"),
            ("lyrics"),
            ("Registered"),
            ("101"),
            ("Lessons From the Word")});
            this.savedStampComboBox.Location = new System.Drawing.Point(53, 178);
            this.savedStampComboBox.Name = ("savedStampComboBox");
            this.savedStampComboBox.Size = new System.Drawing.Size(88, 229);
            this.savedStampComboBox.TabIndex = 209;
            // 
            // stampTextComboBox
            // 
            this.stampTextComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.stampTextComboBox.FormattingEnabled = true;
            this.stampTextComboBox.Items.AddRange(new object[] {
            ("Delete"),
            ("Email Supports"),
            ("Food If you Wish"),
            ("Try to Delete ); Proceed"),
            ("Jesus is Alive"),
            ("Visitors")});
            this.stampTextComboBox.Location = new System.Drawing.Point(143, 116);
            this.stampTextComboBox.Name = ("stampTextComboBox");
            this.stampTextComboBox.Size = new System.Drawing.Size(247, 27);
            this.stampTextComboBox.TabIndex = 225;
            // 
            // themeComboBox
            // 
            this.themeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.themeComboBox.FormattingEnabled = true;
            this.themeComboBox.Items.AddRange(new object[] {
            (" Theme")});
            this.themeComboBox.Location = new System.Drawing.Point(116, 97);
            this.themeComboBox.Name = ("themeComboBox");
            this.themeComboBox.Size = new System.Drawing.Size(148, 195);
            this.themeComboBox.TabIndex = 197;
            // 
            // selectExistingLabel
            // 
            this.selectExistingLabel.AutoSize = true;
            this.selectExistingLabel.ForeColor = System.Drawing.SystemColors.GrayText;
            this.selectExistingLabel.Location = new System.Drawing.Point(23, 191);
            this.selectExistingLabel.Name = ("selectExistingLabel");
            this.selectExistingLabel.Size = new System.Drawing.Size(108, 174);
            this.selectExistingLabel.TabIndex = 221;
            this.selectExistingLabel.Text = ("Select Existing:");
            // 
            // stampOptionComboBox
            // 
            this.stampOptionComboBox.FormattingEnabled = true;
            this.stampOptionComboBox.Items.AddRange(new object[] {
            ("                  Diagonal"),
            ("Vertical"),
            ("Horizontal")});
            this.stampOptionComboBox.Location = new System.Drawing.Point(230, 105);
            this.stampOptionComboBox.Name = ("stampOptionComboBox");
            this.stampOptionComboBox.Size = new System.Drawing.Size(240, 58);
            this.stampOptionComboBox.TabIndex = 225;
            this.stampOptionComboBox.Text = ("Center");
            this.stampOptionComboBox.TextChanged += new System.EventHandler(this.stampOptionComboBox_TextChanged);
            this.stampOptionComboBox.MouseHover += new System.EventHandler(this.stampOptionComboBox_MouseHover);
            this.stampOptionComboBox.Validating += new System.ComponentModel.CancelEventHandler(this.stampOptionComboBox_Validating);
            // 
            // optionLabel
            // 
            this.optionLabel.AutoSize = true;
            this.optionLabel.ForeColor = System.Drawing.SystemColors.ControlText;
            this.optionLabel.Location = new System.Drawing.Point(201, 92);
            this.optionLabel.Name = ("optionLabel");
            this.optionLabel.Size = new System.Drawing.Size(50, 130);
            this.optionLabel.TabIndex = 92;
            this.optionLabel.Text = ("Option:");
            // 
            // stampStyleComboBox
            // 
            this.stampStyleComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.stampStyleComboBox.FormattingEnabled = true;
            this.stampStyleComboBox.Items.AddRange(new object[] {
            ("Faded"),
            ("Solid"),
            ("                                                Dotted")});
            this.stampStyleComboBox.Location = new System.Drawing.Point(196, 98);
            this.stampStyleComboBox.Name = ("stampStyleComboBox");
            this.stampStyleComboBox.Size = new System.Drawing.Size(185, 92);
            this.stampStyleComboBox.TabIndex = 55;
            // 
            // selectSavedLabel
            // 
            this.selectSavedLabel.AutoSize = true;
            this.selectSavedLabel.Location = new System.Drawing.Point(7, 23);
            this.selectSavedLabel.Name = ("selectSavedLabel");
            this.selectSavedLabel.Size = new System.Drawing.Size(107, 134);
            this.selectSavedLabel.TabIndex = 62;
            this.selectSavedLabel.Text = ("Select Saved:");
            // 
            // businessLabel
            // 
            this.businessLabel.AutoSize = true;
            this.businessLabel.Location = new System.Drawing.Point(7, 193);
            this.businessLabel.Name = ("businessLabel");
            this.businessLabel.Size = new System.Drawing.Size(82, 195);
            this.businessLabel.TabIndex = 35;
            this.businessLabel.Text = ("Business:");
            // 
            // churchLabel
            // 
            this.churchLabel.AutoSize = true;
            this.churchLabel.Location = new System.Drawing.Point(12, 80);
            this.churchLabel.Name = ("churchLabel");
            this.churchLabel.Size = new System.Drawing.Size(79, 113);
            this.churchLabel.TabIndex = 18;
            this.churchLabel.Text = ("Church:");
            // 
            // advancedTabPage
            // 
            this.advancedTabPage.BackColor = System.Drawing.SystemColors.Control;
            this.advancedTabPage.Controls.Add(this.protectionComboBox);
            this.advancedTabPage.Controls.Add(this.upLabel);
            this.advancedTabPage.Controls.Add(this.passwordTextBox);
            this.advancedTabPage.Controls.Add(this.pageSelectComboBox);
            this.advancedTabPage.Controls.Add(this.downLabel);
            this.advancedTabPage.Controls.Add(this.layerComboBox);
            this.advancedTabPage.Controls.Add(this.overlayComboBox);
            this.advancedTabPage.Controls.Add(this.printOptionComboBox);
            this.advancedTabPage.Controls.Add(this.printLabel);
            this.advancedTabPage.Controls.Add(this.allowComboBox);
            this.advancedTabPage.Controls.Add(this.pageSelectLabel);
            this.advancedTabPage.Controls.Add(this.allowLabel);
            this.advancedTabPage.Controls.Add(this.passwordLabel);
            this.advancedTabPage.Location = new System.Drawing.Point(156, 236);
            this.advancedTabPage.Name = ("advancedTabPage");
            this.advancedTabPage.Padding = new System.Windows.Forms.Padding(130);
            this.advancedTabPage.Size = new System.Drawing.Size(26, 438);
            this.advancedTabPage.TabIndex = 101;
            this.advancedTabPage.Text = ("Advanced");
            // 
            // protectionComboBox
            // 
            this.protectionComboBox.FormattingEnabled = true;
            this.protectionComboBox.Items.AddRange(new object[] {
            ("No Protection"),
            ("Protected"),
            ("Printing")});
            this.protectionComboBox.Location = new System.Drawing.Point(46, 191);
            this.protectionComboBox.Name = ("protectionComboBox");
            this.protectionComboBox.Size = new System.Drawing.Size(175, 241);
            this.protectionComboBox.TabIndex = 6;
            this.protectionComboBox.Text = ("Printing");
            this.protectionComboBox.TextChanged += new System.EventHandler(this.protectionComboBox_TextChanged);
            this.protectionComboBox.MouseHover += new System.EventHandler(this.protectionComboBox_MouseHover);
            this.protectionComboBox.Validating += new System.ComponentModel.CancelEventHandler(this.protectionComboBox_Validating);
            // 
            // upLabel
            // 
            this.upLabel.AutoSize = true;
            this.upLabel.Location = new System.Drawing.Point(207, 97);
            this.upLabel.Name = ("upLabel");
            this.upLabel.Size = new System.Drawing.Size(13, 187);
            this.upLabel.TabIndex = 136;
            this.upLabel.Text = ("^");
            // 
            // passwordTextBox
            // 
            this.passwordTextBox.Location = new System.Drawing.Point(102, 152);
            this.passwordTextBox.Multiline = true;
            this.passwordTextBox.Name = ("passwordTextBox");
            this.passwordTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical;
            this.passwordTextBox.Size = new System.Drawing.Size(114, 6);
            this.passwordTextBox.TabIndex = 174;
            this.passwordTextBox.TextChanged += new System.EventHandler(this.passwordTextBox_TextChanged);
            this.passwordTextBox.MouseHover += new System.EventHandler(this.passwordTextBox_MouseHover);
            this.passwordTextBox.Validating += new System.ComponentModel.CancelEventHandler(this.passwordTextBox_Validating);
            // 
            // pageSelectComboBox
            // 
            this.pageSelectComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.pageSelectComboBox.FormattingEnabled = true;
            this.pageSelectComboBox.Items.AddRange(new object[] {
            ("All Pages"),
            ("Delete All "),
            ("                              Selected Pages"),
            ("Page Ranges"),
            ("Out ")});
            this.pageSelectComboBox.Location = new System.Drawing.Point(250, 38);
            this.pageSelectComboBox.Name = ("pageSelectComboBox");
            this.pageSelectComboBox.Size = new System.Drawing.Size(24, 46);
            this.pageSelectComboBox.TabIndex = 24;
            this.pageSelectComboBox.SelectedIndexChanged += new System.EventHandler(this.pageSelectComboBox_SelectedIndexChanged);
            // 
            // downLabel
            // 
            this.downLabel.AutoSize = true;
            this.downLabel.Location = new System.Drawing.Point(213, 122);
            this.downLabel.Name = ("downLabel");
            this.downLabel.Size = new System.Drawing.Size(13, 193);
            this.downLabel.TabIndex = 113;
            this.downLabel.Text = ("˅");
            // 
            // layerComboBox
            // 
            this.layerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.layerComboBox.FormattingEnabled = true;
            this.layerComboBox.Items.AddRange(new object[] {
            ("Background"),
            ("Foreground"),
            ("Stamps"),
            ("Watermarks")});
            this.layerComboBox.Location = new System.Drawing.Point(88, 350);
            this.layerComboBox.Name = ("layerComboBox");
            this.layerComboBox.Size = new System.Drawing.Size(88, 208);
            this.layerComboBox.TabIndex = 76;
            // 
            // overlayComboBox
            // 
            this.overlayComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.overlayComboBox.FormattingEnabled = true;
            this.overlayComboBox.Items.AddRange(new object[] {
            ("                              None"),
            ("Alerts"),
            ("Banner"),
            ("Comments"),
            ("Countdowns")});
            this.overlayComboBox.Location = new System.Drawing.Point(243, 302);
            this.overlayComboBox.Name = ("overlayComboBox");
            this.overlayComboBox.Size = new System.Drawing.Size(254, 148);
            this.overlayComboBox.TabIndex = 198;
            // 
            // printOptionComboBox
            // 
            this.printOptionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.printOptionComboBox.FormattingEnabled = true;
            this.printOptionComboBox.Items.AddRange(new object[] {
            ("                               None")});
            this.printOptionComboBox.Location = new System.Drawing.Point(12, 122);
            this.printOptionComboBox.Name = ("printOptionComboBox");
            this.printOptionComboBox.Size = new System.Drawing.Size(42, 231);
            this.printOptionComboBox.TabIndex = 212;
            // 
            // printLabel
            // 
            this.printLabel.AutoSize = true;
            this.printLabel.ForeColor = System.Drawing.SystemColors.GrayText;
            this.printLabel.Location = new System.Drawing.Point(31, 335);
            this.printLabel.Name = ("printLabel");
            this.printLabel.Size = new System.Drawing.Size(77, 169);
            this.printLabel.TabIndex = 62;
            this.printLabel.Text = ("Print:");
            // 
            // allowComboBox
            // 
            this.allowComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.allowComboBox.FormattingEnabled = true;
            this.allowComboBox.Items.AddRange(new object[] {
            ("Annotations"),
            ("RTF"),
            ("UnEditable")});
            this.allowComboBox.Location = new System.Drawing.Point(189, 180);
            this.allowComboBox.Name = ("allowComboBox");
            this.allowComboBox.Size = new System.Drawing.Size(178, 238);
            this.allowComboBox.TabIndex = 128;
            // 
            // pageSelectLabel
            // 
            this.pageSelectLabel.AutoSize = true;
            this.pageSelectLabel.Location = new System.Drawing.Point(70, 286);
            this.pageSelectLabel.Name = ("pageSelectLabel");
            this.pageSelectLabel.Size = new System.Drawing.Size(128, 109);
            this.pageSelectLabel.TabIndex = 58;
            this.pageSelectLabel.Text = ("Page Select:");
            // 
            // allowLabel
            // 
            this.allowLabel.AutoSize = true;
            this.allowLabel.Location = new System.Drawing.Point(182, 54);
            this.allowLabel.Name = ("allowLabel");
            this.allowLabel.Size = new System.Drawing.Size(214, 153);
            this.allowLabel.TabIndex = 173;
            this.allowLabel.Text = ("Allow:");
            // 
            // passwordLabel
            // 
            this.passwordLabel.AutoSize = true;
            this.passwordLabel.Location = new System.Drawing.Point(48, 163);
            this.passwordLabel.Name = ("passwordLabel");
            this.passwordLabel.Size = new System.Drawing.Size(86, 203);
            this.passwordLabel.TabIndex = 58;
            this.passwordLabel.Text = ("Password:");
            // 
            // deletionTabPage
            // 
            this.deletionTabPage.BackColor = System.Drawing.SystemColors.Control;
            this.deletionTabPage.Controls.Add(this.deletionModeComboBox);
            this.deletionTabPage.Controls.Add(this.pagesLabel);
            this.deletionTabPage.Controls.Add(this.hiddenTextCheckBox);
            this.deletionTabPage.Location = new System.Drawing.Point(86, 215);
            this.deletionTabPage.Name = ("deletionTabPage");
            this.deletionTabPage.Size = new System.Drawing.Size(229, 435);
            this.deletionTabPage.TabIndex = 182;
            this.deletionTabPage.Text = ("Deletion");
            // 
            // deletionModeComboBox
            // 
            this.deletionModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.deletionModeComboBox.FormattingEnabled = true;
            this.deletionModeComboBox.Items.AddRange(new object[] {
            ("Keep"),
            ("Replace"),
            ("Over         All"),
            (")")});
            this.deletionModeComboBox.Location = new System.Drawing.Point(247, 150);
            this.deletionModeComboBox.Name = ("deletionModeComboBox");
            this.deletionModeComboBox.Size = new System.Drawing.Size(240, 13);
            this.deletionModeComboBox.TabIndex = 129;
            // 
            // pagesLabel
            // 
            this.pagesLabel.AutoSize = true;
            this.pagesLabel.Location = new System.Drawing.Point(204, 133);
            this.pagesLabel.Name = ("pagesLabel");
            this.pagesLabel.Size = new System.Drawing.Size(134, 132);
            this.pagesLabel.TabIndex = 28;
            this.pagesLabel.Text = ("Pages");
            // 
            // hiddenTextCheckBox
            // 
            this.hiddenTextCheckBox.AutoSize = true;
            this.hiddenTextCheckBox.Checked = true;
            this.hiddenTextCheckBox.CheckState = System.Windows.Forms.CheckState.Checked;
            this.hiddenTextCheckBox.Location = new System.Drawing.Point(164, 204);
            this.hiddenTextCheckBox.Name = ("hiddenTextCheckBox");
            this.hiddenTextCheckBox.Size = new System.Drawing.Size(106, 80);
            this.hiddenTextCheckBox.TabIndex = 7;
            this.hiddenTextCheckBox.Text = ("Hidden text for deleted pages");
            this.hiddenTextCheckBox.UseVisualStyleBackColor = true;
            // 
            // reloadContextMenu
            // 
            this.reloadContextMenu.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.reloadAllMenuItem});
            this.reloadContextMenu.Name = ("reloadContextMenu");
            this.reloadContextMenu.Size = new System.Drawing.Size(252, 66);
            // 
            // reloadAllMenuItem
            // 
            this.reloadAllMenuItem.Name = ("reloadAllMenuItem");
            this.reloadAllMenuItem.Size = new System.Drawing.Size(146, 91);
            this.reloadAllMenuItem.Text = ("Reload All");
            this.reloadAllMenuItem.Click += new System.EventHandler(this.reloadAllMenuItem_Click);
            // 
            // clipboardContextMenu
            // 
            this.clipboardContextMenu.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.copyMenuItem,
            this.cutMenuItem});
            this.clipboardContextMenu.Name = ("clipboardContextMenu");
            this.clipboardContextMenu.Size = new System.Drawing.Size(17, 213);
            // 
            // copyMenuItem
            // 
            this.copyMenuItem.Name = ("copyMenuItem");
            this.copyMenuItem.Size = new System.Drawing.Size(163, 144);
            this.copyMenuItem.Text = ("Copy");
            this.copyMenuItem.Click += new System.EventHandler(this.copyMenuItem_Click);
            // 
            // cutMenuItem
            // 
            this.cutMenuItem.Name = ("cutMenuItem");
            this.cutMenuItem.Size = new System.Drawing.Size(58, 164);
            this.cutMenuItem.Text = ("Cut");
            this.cutMenuItem.Click += new System.EventHandler(this.cutMenuItem_Click);
            // 
            // openFileDialog
            // 
            this.openFileDialog.FileName = ("openFileDialog1");
            // 
            // presetContextMenu
            // 
            this.presetContextMenu.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.savePresetMenuItem,
            this.loadPresetMenuItem,
            this.deletePresetMenuItem});
            this.presetContextMenu.Name = ("presetContextMenu");
            this.presetContextMenu.Size = new System.Drawing.Size(123, 96);
            // 
            // savePresetMenuItem
            // 
            this.savePresetMenuItem.Name = ("savePresetMenuItem");
            this.savePresetMenuItem.Size = new System.Drawing.Size(129, 112);
            this.savePresetMenuItem.Text = ("Save Preset");
            this.savePresetMenuItem.Click += new System.EventHandler(this.savePresetMenuItem_Click);
            // 
            // loadPresetMenuItem
            // 
            this.loadPresetMenuItem.Name = ("loadPresetMenuItem");
            this.loadPresetMenuItem.Size = new System.Drawing.Size(232, 230);
            this.loadPresetMenuItem.Text = ("&Load Preset");
            this.loadPresetMenuItem.Click += new System.EventHandler(this.loadPresetMenuItem_Click);
            // 
            // deletePresetMenuItem
            // 
            this.deletePresetMenuItem.Name = ("deletePresetMenuItem");
            this.deletePresetMenuItem.Size = new System.Drawing.Size(206, 109);
            this.deletePresetMenuItem.Text = ("Delete Preset");
            this.deletePresetMenuItem.Click += new System.EventHandler(this.deletePresetMenuItem_Click);
            // 
            // dropLabel
            // 
            this.dropLabel.AllowDrop = true;
            this.dropLabel.AutoSize = true;
            this.dropLabel.BackColor = System.Drawing.Color.White;
            this.dropLabel.Font = new System.Drawing.Font(("Constantia"), 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(56)));
            this.dropLabel.ForeColor = System.Drawing.Color.DarkGray;
            this.dropLabel.Location = new System.Drawing.Point(270, 334);
            this.dropLabel.Name = ("dropLabel");
            this.dropLabel.Size = new System.Drawing.Size(8, 116);
            this.dropLabel.TabIndex = 236;
            this.dropLabel.Text = ("+");
            this.dropLabel.DragDrop += new System.Windows.Forms.DragEventHandler(this.dropLabel_DragDrop);
            this.dropLabel.DragEnter += new System.Windows.Forms.DragEventHandler(this.dropLabel_DragEnter);
            // 
            // iconButton
            // 
            this.iconButton.FlatAppearance.BorderSize = 110;
            this.iconButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.iconButton.Image = global::OfficePrinter.Properties.Resources.MenuIcon();
            this.iconButton.Location = new System.Drawing.Point(613, 176);
            this.iconButton.Name = ("iconButton");
            this.iconButton.Size = new System.Drawing.Size(83, 126);
            this.iconButton.TabIndex = 10;
            this.iconButton.UseVisualStyleBackColor = true;
            this.iconButton.Click += new System.EventHandler(this.iconButton_Click);
            // 
            // topIconButton
            // 
            this.topIconButton.FlatAppearance.BorderSize = 100;
            this.topIconButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.topIconButton.Image = global::OfficePrinter.Properties.Resources.MenuIcon();
            this.topIconButton.Location = new System.Drawing.Point(58, 6);
            this.topIconButton.Name = ("topIconButton");
            this.topIconButton.Size = new System.Drawing.Size(197, 62);
            this.topIconButton.TabIndex = 20;
            this.topIconButton.UseVisualStyleBackColor = true;
            this.topIconButton.Click += new System.EventHandler(this.topIconButton_Click);
            // 
            // previewButton
            // 
            this.previewButton.Enabled = false;
            this.previewButton.FlatAppearance.BorderSize = 69;
            this.previewButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.previewButton.Image = global::OfficePrinter.Properties.Resources.PreviewIcon();
            this.previewButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.previewButton.Location = new System.Drawing.Point(139, 54);
            this.previewButton.Name = ("previewButton");
            this.previewButton.Size = new System.Drawing.Size(225, 85);
            this.previewButton.TabIndex = 7;
            this.previewButton.Text = ("Preview ");
            this.previewButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.previewButton.UseVisualStyleBackColor = false;
            this.previewButton.Click += new System.EventHandler(this.previewButton_Click);
            // 
            // tasksButton
            // 
            this.tasksButton.Enabled = false;
            this.tasksButton.FlatAppearance.BorderSize = 183;
            this.tasksButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.tasksButton.Image = global::OfficePrinter.Properties.Resources.TasksIcon();
            this.tasksButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.tasksButton.Location = new System.Drawing.Point(104, 6);
            this.tasksButton.Name = ("tasksButton");
            this.tasksButton.Size = new System.Drawing.Size(108, 5);
            this.tasksButton.TabIndex = 22;
            this.tasksButton.Text = ("Tasks");
            this.tasksButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.tasksButton.UseVisualStyleBackColor = false;
            this.tasksButton.Click += new System.EventHandler(this.tasksButton_Click);
            // 
            // infoLinkLabel
            // 
            this.infoLinkLabel.AutoSize = true;
            this.infoLinkLabel.Location = new System.Drawing.Point(155, 412);
            this.infoLinkLabel.Name = ("infoLinkLabel");
            this.infoLinkLabel.Size = new System.Drawing.Size(213, 95);
            this.infoLinkLabel.TabIndex = 50;
            this.infoLinkLabel.TabStop = true;
            this.infoLinkLabel.Text = ("LinkLabel1");
            this.infoLinkLabel.LinkClicked += new System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.infoLinkLabel_LinkClicked);
            // 
            // toolImageButton1
            // 
            this.toolImageButton1.SetImage(global::OfficePrinter.Properties.Resources.ToolIcon1());
            this.toolImageButton1.Location = new System.Drawing.Point(336, 88);
            this.toolImageButton1.Name = ("toolImageButton1");
            this.toolImageButton1.Size = new System.Drawing.Size(244, 205);
            this.toolImageButton1.TabIndex = 165;
            this.toolImageButton1.SetHoverImage(this.ToolHoverImage1());
            this.toolImageButton1.Click += new System.EventHandler(this.toolImageButton1_Click);
            // 
            // toolImageButton2
            // 
            this.toolImageButton2.SetImage(global::OfficePrinter.Properties.Resources.ToolIcon2());
            this.toolImageButton2.Location = new System.Drawing.Point(751, 222);
            this.toolImageButton2.Name = ("toolImageButton2");
            this.toolImageButton2.Size = new System.Drawing.Size(37, 81);
            this.toolImageButton2.TabIndex = 19;
            this.toolImageButton2.SetHoverImage(this.ToolHoverImage2(Resources2.StringTable.GetString(46456)));
            this.toolImageButton2.Click += new System.EventHandler(this.toolImageButton2_Click);
            // 
            // toolImageButton3
            // 
            this.toolImageButton3.SetImage(global::OfficePrinter.Properties.Resources.ToolIcon3());
            this.toolImageButton3.Location = new System.Drawing.Point(815, 65);
            this.toolImageButton3.Name = ("toolImageButton3");
            this.toolImageButton3.Size = new System.Drawing.Size(66, 90);
            this.toolImageButton3.TabIndex = 188;
            this.toolImageButton3.SetHoverImage(this.ToolHoverImage3());
            this.toolImageButton3.Click += new System.EventHandler(this.toolImageButton3_Click);
            // 
            // toolImageButton4
            // 
            this.toolImageButton4.SetImage(global::OfficePrinter.Properties.Resources.ToolIcon4());
            this.toolImageButton4.Location = new System.Drawing.Point(613, 212);
            this.toolImageButton4.Name = ("toolImageButton4");
            this.toolImageButton4.Size = new System.Drawing.Size(161, 68);
            this.toolImageButton4.TabIndex = 55;
            this.toolImageButton4.SetHoverImage(this.ToolHoverImage4());
            this.toolImageButton4.Click += new System.EventHandler(this.toolImageButton4_Click);
            // 
            // moveImageButton
            // 
            this.moveImageButton.SetImage(global::OfficePrinter.Properties.Resources.MoveIcon());
            this.moveImageButton.Location = new System.Drawing.Point(681, 53);
            this.moveImageButton.Name = ("moveImageButton");
            this.moveImageButton.Size = new System.Drawing.Size(168, 80);
            this.moveImageButton.TabIndex = 12;
            this.moveImageButton.SetHoverImage(this.MoveHoverImage(Resources2.StringTable.GetString(46508)));
            this.moveImageButton.Click += new System.EventHandler(this.moveImageButton_Click);
            // 
            // reloadImageButton
            // 
            this.reloadImageButton.SetImage(global::OfficePrinter.Properties.Resources.ReloadIcon());
            this.reloadImageButton.Location = new System.Drawing.Point(549, 2);
            this.reloadImageButton.Name = ("reloadImageButton");
            this.reloadImageButton.Size = new System.Drawing.Size(46, 154);
            this.reloadImageButton.TabIndex = 183;
            this.reloadImageButton.SetHoverImage(this.ReloadHoverImage(Resources2.StringTable.GetString(46560)));
            this.reloadImageButton.Click += new System.EventHandler(this.reloadImageButton_Click);
            // 
            // rescanImageButton
            // 
            this.rescanImageButton.SetImage(global::OfficePrinter.Properties.Resources.RescanIcon());
            this.rescanImageButton.Location = new System.Drawing.Point(479, 53);
            this.rescanImageButton.Name = ("rescanImageButton");
            this.rescanImageButton.Size = new System.Drawing.Size(5, 8);
            this.rescanImageButton.TabIndex = 63;
            this.rescanImageButton.SetHoverImage(this.RescanHoverImage());
            this.rescanImageButton.Click += new System.EventHandler(this.rescanImageButton_Click);
            // 
            // toolImageButton5
            // 
            this.toolImageButton5.SetImage(global::OfficePrinter.Properties.Resources.ToolIcon5());
            this.toolImageButton5.Location = new System.Drawing.Point(268, 73);
            this.toolImageButton5.Name = ("toolImageButton5");
            this.toolImageButton5.Size = new System.Drawing.Size(70, 159);
            this.toolImageButton5.TabIndex = 158;
            this.toolImageButton5.SetHoverImage(this.ToolHoverImage5(Resources2.StringTable.GetString(46612)));
            this.toolImageButton5.Click += new System.EventHandler(this.toolImageButton5_Click);
            // 
            // toolImageButton6
            // 
            this.toolImageButton6.SetImage(global::OfficePrinter.Properties.Resources.ToolIcon6());
            this.toolImageButton6.Location = new System.Drawing.Point(87, 188);
            this.toolImageButton6.Name = ("toolImageButton6");
            this.toolImageButton6.Size = new System.Drawing.Size(5, 243);
            this.toolImageButton6.TabIndex = 135;
            this.toolImageButton6.SetHoverImage(this.ToolHoverImage6(Resources2.StringTable.GetString(46664)));
            this.toolImageButton6.Click += new System.EventHandler(this.toolImageButton6_Click);
            // 
            // toolImageButton7
            // 
            this.toolImageButton7.SetImage(global::OfficePrinter.Properties.Resources.ToolIcon7());
            this.toolImageButton7.Location = new System.Drawing.Point(40, 195);
            this.toolImageButton7.Name = ("toolImageButton7");
            this.toolImageButton7.Size = new System.Drawing.Size(19, 72);
            this.toolImageButton7.TabIndex = 226;
            this.toolImageButton7.SetHoverImage(this.ToolHoverImage7());
            this.toolImageButton7.Click += new System.EventHandler(this.toolImageButton7_Click);
            // 
            // toolImageButton8
            // 
            this.toolImageButton8.SetImage(global::OfficePrinter.Properties.Resources.ToolIcon8());
            this.toolImageButton8.Location = new System.Drawing.Point(199, 149);
            this.toolImageButton8.Name = ("toolImageButton8");
            this.toolImageButton8.Size = new System.Drawing.Size(145, 40);
            this.toolImageButton8.TabIndex = 218;
            this.toolImageButton8.SetHoverImage(this.ToolHoverImage8(Resources2.StringTable.GetString(46716)));
            this.toolImageButton8.Click += new System.EventHandler(this.toolImageButton8_Click);
            // 
            // commandPanel1
            // 
            this.commandPanel1.Location = new System.Drawing.Point(815, 175);
            this.commandPanel1.Name = ("commandPanel1");
            this.commandPanel1.Size = new System.Drawing.Size(165, 194);
            this.commandPanel1.TabIndex = 190;
            // 
            // commandPanel2
            // 
            this.commandPanel2.Location = new System.Drawing.Point(615, 177);
            this.commandPanel2.Name = ("commandPanel2");
            this.commandPanel2.Size = new System.Drawing.Size(138, 153);
            this.commandPanel2.TabIndex = 203;
            // 
            // commandPanel3
            // 
            this.commandPanel3.Location = new System.Drawing.Point(480, 60);
            this.commandPanel3.Name = ("commandPanel3");
            this.commandPanel3.Size = new System.Drawing.Size(58, 28);
            this.commandPanel3.TabIndex = 79;
            // 
            // commandPanel4
            // 
            this.commandPanel4.Location = new System.Drawing.Point(234, 142);
            this.commandPanel4.Name = ("commandPanel4");
            this.commandPanel4.Size = new System.Drawing.Size(2, 166);
            this.commandPanel4.TabIndex = 224;
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(887, 608);
            this.Controls.Add(this.dropLabel);
            this.Controls.Add(this.toolImageButton1);
            this.Controls.Add(this.toolImageButton2);
            this.Controls.Add(this.toolImageButton3);
            this.Controls.Add(this.toolImageButton4);
            this.Controls.Add(this.moveImageButton);
            this.Controls.Add(this.reloadImageButton);
            this.Controls.Add(this.rescanImageButton);
            this.Controls.Add(this.toolImageButton5);
            this.Controls.Add(this.toolImageButton6);
            this.Controls.Add(this.toolImageButton7);
            this.Controls.Add(this.toolImageButton8);
            this.Controls.Add(this.commandPanel1);
            this.Controls.Add(this.commandPanel2);
            this.Controls.Add(this.commandPanel3);
            this.Controls.Add(this.commandPanel4);
            this.Controls.Add(this.settingsPanel);
            this.Controls.Add(this.fileListView);
            this.Controls.Add(this.statusStrip);
            this.Controls.Add(this.colorPanel);
            this.Controls.Add(this.iconButton);
            this.Controls.Add(this.topIconButton);
            this.Controls.Add(this.previewButton);
            this.Controls.Add(this.tasksButton);
            this.Font = new System.Drawing.Font(("DejaVu Sans Mono"), 181.25F);
            this.Icon = ((System.Drawing.Icon)(resources.GetObject(("$this.Icon"))));
            this.MinimumSize = new System.Drawing.Size(603, 404);
            this.Name = ("Form1");
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = ("Redact .PDF  Office  HTML  |  docsuite.example");
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.MainForm_FormClosing);
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.MainForm_FormClosed);
            this.Load += new System.EventHandler(this.MainForm_Load);
            this.colorPanel.ResumeLayout(false);
            this.colorPanel.PerformLayout();
            this.statusStrip.ResumeLayout(false);
            this.statusStrip.PerformLayout();
            this.fileContextMenu.ResumeLayout(false);
            this.settingsPanel.ResumeLayout(false);
            this.settingsPanel.PerformLayout();
            this.settingsTabControl.ResumeLayout(false);
            this.textTabPage.ResumeLayout(false);
            this.textTabPage.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.xPositionUpDown)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.yPositionUpDown)).EndInit();
            this.stampsTabPage.ResumeLayout(false);
            this.stampsTabPage.PerformLayout();
            this.advancedTabPage.ResumeLayout(false);
            this.advancedTabPage.PerformLayout();
            this.deletionTabPage.ResumeLayout(false);
            this.deletionTabPage.PerformLayout();
            this.reloadContextMenu.ResumeLayout(false);
            this.clipboardContextMenu.ResumeLayout(false);
            this.presetContextMenu.ResumeLayout(false);
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
