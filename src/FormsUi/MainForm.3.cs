/*
 * Builds the main window's entire control tree in one pass, but only when StringTable.Check(2184)
 * returns true. It first constructs every component, then suspends layout on the containers. Next
 * it sets each control's properties, subscribes MainForm handlers and nests the children into
 * panels, tab pages, menus and the form itself. Every Name comes from StringTable.Get, and display
 * texts come from per-control helper methods, some of them fed a string-table entry. Layout is
 * resumed from the inner containers outwards and the form last, so the finished tree gets a single
 * layout pass.
 */
using System;
using System.Windows.Forms;
using Resources2;

namespace FormsUi
{
    public partial class MainForm : Form
    {
        /// <summary>
        /// Every field this method assigns stays unassigned if it does not run, and handlers wired
        /// here can fire only once their controls exist. Nothing here clears the form's Controls
        /// collection, so a second call would build a second full set of controls and add them
        /// beside the first.
        /// </summary>
        private void InitializeComponent6()
        {
            // The whole body sits inside this test. When StringTable.Check(2184) is false, the
            // method creates nothing, so components, every control field and every event
            // subscription keep whatever they held before the call.
            if (StringTable.Check(2184))
            {
                // The container is created before anything else because four ContextMenuStrips and
                // four CommandPanels below receive it in their constructors. A ContextMenuStrip
                // built with a container adds itself to that container.
                components = new System.ComponentModel.Container();
                // The resource manager reads resources embedded under MainForm's type. Its only
                // use in this method is the icon lookup near the end, where GetObject's result is
                // cast to Icon, so an object of another type under that key would throw
                // InvalidCastException.
                System.ComponentModel.ComponentResourceManager b = new System.ComponentModel.ComponentResourceManager(typeof(MainForm));
                // Every component is constructed before any property is set. Later steps, such as
                // adding optionCheckBox1 to optionsPanel or linkLabel to tabPage1, can then refer
                // to objects whose own setup comes further down.
                optionCheckBox2 = new System.Windows.Forms.CheckBox();
                optionsPanel = new System.Windows.Forms.Panel();
                optionCheckBox1 = new System.Windows.Forms.CheckBox();
                statusStrip = new System.Windows.Forms.StatusStrip();
                // progressBar and statusLabel are ToolStripItems, not Controls, so they join
                // statusStrip through its Items collection rather than Controls.Add.
                progressBar = new System.Windows.Forms.ToolStripProgressBar();
                statusLabel = new System.Windows.Forms.ToolStripStatusLabel();
                fileListView = new System.Windows.Forms.ListView();
                // Eight headers are created and later attached to fileListView in the order they
                // are declared here, so columnHeader1 becomes the left-most column and
                // columnHeader8 the right-most.
                columnHeader1 = new System.Windows.Forms.ColumnHeader();
                columnHeader2 = new System.Windows.Forms.ColumnHeader();
                columnHeader3 = new System.Windows.Forms.ColumnHeader();
                columnHeader4 = new System.Windows.Forms.ColumnHeader();
                columnHeader5 = new System.Windows.Forms.ColumnHeader();
                columnHeader6 = new System.Windows.Forms.ColumnHeader();
                columnHeader7 = new System.Windows.Forms.ColumnHeader();
                columnHeader8 = new System.Windows.Forms.ColumnHeader();
                // The list's context menu takes components. listMenuItem1 to listMenuItem6 and the
                // separator become its items through the AddRange further down.
                fileListContextMenu = new System.Windows.Forms.ContextMenuStrip(components);
                listMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
                listMenuItem2 = new System.Windows.Forms.ToolStripMenuItem();
                listMenuItem3 = new System.Windows.Forms.ToolStripMenuItem();
                listMenuItem4 = new System.Windows.Forms.ToolStripMenuItem();
                listMenuSeparator = new System.Windows.Forms.ToolStripSeparator();
                listMenuItem5 = new System.Windows.Forms.ToolStripMenuItem();
                listMenuItem6 = new System.Windows.Forms.ToolStripMenuItem();
                // settingsPanel hosts settingsCheckBox, settingsButton and settingsTabControl, and
                // the tab control owns four pages. Each page is created just before most of the
                // controls that end up on it; linkLabel, built much later, also goes on tabPage1.
                settingsPanel = new System.Windows.Forms.Panel();
                settingsCheckBox = new System.Windows.Forms.CheckBox();
                settingsButton = new System.Windows.Forms.Button();
                settingsTabControl = new System.Windows.Forms.TabControl();
                tabPage1 = new System.Windows.Forms.TabPage();
                numericUpDown1 = new System.Windows.Forms.NumericUpDown();
                label1 = new System.Windows.Forms.Label();
                textBox1 = new System.Windows.Forms.TextBox();
                checkBox1 = new System.Windows.Forms.CheckBox();
                label2 = new System.Windows.Forms.Label();
                comboBox1 = new System.Windows.Forms.ComboBox();
                label3 = new System.Windows.Forms.Label();
                numericUpDown2 = new System.Windows.Forms.NumericUpDown();
                label4 = new System.Windows.Forms.Label();
                comboBox2 = new System.Windows.Forms.ComboBox();
                button1 = new System.Windows.Forms.Button();
                tabPage2 = new System.Windows.Forms.TabPage();
                comboBox3 = new System.Windows.Forms.ComboBox();
                comboBox4 = new System.Windows.Forms.ComboBox();
                comboBox5 = new System.Windows.Forms.ComboBox();
                label5 = new System.Windows.Forms.Label();
                comboBox6 = new System.Windows.Forms.ComboBox();
                label6 = new System.Windows.Forms.Label();
                comboBox7 = new System.Windows.Forms.ComboBox();
                label7 = new System.Windows.Forms.Label();
                label8 = new System.Windows.Forms.Label();
                label9 = new System.Windows.Forms.Label();
                tabPage3 = new System.Windows.Forms.TabPage();
                comboBox8 = new System.Windows.Forms.ComboBox();
                label10 = new System.Windows.Forms.Label();
                textBox2 = new System.Windows.Forms.TextBox();
                comboBox9 = new System.Windows.Forms.ComboBox();
                label11 = new System.Windows.Forms.Label();
                comboBox10 = new System.Windows.Forms.ComboBox();
                comboBox11 = new System.Windows.Forms.ComboBox();
                comboBox12 = new System.Windows.Forms.ComboBox();
                label12 = new System.Windows.Forms.Label();
                comboBox13 = new System.Windows.Forms.ComboBox();
                label13 = new System.Windows.Forms.Label();
                label14 = new System.Windows.Forms.Label();
                label15 = new System.Windows.Forms.Label();
                tabPage4 = new System.Windows.Forms.TabPage();
                comboBox14 = new System.Windows.Forms.ComboBox();
                label16 = new System.Windows.Forms.Label();
                checkBox2 = new System.Windows.Forms.CheckBox();
                // contextMenu2, contextMenu3 and contextMenu4 are built and filled with items in
                // this method. Nothing here assigns them to a control's ContextMenuStrip or shows
                // them.
                contextMenu2 = new System.Windows.Forms.ContextMenuStrip(components);
                contextMenu2Item = new System.Windows.Forms.ToolStripMenuItem();
                contextMenu3 = new System.Windows.Forms.ContextMenuStrip(components);
                contextMenu3Item1 = new System.Windows.Forms.ToolStripMenuItem();
                contextMenu3Item2 = new System.Windows.Forms.ToolStripMenuItem();
                // The three dialogs are only constructed here. openFileDialog is the only one that
                // gets a property below (its FileName), and none of them is shown in this method.
                openFileDialog = new System.Windows.Forms.OpenFileDialog();
                folderBrowserDialog = new System.Windows.Forms.FolderBrowserDialog();
                saveFileDialog = new System.Windows.Forms.SaveFileDialog();
                contextMenu4 = new System.Windows.Forms.ContextMenuStrip(components);
                contextMenu4Item1 = new System.Windows.Forms.ToolStripMenuItem();
                contextMenu4Item2 = new System.Windows.Forms.ToolStripMenuItem();
                contextMenu4Item3 = new System.Windows.Forms.ToolStripMenuItem();
                // dropHintLabel is a plain Label added straight to the form. It later gets
                // AllowDrop and its own drag handlers so that it can accept drops itself.
                dropHintLabel = new System.Windows.Forms.Label();
                flatButton1 = new System.Windows.Forms.Button();
                flatButton2 = new System.Windows.Forms.Button();
                flatButton3 = new System.Windows.Forms.Button();
                flatButton4 = new System.Windows.Forms.Button();
                linkLabel = new System.Windows.Forms.LinkLabel();
                // The ImageButton and CommandPanel types come from the ImageControls and
                // FramedControls namespaces. Further down, the image buttons receive their picture
                // and caption through SetImage and SetText calls rather than property assignments.
                imageButton1 = new ImageControls.ImageButton();
                imageButton2 = new ImageControls.ImageButton();
                imageButton3 = new ImageControls.ImageButton();
                imageButton4 = new ImageControls.ImageButton();
                imageButton5 = new ImageControls.ImageButton();
                imageButton6 = new ImageControls.ImageButton();
                imageButton7 = new ImageControls.ImageButton();
                imageButton8 = new ImageControls.ImageButton();
                imageButton9 = new ImageControls.ImageButton();
                imageButton10 = new ImageControls.ImageButton();
                imageButton11 = new ImageControls.ImageButton();
                // Like the context menus, each CommandPanel is handed the components container at
                // construction.
                commandPanel1 = new FramedControls.CommandPanel(components);
                commandPanel2 = new FramedControls.CommandPanel(components);
                commandPanel3 = new FramedControls.CommandPanel(components);
                commandPanel4 = new FramedControls.CommandPanel(components);
                // Layout is suspended on every container that receives child controls or menu
                // items, and then on the form. The many Location, Size, Anchor and Controls.Add
                // changes below therefore queue up instead of each starting a layout pass. Each
                // suspension is matched by a ResumeLayout at the end.
                optionsPanel.SuspendLayout();
                statusStrip.SuspendLayout();
                fileListContextMenu.SuspendLayout();
                settingsPanel.SuspendLayout();
                settingsTabControl.SuspendLayout();
                tabPage1.SuspendLayout();
                ((System.ComponentModel.ISupportInitialize)numericUpDown1).BeginInit();
                ((System.ComponentModel.ISupportInitialize)numericUpDown2).BeginInit();
                // The BeginInit calls just above put both NumericUpDown controls into
                // initialization mode. While that mode lasts, assigning a Value outside the
                // current Minimum to Maximum range is accepted instead of throwing. EndInit, near
                // the end, then constrains the stored value to the final range.
                tabPage2.SuspendLayout();
                tabPage3.SuspendLayout();
                tabPage4.SuspendLayout();
                contextMenu2.SuspendLayout();
                contextMenu3.SuspendLayout();
                contextMenu4.SuspendLayout();
                // The form's own layout is suspended last and resumed last. It stays suspended for
                // the whole time its children are configured and added.
                this.SuspendLayout();
                // 
                // optionCheckBox2
                // 
                optionCheckBox2.AutoSize = true;
                // AutoSize is true, so once layout runs the check box takes its measured preferred
                // size and the Size assigned below does not hold. Checked and CheckState are
                // linked properties, and both are set to the same ticked state.
                optionCheckBox2.Checked = true;
                optionCheckBox2.CheckState = System.Windows.Forms.CheckState.Checked;
                optionCheckBox2.Location = new System.Drawing.Point(89, 161);
                // Name comes from the string table rather than a literal. Name is the key used by
                // Controls[string] and Controls.Find, so any lookup by name depends on
                // StringTable.Get returning the same text every time.
                optionCheckBox2.Name = StringTable.Get(9072);
                optionCheckBox2.Size = new System.Drawing.Size(234, 138);
                // TabIndex orders keyboard focus only among siblings of the same parent.
                // optionCheckBox1 (12) and optionCheckBox2 (15) share optionsPanel, so Tab reaches
                // optionCheckBox1 first, whatever the order in which they were added.
                optionCheckBox2.TabIndex = 15;
                // This Text helper takes no argument. optionCheckBox1's helper below is handed a
                // string-table entry; many text helpers in this method follow one pattern or the
                // other.
                optionCheckBox2.Text = OptionCheckBox2Text();
                optionCheckBox2.UseVisualStyleBackColor = true;
                // 
                // optionsPanel
                // 
                optionsPanel.Controls.Add(optionCheckBox1);
                // Controls added earlier sit higher in the z-order, so where the two check boxes
                // overlap, optionCheckBox1 is drawn over optionCheckBox2. Adding optionCheckBox1
                // before its properties are set causes no extra work because optionsPanel's layout
                // is suspended.
                optionsPanel.Controls.Add(optionCheckBox2);
                optionsPanel.Location = new System.Drawing.Point(402, 54);
                optionsPanel.Name = StringTable.Get(9088);
                optionsPanel.Size = new System.Drawing.Size(104, 233);
                optionsPanel.TabIndex = 185;
                // 
                // optionCheckBox1
                // 
                optionCheckBox1.AutoSize = true;
                // optionCheckBox1 sets no Checked value and so starts unchecked, unlike
                // optionCheckBox2.
                optionCheckBox1.Location = new System.Drawing.Point(40, 81);
                optionCheckBox1.Name = StringTable.Get(9104);
                optionCheckBox1.Size = new System.Drawing.Size(68, 197);
                optionCheckBox1.TabIndex = 12;
                optionCheckBox1.Text = OptionCheckBox1Text(StringTable.Get(47326));
                optionCheckBox1.UseVisualStyleBackColor = true;
                // The handler is subscribed after every initial property is set.
                // OptionCheckBox1_CheckedChanged therefore runs only for later changes by the user
                // or by code, never during this setup.
                optionCheckBox1.CheckedChanged += new System.EventHandler(OptionCheckBox1_CheckedChanged);
                // 
                // statusStrip
                // 
                statusStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            progressBar,
            statusLabel});
                // Items are laid out in the order of the AddRange above, so progressBar comes
                // before statusLabel along the strip.
                statusStrip.Location = new System.Drawing.Point(251, 581);
                statusStrip.Name = StringTable.Get(9172);
                statusStrip.Size = new System.Drawing.Size(888, 54);
                statusStrip.TabIndex = 81;
                statusStrip.Text = StatusStripText(StringTable.Get(47378));
                // 
                // progressBar
                // 
                progressBar.Name = StringTable.Get(9188);
                progressBar.Size = new System.Drawing.Size(303, 252);
                // 
                // statusLabel
                // 
                statusLabel.Name = StringTable.Get(9256);
                statusLabel.Size = new System.Drawing.Size(63, 66);
                statusLabel.Text = StatusLabelText();
                // 
                // fileListView
                // 
                fileListView.AllowDrop = true;
                // AllowDrop, set just above, is what lets DragEnter, DragOver, DragLeave and
                // DragDrop below be raised on this list. Anchoring to all four edges keeps each
                // margin to the form's edges fixed, so the list grows and shrinks with the window.
                fileListView.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
            | System.Windows.Forms.AnchorStyles.Left)
            | System.Windows.Forms.AnchorStyles.Right)));
                // The array order is the column display order. columnHeader3, columnHeader5,
                // columnHeader6 and columnHeader7 get no Width below, so they keep ColumnHeader's
                // default width.
                fileListView.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] {
            columnHeader1,
            columnHeader2,
            columnHeader3,
            columnHeader4,
            columnHeader5,
            columnHeader6,
            columnHeader7,
            columnHeader8});
                // Assigning ContextMenuStrip makes a right-click on the list open
                // fileListContextMenu without any handler code.
                fileListView.ContextMenuStrip = fileListContextMenu;
                // FullRowSelect highlights every cell of a selected item instead of only the first
                // column. It matters in Details view, which is chosen below.
                fileListView.FullRowSelect = true;
                fileListView.Location = new System.Drawing.Point(226, 74);
                fileListView.Name = StringTable.Get(9310);
                fileListView.Size = new System.Drawing.Size(676, 496);
                fileListView.TabIndex = 166;
                fileListView.UseCompatibleStateImageBehavior = false;
                // Details view is the one that shows the column headers and lets users click them.
                // In the other ListView views the headers are not displayed.
                fileListView.View = System.Windows.Forms.View.Details;
                // ColumnClick reports the clicked column through ColumnClickEventArgs.Column. The
                // index counts from 0 in the AddRange order above, so columnHeader1 is 0 and
                // columnHeader8 is 7.
                fileListView.ColumnClick += new System.Windows.Forms.ColumnClickEventHandler(FileListView_ColumnClick);
                // ItemDrag is raised when the user starts dragging a list item. Together with the
                // drop handlers below, this lets the same list act as both a drag source and a
                // drop target.
                fileListView.ItemDrag += new System.Windows.Forms.ItemDragEventHandler(FileListView_ItemDrag);
                fileListView.SelectedIndexChanged += new System.EventHandler(FileListView_SelectedIndexChanged);
                // DragEnter and DragOver set the allowed effect while the pointer is over the
                // list. DragDrop is raised on release only if that effect is not None, and
                // DragLeave fires instead when the pointer leaves without dropping.
                fileListView.DragDrop += new System.Windows.Forms.DragEventHandler(FileListView_DragDrop);
                fileListView.DragEnter += new System.Windows.Forms.DragEventHandler(FileListView_DragEnter);
                fileListView.DragOver += new System.Windows.Forms.DragEventHandler(FileListView_DragOver);
                fileListView.DragLeave += new System.EventHandler(FileListView_DragLeave);
                fileListView.KeyDown += new System.Windows.Forms.KeyEventHandler(FileListView_KeyDown);
                fileListView.MouseDoubleClick += new System.Windows.Forms.MouseEventHandler(FileListView_MouseDoubleClick);
                // Resize fires on every size change, including the ones caused by the four-edge
                // anchor when the form is resized.
                fileListView.Resize += new System.EventHandler(FileListView_Resize);
                // 
                // columnHeader1
                // 
                columnHeader1.Text = ColumnHeader1Text(StringTable.Get(47430));
                // Column widths are in pixels. The four explicit widths here (143, 142, 107 and
                // 112) add up to 504 pixels before the four default-width columns are counted.
                columnHeader1.Width = 143;
                // 
                // columnHeader2
                // 
                columnHeader2.Text = ColumnHeader2Text(StringTable.Get(47482));
                columnHeader2.Width = 142;
                // 
                // columnHeader3
                // 
                columnHeader3.Text = ColumnHeader3Text();
                // 
                // columnHeader4
                // 
                columnHeader4.Text = ColumnHeader4Text(StringTable.Get(47510));
                columnHeader4.Width = 107;
                // 
                // columnHeader5
                // 
                columnHeader5.Text = ColumnHeader5Text(StringTable.Get(47562));
                // 
                // columnHeader6
                // 
                columnHeader6.Text = ColumnHeader6Text(StringTable.Get(47590));
                // 
                // columnHeader7
                // 
                columnHeader7.Text = ColumnHeader7Text();
                // 
                // columnHeader8
                // 
                columnHeader8.Text = ColumnHeader8Text(StringTable.Get(47618));
                columnHeader8.Width = 112;
                // 
                // fileListContextMenu
                // 
                fileListContextMenu.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            listMenuItem1,
            listMenuItem2,
            listMenuItem3,
            listMenuItem4,
            listMenuSeparator,
            listMenuItem5,
            listMenuItem6});
                // The menu shows its items in the AddRange order above: four items, a separator,
                // then two more items.
                fileListContextMenu.Name = StringTable.Get(9394);
                fileListContextMenu.Size = new System.Drawing.Size(236, 65);
                // 
                // listMenuItem1
                // 
                listMenuItem1.Enabled = false;
                // The first four items start disabled, and this method never enables them. They
                // stay greyed out until other code sets Enabled, and a disabled item raises no
                // Click.
                listMenuItem1.Image = global::OfficePrinter.Properties.Resources.GetImage01();
                listMenuItem1.Name = StringTable.Get(9502);
                listMenuItem1.Size = new System.Drawing.Size(224, 86);
                listMenuItem1.Text = ListMenuItem1Text();
                listMenuItem1.Click += new System.EventHandler(ListMenuItem1_Click);
                // 
                // listMenuItem2
                // 
                listMenuItem2.Enabled = false;
                // The global:: prefix resolves the resources class from the root namespace, so no
                // type or namespace with a similar name inside FormsUi can shadow it.
                listMenuItem2.Image = global::OfficePrinter.Properties.Resources.GetImage02();
                listMenuItem2.Name = StringTable.Get(9518);
                listMenuItem2.Size = new System.Drawing.Size(253, 109);
                listMenuItem2.Text = ListMenuItem2Text();
                listMenuItem2.Click += new System.EventHandler(ListMenuItem2_Click);
                // 
                // listMenuItem3
                // 
                listMenuItem3.Enabled = false;
                listMenuItem3.Image = global::OfficePrinter.Properties.Resources.GetImage03();
                listMenuItem3.Name = StringTable.Get(21406);
                listMenuItem3.Size = new System.Drawing.Size(193, 104);
                listMenuItem3.Text = ListMenuItem3Text();
                listMenuItem3.Click += new System.EventHandler(ListMenuItem3_Click);
                // 
                // listMenuItem4
                // 
                listMenuItem4.Enabled = false;
                listMenuItem4.Image = global::OfficePrinter.Properties.Resources.GetImage04();
                listMenuItem4.Name = StringTable.Get(21424);
                listMenuItem4.Size = new System.Drawing.Size(62, 81);
                listMenuItem4.Text = ListMenuItem4Text();
                listMenuItem4.Click += new System.EventHandler(ListMenuItem4_Click);
                // 
                // listMenuSeparator
                // 
                listMenuSeparator.Name = StringTable.Get(21442);
                listMenuSeparator.Size = new System.Drawing.Size(84, 148);
                // 
                // listMenuItem5
                // 
                listMenuItem5.Image = global::OfficePrinter.Properties.Resources.GetImage05();
                listMenuItem5.Name = StringTable.Get(21460);
                listMenuItem5.Size = new System.Drawing.Size(146, 6);
                listMenuItem5.Text = ListMenuItem5Text(StringTable.Get(47646));
                listMenuItem5.Click += new System.EventHandler(ListMenuItem5_Click);
                // 
                // listMenuItem6
                // 
                listMenuItem6.Image = global::OfficePrinter.Properties.Resources.GetImage06();
                listMenuItem6.Name = StringTable.Get(21478);
                listMenuItem6.Size = new System.Drawing.Size(150, 122);
                listMenuItem6.Text = ListMenuItem6Text(StringTable.Get(47714));
                listMenuItem6.Click += new System.EventHandler(ListMenuItem6_Click);
                // 
                // settingsPanel
                // 
                settingsPanel.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
            | System.Windows.Forms.AnchorStyles.Right)));
                // settingsPanel is anchored top, bottom and right but not left. On resize it keeps
                // its distance to the right edge of the form and stretches vertically, while its
                // width stays the same.
                settingsPanel.Controls.Add(settingsCheckBox);
                settingsPanel.Controls.Add(settingsButton);
                settingsPanel.Controls.Add(settingsTabControl);
                settingsPanel.Location = new System.Drawing.Point(684, 228);
                settingsPanel.Name = StringTable.Get(21564);
                settingsPanel.Size = new System.Drawing.Size(100, 496);
                settingsPanel.TabIndex = 192;
                // 
                // settingsCheckBox
                // 
                settingsCheckBox.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
                // Anchored bottom and right, settingsCheckBox follows the lower-right corner of
                // settingsPanel as the panel stretches.
                settingsCheckBox.AutoSize = true;
                settingsCheckBox.Location = new System.Drawing.Point(255, 472);
                settingsCheckBox.Name = StringTable.Get(21582);
                settingsCheckBox.Size = new System.Drawing.Size(98, 169);
                settingsCheckBox.TabIndex = 168;
                settingsCheckBox.Text = SettingsCheckBoxText(StringTable.Get(47782));
                settingsCheckBox.UseVisualStyleBackColor = true;
                settingsCheckBox.CheckedChanged += new System.EventHandler(SettingsCheckBox_CheckedChanged);
                // 
                // settingsButton
                // 
                settingsButton.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
                // settingsButton is anchored bottom and left, so it follows the panel's bottom
                // edge but keeps its offset from the panel's left side.
                settingsButton.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
                settingsButton.Location = new System.Drawing.Point(197, 466);
                settingsButton.Name = StringTable.Get(21600);
                settingsButton.Size = new System.Drawing.Size(4, 193);
                settingsButton.TabIndex = 90;
                settingsButton.Text = SettingsButtonText(StringTable.Get(47834));
                settingsButton.UseVisualStyleBackColor = true;
                settingsButton.Click += new System.EventHandler(SettingsButton_Click);
                // 
                // settingsTabControl
                // 
                settingsTabControl.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
            | System.Windows.Forms.AnchorStyles.Left)
            | System.Windows.Forms.AnchorStyles.Right)));
                // Pages are added in this order, which fixes the left-to-right order of the tabs.
                // The same order sets the index used by SelectedIndex and by
                // TabControlEventArgs.TabPageIndex in the Selected handler.
                settingsTabControl.Controls.Add(tabPage1);
                settingsTabControl.Controls.Add(tabPage2);
                settingsTabControl.Controls.Add(tabPage3);
                settingsTabControl.Controls.Add(tabPage4);
                settingsTabControl.Location = new System.Drawing.Point(43, 188);
                settingsTabControl.Name = StringTable.Get(21686);
                settingsTabControl.SelectedIndex = 225;
                settingsTabControl.Size = new System.Drawing.Size(87, 462);
                settingsTabControl.TabIndex = 44;
                // Selected is raised after a page has become the current one. TabControlEventArgs
                // carries that page and its index, counted in the Controls.Add order above.
                settingsTabControl.Selected += new System.Windows.Forms.TabControlEventHandler(SettingsTabControl_Selected);
                // 
                // tabPage1
                // 
                tabPage1.Controls.Add(linkLabel);
                // linkLabel was added as tabPage1's first child on the line above, even though it
                // is configured much later. Its Location is therefore measured from tabPage1's
                // top-left corner, not the form's.
                tabPage1.Controls.Add(numericUpDown1);
                tabPage1.Controls.Add(label1);
                tabPage1.Controls.Add(textBox1);
                tabPage1.Controls.Add(checkBox1);
                tabPage1.Controls.Add(label2);
                tabPage1.Controls.Add(comboBox1);
                tabPage1.Controls.Add(label3);
                tabPage1.Controls.Add(numericUpDown2);
                tabPage1.Controls.Add(label4);
                tabPage1.Controls.Add(comboBox2);
                tabPage1.Controls.Add(button1);
                tabPage1.Location = new System.Drawing.Point(166, 81);
                tabPage1.Name = StringTable.Get(21704);
                tabPage1.Size = new System.Drawing.Size(98, 436);
                tabPage1.TabIndex = 232;
                tabPage1.Text = TabPage1Text(StringTable.Get(47902));
                // UseVisualStyleBackColor makes tabPage1 paint with the visual-style tab
                // background. tabPage2 to tabPage4 instead set BackColor to SystemColors.Control.
                tabPage1.UseVisualStyleBackColor = true;
                // 
                // numericUpDown1
                // 
                numericUpDown1.Location = new System.Drawing.Point(99, 171);
                // numericUpDown1 gets no Minimum, Maximum or Value here. It keeps NumericUpDown's
                // default range of 0 to 100 and its default value of 0.
                numericUpDown1.Name = StringTable.Get(21774);
                numericUpDown1.Size = new System.Drawing.Size(235, 173);
                numericUpDown1.TabIndex = 81;
                // 
                // label1
                // 
                label1.AutoSize = true;
                label1.Location = new System.Drawing.Point(69, 233);
                label1.Name = StringTable.Get(21792);
                label1.Size = new System.Drawing.Size(183, 202);
                label1.TabIndex = 171;
                label1.Text = Label1Text();
                // 
                // textBox1
                // 
                textBox1.Location = new System.Drawing.Point(43, 257);
                textBox1.Name = StringTable.Get(21902);
                textBox1.Size = new System.Drawing.Size(176, 236);
                textBox1.TabIndex = 227;
                textBox1.Text = TextBox1Text();
                // Validating is raised when focus leaves textBox1 for a control whose
                // CausesValidation is true. If TextBox1_Validating sets e.Cancel, focus stays in
                // the box.
                textBox1.Validating += new System.ComponentModel.CancelEventHandler(TextBox1_Validating);
                // 
                // checkBox1
                // 
                checkBox1.AutoSize = true;
                // Checked is set to true before CheckedChanged is subscribed further down. This
                // initial state therefore does not run CheckBox1_CheckedChanged; the handler sees
                // only later changes.
                checkBox1.Checked = true;
                checkBox1.CheckState = System.Windows.Forms.CheckState.Checked;
                checkBox1.Location = new System.Drawing.Point(86, 168);
                checkBox1.Name = StringTable.Get(21920);
                checkBox1.Size = new System.Drawing.Size(193, 100);
                checkBox1.TabIndex = 124;
                checkBox1.Text = CheckBox1Text();
                checkBox1.UseVisualStyleBackColor = true;
                checkBox1.CheckedChanged += new System.EventHandler(CheckBox1_CheckedChanged);
                // 
                // label2
                // 
                label2.AutoSize = true;
                label2.Location = new System.Drawing.Point(246, 41);
                label2.Name = StringTable.Get(21938);
                label2.Size = new System.Drawing.Size(216, 176);
                label2.TabIndex = 174;
                label2.Text = Label2Text(StringTable.Get(47954));
                // 
                // comboBox1
                // 
                comboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                // With DropDownList the user can only pick one of the Items and cannot type text.
                // No SelectedIndex is set, so the box starts at -1 with nothing chosen.
                comboBox1.FormattingEnabled = true;
                // Items are added in the listed order, so index 0 holds ComboBox1Item1's result.
                // Only the middle helper is handed a string-table entry.
                comboBox1.Items.AddRange(new object[] {
            ComboBox1Item1(),
            ComboBox1Item2(StringTable.Get(48006)),
            ComboBox1Item3()});
                comboBox1.Location = new System.Drawing.Point(17, 79);
                comboBox1.Name = StringTable.Get(21956);
                comboBox1.Size = new System.Drawing.Size(53, 148);
                comboBox1.TabIndex = 2;
                // MouseHover is raised once the pointer rests on the control for the system hover
                // time. It is not raised again until the pointer leaves and comes back.
                comboBox1.MouseHover += new System.EventHandler(ComboBox1_MouseHover);
                // 
                // label3
                // 
                label3.AutoSize = true;
                label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                label3.Location = new System.Drawing.Point(190, 215);
                label3.Name = StringTable.Get(21974);
                label3.Size = new System.Drawing.Size(157, 177);
                label3.TabIndex = 118;
                label3.Text = Label3Text();
                // 
                // numericUpDown2
                // 
                numericUpDown2.Location = new System.Drawing.Point(251, 88);
                // decimal(int[]) reads the four ints as the low, middle and high 32-bit words of a
                // 96-bit integer, followed by a flags word that holds the sign and the scale. With
                // flags 0 the value is lo + mid·2^32 + hi·2^64; for example {5, 0, 0, 0} is 5 and
                // {0, 1, 0, 0} is 4294967296.
                numericUpDown2.Maximum = new decimal(new int[] {
            100002,
            23,
            76,
            0});
                numericUpDown2.Minimum = new decimal(new int[] {
            175,
            1,
            131,
            0});
                numericUpDown2.Name = StringTable.Get(22060);
                numericUpDown2.Size = new System.Drawing.Size(107, 161);
                numericUpDown2.TabIndex = 173;
                // Value is assigned after both limits and still inside the BeginInit window. It is
                // reconciled with the final Minimum and Maximum only when EndInit runs at the end.
                numericUpDown2.Value = new decimal(new int[] {
            249,
            250,
            186,
            0});
                // 
                // label4
                // 
                label4.AutoSize = true;
                label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                label4.Location = new System.Drawing.Point(132, 230);
                label4.Name = StringTable.Get(22078);
                label4.Size = new System.Drawing.Size(181, 195);
                label4.TabIndex = 213;
                label4.Text = Label4Text(StringTable.Get(48058));
                // 
                // comboBox2
                // 
                comboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                // comboBox2 is a DropDownList that receives no items in this method, so it stays
                // empty until items are added to it.
                comboBox2.FormattingEnabled = true;
                comboBox2.Location = new System.Drawing.Point(160, 151);
                comboBox2.Name = StringTable.Get(22148);
                comboBox2.Size = new System.Drawing.Size(216, 105);
                comboBox2.TabIndex = 150;
                // 
                // button1
                // 
                button1.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
                // With ImageAlign MiddleLeft and TextAlign MiddleRight, the image sits at the left
                // end of button1 and its text at the right end, both vertically centred.
                button1.Image = global::OfficePrinter.Properties.Resources.GetImage07();
                button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
                button1.Location = new System.Drawing.Point(23, 41);
                button1.Name = StringTable.Get(22166);
                button1.Size = new System.Drawing.Size(124, 216);
                button1.TabIndex = 79;
                button1.Text = Button1Text();
                button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
                button1.UseVisualStyleBackColor = true;
                button1.Click += new System.EventHandler(Button1_Click);
                // 
                // tabPage2
                // 
                tabPage2.BackColor = System.Drawing.SystemColors.Control;
                // tabPage2 paints with SystemColors.Control rather than the visual-style
                // background.
                tabPage2.Controls.Add(comboBox3);
                tabPage2.Controls.Add(comboBox4);
                tabPage2.Controls.Add(comboBox5);
                tabPage2.Controls.Add(label5);
                tabPage2.Controls.Add(comboBox6);
                tabPage2.Controls.Add(label6);
                tabPage2.Controls.Add(comboBox7);
                tabPage2.Controls.Add(label7);
                tabPage2.Controls.Add(label8);
                tabPage2.Controls.Add(label9);
                tabPage2.Location = new System.Drawing.Point(51, 9);
                tabPage2.Name = StringTable.Get(22184);
                // Padding(177) applies the same amount to all four sides. Padding shrinks the area
                // used by docked or layout-managed children; it does not move the fixed Locations
                // given to this page's controls.
                tabPage2.Padding = new System.Windows.Forms.Padding(177);
                tabPage2.Size = new System.Drawing.Size(254, 434);
                tabPage2.TabIndex = 170;
                tabPage2.Text = TabPage2Text(StringTable.Get(48110));
                // 
                // comboBox3
                // 
                comboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBox3.FormattingEnabled = true;
                // The six items are added in the listed order, so the helpers ComboBox3Item1 to
                // ComboBox3Item6 fill indices 0 to 5.
                comboBox3.Items.AddRange(new object[] {
            ComboBox3Item1(),
            ComboBox3Item2(),
            ComboBox3Item3(),
            ComboBox3Item4(),
            ComboBox3Item5(),
            ComboBox3Item6()});
                comboBox3.Location = new System.Drawing.Point(127, 68);
                comboBox3.Name = StringTable.Get(22406);
                comboBox3.Size = new System.Drawing.Size(111, 161);
                comboBox3.TabIndex = 60;
                // 
                // comboBox4
                // 
                comboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBox4.FormattingEnabled = true;
                // Four of the six helper calls are handed a string-table entry and two are not.
                // Item indices still run from 0 to 5 in the listed order.
                comboBox4.Items.AddRange(new object[] {
            ComboBox4Item1(StringTable.Get(48162)),
            ComboBox4Item2(StringTable.Get(48190)),
            ComboBox4Item3(),
            ComboBox4Item4(),
            ComboBox4Item5(StringTable.Get(48282)),
            ComboBox4Item6(StringTable.Get(48374))});
                comboBox4.Location = new System.Drawing.Point(227, 97);
                comboBox4.Name = StringTable.Get(22724);
                comboBox4.Size = new System.Drawing.Size(152, 215);
                comboBox4.TabIndex = 7;
                // 
                // comboBox5
                // 
                comboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBox5.FormattingEnabled = true;
                // comboBox5 has a single item and no SelectedIndex, so it shows blank until the
                // user or code selects that item.
                comboBox5.Items.AddRange(new object[] {
            ComboBox5Item1()});
                comboBox5.Location = new System.Drawing.Point(89, 28);
                comboBox5.Name = StringTable.Get(22742);
                comboBox5.Size = new System.Drawing.Size(111, 165);
                comboBox5.TabIndex = 73;
                // 
                // label5
                // 
                label5.AutoSize = true;
                // GrayText gives label5 the system colour used for unavailable text while the
                // label itself stays enabled.
                label5.ForeColor = System.Drawing.SystemColors.GrayText;
                label5.Location = new System.Drawing.Point(252, 146);
                label5.Name = StringTable.Get(22760);
                label5.Size = new System.Drawing.Size(9, 108);
                label5.TabIndex = 97;
                label5.Text = Label5Text();
                // 
                // comboBox6
                // 
                comboBox6.FormattingEnabled = true;
                // comboBox6 keeps the default DropDown style, unlike the other lists on this page,
                // so the user can type free text. This is what gives its Text, TextChanged and
                // Validating below something to act on.
                comboBox6.Items.AddRange(new object[] {
            ComboBox6Item1(),
            ComboBox6Item2(),
            ComboBox6Item3()});
                comboBox6.Location = new System.Drawing.Point(33, 84);
                comboBox6.Name = StringTable.Get(22858);
                comboBox6.Size = new System.Drawing.Size(106, 199);
                comboBox6.TabIndex = 90;
                // Text is set before TextChanged is subscribed on the next line, so the initial
                // value does not run ComboBox6_TextChanged.
                comboBox6.Text = ComboBox6Text();
                comboBox6.TextChanged += new System.EventHandler(ComboBox6_TextChanged);
                comboBox6.MouseHover += new System.EventHandler(ComboBox6_MouseHover);
                // Validating lets ComboBox6_Validating check the typed text when focus leaves.
                // Setting e.Cancel keeps focus in the combo box.
                comboBox6.Validating += new System.ComponentModel.CancelEventHandler(ComboBox6_Validating);
                // 
                // label6
                // 
                label6.AutoSize = true;
                label6.ForeColor = System.Drawing.SystemColors.ControlText;
                label6.Location = new System.Drawing.Point(126, 225);
                label6.Name = StringTable.Get(22904);
                label6.Size = new System.Drawing.Size(113, 133);
                label6.TabIndex = 152;
                label6.Text = Label6Text();
                // 
                // comboBox7
                // 
                comboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBox7.FormattingEnabled = true;
                comboBox7.Items.AddRange(new object[] {
            ComboBox7Item1(),
            ComboBox7Item2(StringTable.Get(48490)),
            ComboBox7Item3(StringTable.Get(48518))});
                comboBox7.Location = new System.Drawing.Point(55, 85);
                comboBox7.Name = StringTable.Get(23030);
                comboBox7.Size = new System.Drawing.Size(138, 71);
                comboBox7.TabIndex = 63;
                // 
                // label7
                // 
                label7.AutoSize = true;
                label7.Location = new System.Drawing.Point(108, 54);
                label7.Name = StringTable.Get(23048);
                label7.Size = new System.Drawing.Size(37, 174);
                label7.TabIndex = 81;
                label7.Text = Label7Text(StringTable.Get(48546));
                // 
                // label8
                // 
                label8.AutoSize = true;
                label8.Location = new System.Drawing.Point(79, 39);
                label8.Name = StringTable.Get(23118);
                label8.Size = new System.Drawing.Size(40, 1);
                label8.TabIndex = 252;
                label8.Text = Label8Text(StringTable.Get(48598));
                // 
                // label9
                // 
                label9.AutoSize = true;
                label9.Location = new System.Drawing.Point(242, 156);
                label9.Name = StringTable.Get(23136);
                label9.Size = new System.Drawing.Size(181, 2);
                label9.TabIndex = 232;
                label9.Text = Label9Text();
                // 
                // tabPage3
                // 
                tabPage3.BackColor = System.Drawing.SystemColors.Control;
                // tabPage3 holds five drop-down lists, one editable combo box, one multiline text
                // box and six labels. The order in which they are added also sets their z-order on
                // the page.
                tabPage3.Controls.Add(comboBox8);
                tabPage3.Controls.Add(label10);
                tabPage3.Controls.Add(textBox2);
                tabPage3.Controls.Add(comboBox9);
                tabPage3.Controls.Add(label11);
                tabPage3.Controls.Add(comboBox10);
                tabPage3.Controls.Add(comboBox11);
                tabPage3.Controls.Add(comboBox12);
                tabPage3.Controls.Add(label12);
                tabPage3.Controls.Add(comboBox13);
                tabPage3.Controls.Add(label13);
                tabPage3.Controls.Add(label14);
                tabPage3.Controls.Add(label15);
                tabPage3.Location = new System.Drawing.Point(87, 141);
                tabPage3.Name = StringTable.Get(23206);
                // tabPage3 uses a uniform Padding of 25. Like tabPage2's, it applies only to
                // docked or layout-managed children.
                tabPage3.Padding = new System.Windows.Forms.Padding(25);
                tabPage3.Size = new System.Drawing.Size(168, 436);
                tabPage3.TabIndex = 150;
                tabPage3.Text = TabPage3Text();
                // 
                // comboBox8
                // 
                comboBox8.FormattingEnabled = true;
                // comboBox8, like comboBox6, keeps the editable DropDown style, so its three items
                // are suggestions rather than the only allowed values.
                comboBox8.Items.AddRange(new object[] {
            ComboBox8Item1(),
            ComboBox8Item2(StringTable.Get(48650)),
            ComboBox8Item3()});
                comboBox8.Location = new System.Drawing.Point(27, 246);
                comboBox8.Name = StringTable.Get(23304);
                comboBox8.Size = new System.Drawing.Size(150, 212);
                comboBox8.TabIndex = 132;
                // The starting Text comes from a helper fed a string-table entry. It need not
                // match any of the three items, because a DropDown-style box accepts text outside
                // its list. It is assigned before TextChanged is subscribed, so it does not raise
                // that handler.
                comboBox8.Text = ComboBox8Text(StringTable.Get(48678));
                comboBox8.TextChanged += new System.EventHandler(ComboBox8_TextChanged);
                comboBox8.MouseHover += new System.EventHandler(ComboBox8_MouseHover);
                comboBox8.Validating += new System.ComponentModel.CancelEventHandler(ComboBox8_Validating);
                // 
                // label10
                // 
                label10.AutoSize = true;
                label10.Location = new System.Drawing.Point(56, 80);
                label10.Name = StringTable.Get(23350);
                label10.Size = new System.Drawing.Size(191, 182);
                label10.TabIndex = 84;
                label10.Text = Label10Text(StringTable.Get(48706));
                // 
                // textBox2
                // 
                textBox2.Location = new System.Drawing.Point(157, 54);
                // Multiline lets the box hold several lines and use its full Size height.
                // ScrollBars.Vertical adds only a vertical bar, and since WordWrap defaults to
                // true, long lines wrap rather than scroll sideways.
                textBox2.Multiline = true;
                textBox2.Name = StringTable.Get(23368);
                textBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical;
                textBox2.Size = new System.Drawing.Size(61, 192);
                textBox2.TabIndex = 74;
                // textBox2 gets no initial Text, so it starts empty. TextChanged therefore fires
                // only on edits made after this setup.
                textBox2.TextChanged += new System.EventHandler(TextBox2_TextChanged);
                textBox2.MouseHover += new System.EventHandler(TextBox2_MouseHover);
                textBox2.Validating += new System.ComponentModel.CancelEventHandler(TextBox2_Validating);
                // 
                // comboBox9
                // 
                comboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBox9.FormattingEnabled = true;
                comboBox9.Items.AddRange(new object[] {
            ComboBox9Item1(StringTable.Get(48798)),
            ComboBox9Item2(StringTable.Get(48826)),
            ComboBox9Item3(StringTable.Get(48894)),
            ComboBox9Item4(),
            ComboBox9Item5()});
                comboBox9.Location = new System.Drawing.Point(48, 250);
                comboBox9.Name = StringTable.Get(23386);
                comboBox9.Size = new System.Drawing.Size(44, 106);
                comboBox9.TabIndex = 203;
                // comboBox9 is the only list on this page with a SelectedIndexChanged handler. It
                // is wired after the items are added and no SelectedIndex is set, so setup raises
                // no selection event.
                comboBox9.SelectedIndexChanged += new System.EventHandler(ComboBox9_SelectedIndexChanged);
                // 
                // label11
                // 
                label11.AutoSize = true;
                label11.Location = new System.Drawing.Point(104, 225);
                label11.Name = StringTable.Get(23404);
                label11.Size = new System.Drawing.Size(44, 111);
                label11.TabIndex = 157;
                label11.Text = Label11Text();
                // 
                // comboBox10
                // 
                comboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBox10.FormattingEnabled = true;
                comboBox10.Items.AddRange(new object[] {
            ComboBox10Item1(),
            ComboBox10Item2(),
            ComboBox10Item3(),
            ComboBox10Item4()});
                comboBox10.Location = new System.Drawing.Point(148, 349);
                comboBox10.Name = StringTable.Get(23422);
                comboBox10.Size = new System.Drawing.Size(185, 82);
                comboBox10.TabIndex = 164;
                // 
                // comboBox11
                // 
                comboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBox11.FormattingEnabled = true;
                comboBox11.Items.AddRange(new object[] {
            ComboBox11Item1(StringTable.Get(48946)),
            ComboBox11Item2(),
            ComboBox11Item3(StringTable.Get(48974)),
            ComboBox11Item4(StringTable.Get(49066)),
            ComboBox11Item5()});
                comboBox11.Location = new System.Drawing.Point(200, 302);
                comboBox11.Name = StringTable.Get(23468);
                comboBox11.Size = new System.Drawing.Size(52, 230);
                comboBox11.TabIndex = 98;
                // 
                // comboBox12
                // 
                comboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBox12.FormattingEnabled = true;
                comboBox12.Items.AddRange(new object[] {
            ComboBox12Item1()});
                comboBox12.Location = new System.Drawing.Point(101, 178);
                comboBox12.Name = StringTable.Get(23486);
                comboBox12.Size = new System.Drawing.Size(26, 204);
                comboBox12.TabIndex = 206;
                // 
                // label12
                // 
                label12.AutoSize = true;
                label12.ForeColor = System.Drawing.SystemColors.GrayText;
                label12.Location = new System.Drawing.Point(120, 335);
                label12.Name = StringTable.Get(23504);
                label12.Size = new System.Drawing.Size(106, 107);
                label12.TabIndex = 80;
                label12.Text = Label12Text();
                // 
                // comboBox13
                // 
                comboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBox13.FormattingEnabled = true;
                comboBox13.Items.AddRange(new object[] {
            ComboBox13Item1(StringTable.Get(49158)),
            ComboBox13Item2(StringTable.Get(49186)),
            ComboBox13Item3(StringTable.Get(49214))});
                comboBox13.Location = new System.Drawing.Point(159, 57);
                comboBox13.Name = StringTable.Get(23578);
                comboBox13.Size = new System.Drawing.Size(202, 39);
                comboBox13.TabIndex = 56;
                // 
                // label13
                // 
                label13.AutoSize = true;
                label13.Location = new System.Drawing.Point(66, 284);
                label13.Name = StringTable.Get(23596);
                label13.Size = new System.Drawing.Size(20, 220);
                label13.TabIndex = 6;
                label13.Text = Label13Text();
                // 
                // label14
                // 
                label14.AutoSize = true;
                label14.Location = new System.Drawing.Point(171, 6);
                label14.Name = StringTable.Get(23614);
                label14.Size = new System.Drawing.Size(28, 32);
                label14.TabIndex = 45;
                label14.Text = Label14Text(StringTable.Get(49242));
                // 
                // label15
                // 
                label15.AutoSize = true;
                label15.Location = new System.Drawing.Point(240, 119);
                label15.Name = StringTable.Get(23684);
                label15.Size = new System.Drawing.Size(168, 135);
                label15.TabIndex = 161;
                label15.Text = Label15Text();
                // 
                // tabPage4
                // 
                tabPage4.BackColor = System.Drawing.SystemColors.Control;
                // tabPage4 holds one drop-down list, one label and one check box. Unlike tabPage2
                // and tabPage3, it sets no Padding.
                tabPage4.Controls.Add(comboBox14);
                tabPage4.Controls.Add(label16);
                tabPage4.Controls.Add(checkBox2);
                tabPage4.Location = new System.Drawing.Point(32, 52);
                tabPage4.Name = StringTable.Get(23754);
                tabPage4.Size = new System.Drawing.Size(251, 437);
                tabPage4.TabIndex = 11;
                tabPage4.Text = TabPage4Text(StringTable.Get(49294));
                // 
                // comboBox14
                // 
                comboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBox14.FormattingEnabled = true;
                // Two of the four item helpers are handed a string-table entry. Item indices
                // follow the listed order, from 0 to 3.
                comboBox14.Items.AddRange(new object[] {
            ComboBox14Item1(),
            ComboBox14Item2(StringTable.Get(49346)),
            ComboBox14Item3(),
            ComboBox14Item4(StringTable.Get(49374))});
                comboBox14.Location = new System.Drawing.Point(234, 40);
                comboBox14.Name = StringTable.Get(23772);
                comboBox14.Size = new System.Drawing.Size(221, 111);
                comboBox14.TabIndex = 106;
                // 
                // label16
                // 
                label16.AutoSize = true;
                label16.Location = new System.Drawing.Point(21, 63);
                label16.Name = StringTable.Get(23790);
                label16.Size = new System.Drawing.Size(45, 202);
                label16.TabIndex = 126;
                label16.Text = Label16Text();
                // 
                // checkBox2
                // 
                checkBox2.AutoSize = true;
                // checkBox2 starts checked like checkBox1 but gets no CheckedChanged handler here.
                // Its state has to be read when it is needed rather than arriving through an
                // event.
                checkBox2.Checked = true;
                checkBox2.CheckState = System.Windows.Forms.CheckState.Checked;
                checkBox2.Location = new System.Drawing.Point(91, 144);
                checkBox2.Name = StringTable.Get(23808);
                checkBox2.Size = new System.Drawing.Size(146, 27);
                checkBox2.TabIndex = 98;
                checkBox2.Text = CheckBox2Text();
                checkBox2.UseVisualStyleBackColor = true;
                // 
                // contextMenu2
                // 
                contextMenu2.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            contextMenu2Item});
                // contextMenu2 holds a single item, whose Click goes to ContextMenu2Item_Click.
                contextMenu2.Name = StringTable.Get(23826);
                contextMenu2.Size = new System.Drawing.Size(59, 153);
                // 
                // contextMenu2Item
                // 
                contextMenu2Item.Name = StringTable.Get(23844);
                contextMenu2Item.Size = new System.Drawing.Size(87, 224);
                contextMenu2Item.Text = ContextMenu2ItemText();
                contextMenu2Item.Click += new System.EventHandler(ContextMenu2Item_Click);
                // 
                // contextMenu3
                // 
                contextMenu3.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            contextMenu3Item1,
            contextMenu3Item2});
                // contextMenu3 holds two items, each with its own Click handler. Their texts come
                // from helpers fed string-table entries.
                contextMenu3.Name = StringTable.Get(23954);
                contextMenu3.Size = new System.Drawing.Size(183, 95);
                // 
                // contextMenu3Item1
                // 
                contextMenu3Item1.Name = StringTable.Get(23972);
                contextMenu3Item1.Size = new System.Drawing.Size(150, 250);
                contextMenu3Item1.Text = ContextMenu3Item1Text(StringTable.Get(49442));
                contextMenu3Item1.Click += new System.EventHandler(ContextMenu3Item1_Click);
                // 
                // contextMenu3Item2
                // 
                contextMenu3Item2.Name = StringTable.Get(23990);
                contextMenu3Item2.Size = new System.Drawing.Size(160, 222);
                contextMenu3Item2.Text = ContextMenu3Item2Text(StringTable.Get(49510));
                contextMenu3Item2.Click += new System.EventHandler(ContextMenu3Item2_Click);
                // 
                // openFileDialog
                // 
                openFileDialog.FileName = OpenFileDialogFileName();
                // 
                // contextMenu4
                // 
                contextMenu4.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            contextMenu4Item1,
            contextMenu4Item2,
            contextMenu4Item3});
                // All three items of contextMenu4 are enabled, and each has its own Click handler.
                contextMenu4.Name = StringTable.Get(24100);
                contextMenu4.Size = new System.Drawing.Size(1, 243);
                // 
                // contextMenu4Item1
                // 
                contextMenu4Item1.Name = StringTable.Get(24118);
                contextMenu4Item1.Size = new System.Drawing.Size(227, 201);
                contextMenu4Item1.Text = ContextMenu4Item1Text();
                contextMenu4Item1.Click += new System.EventHandler(ContextMenu4Item1_Click);
                // 
                // contextMenu4Item2
                // 
                contextMenu4Item2.Name = StringTable.Get(24136);
                contextMenu4Item2.Size = new System.Drawing.Size(49, 108);
                contextMenu4Item2.Text = ContextMenu4Item2Text();
                contextMenu4Item2.Click += new System.EventHandler(ContextMenu4Item2_Click);
                // 
                // contextMenu4Item3
                // 
                contextMenu4Item3.Name = StringTable.Get(24206);
                contextMenu4Item3.Size = new System.Drawing.Size(61, 1);
                contextMenu4Item3.Text = ContextMenu4Item3Text(StringTable.Get(49602));
                contextMenu4Item3.Click += new System.EventHandler(ContextMenu4Item3_Click);
                // 
                // dropHintLabel
                // 
                dropHintLabel.AllowDrop = true;
                // AllowDrop, set just above, lets dropHintLabel raise the DragEnter and DragDrop
                // events wired below. Drops onto the label reach DropHintLabel_DragDrop even where
                // the label covers fileListView, because the label is higher in the form's
                // z-order.
                dropHintLabel.AutoSize = true;
                dropHintLabel.BackColor = System.Drawing.Color.White;
                // The font is 12 in GraphicsUnit.Point with the Regular style, and
                // DropHintFontName() supplies the family name. The last argument is the GDI
                // character-set byte. Because dropHintLabel sets its own Font, it does not follow
                // the form's Font set at the end.
                dropHintLabel.Font = new System.Drawing.Font(DropHintFontName(), 12, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(29)));
                dropHintLabel.ForeColor = System.Drawing.Color.DarkGray;
                dropHintLabel.Location = new System.Drawing.Point(269, 331);
                dropHintLabel.Name = StringTable.Get(24276);
                dropHintLabel.Size = new System.Drawing.Size(176, 164);
                dropHintLabel.TabIndex = 114;
                dropHintLabel.Text = DropHintLabelText(StringTable.Get(49670));
                dropHintLabel.DragDrop += new System.Windows.Forms.DragEventHandler(DropHintLabel_DragDrop);
                dropHintLabel.DragEnter += new System.Windows.Forms.DragEventHandler(DropHintLabel_DragEnter);
                // 
                // flatButton1
                // 
                flatButton1.FlatAppearance.BorderSize = 240;
                // FlatAppearance.BorderSize, the border thickness in pixels, takes effect only
                // because FlatStyle is Flat.
                flatButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                // flatButton1 and flatButton2 both take their image from GetImage08 and set no
                // Text, so they show only an image.
                flatButton1.Image = global::OfficePrinter.Properties.Resources.GetImage08();
                flatButton1.Location = new System.Drawing.Point(615, 217);
                flatButton1.Name = StringTable.Get(24294);
                flatButton1.Size = new System.Drawing.Size(82, 162);
                flatButton1.TabIndex = 209;
                flatButton1.UseVisualStyleBackColor = true;
                flatButton1.Click += new System.EventHandler(FlatButton1_Click);
                // 
                // flatButton2
                // 
                flatButton2.FlatAppearance.BorderSize = 96;
                flatButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                flatButton2.Image = global::OfficePrinter.Properties.Resources.GetImage08();
                flatButton2.Location = new System.Drawing.Point(229, 142);
                flatButton2.Name = StringTable.Get(24312);
                flatButton2.Size = new System.Drawing.Size(37, 103);
                flatButton2.TabIndex = 135;
                flatButton2.UseVisualStyleBackColor = true;
                flatButton2.Click += new System.EventHandler(FlatButton2_Click);
                // 
                // flatButton3
                // 
                flatButton3.Enabled = false;
                // flatButton3 and flatButton4 start disabled. With UseVisualStyleBackColor false,
                // they paint with their plain BackColor instead of the visual-style button
                // background.
                flatButton3.FlatAppearance.BorderSize = 220;
                flatButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                flatButton3.Image = global::OfficePrinter.Properties.Resources.GetImage09();
                flatButton3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
                flatButton3.Location = new System.Drawing.Point(27, 20);
                flatButton3.Name = StringTable.Get(24330);
                flatButton3.Size = new System.Drawing.Size(172, 85);
                flatButton3.TabIndex = 46;
                flatButton3.Text = FlatButton3Text();
                flatButton3.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
                flatButton3.UseVisualStyleBackColor = false;
                // While the button is disabled it raises no Click, so FlatButton3_Click can run
                // only after something sets Enabled to true; the same holds for flatButton4.
                flatButton3.Click += new System.EventHandler(FlatButton3_Click);
                // 
                // flatButton4
                // 
                flatButton4.Enabled = false;
                flatButton4.FlatAppearance.BorderSize = 62;
                flatButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                flatButton4.Image = global::OfficePrinter.Properties.Resources.GetImage10();
                flatButton4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
                flatButton4.Location = new System.Drawing.Point(145, 106);
                flatButton4.Name = StringTable.Get(24348);
                flatButton4.Size = new System.Drawing.Size(34, 91);
                flatButton4.TabIndex = 99;
                flatButton4.Text = FlatButton4Text();
                flatButton4.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
                flatButton4.UseVisualStyleBackColor = false;
                flatButton4.Click += new System.EventHandler(FlatButton4_Click);
                // 
                // linkLabel
                // 
                linkLabel.AutoSize = true;
                linkLabel.Location = new System.Drawing.Point(154, 411);
                linkLabel.Name = StringTable.Get(24366);
                linkLabel.Size = new System.Drawing.Size(30, 144);
                linkLabel.TabIndex = 118;
                // With TabStop true, the link can take keyboard focus. LinkClicked is then raised
                // for keyboard activation as well as for mouse clicks.
                linkLabel.TabStop = true;
                linkLabel.Text = LinkLabelText();
                // LinkLabel_LinkClicked receives the activated link in
                // LinkLabelLinkClickedEventArgs.Link.
                linkLabel.LinkClicked += new System.Windows.Forms.LinkLabelLinkClickedEventHandler(LinkLabel_LinkClicked);
                // 
                // imageButton1
                // 
                imageButton1.SetImage(global::OfficePrinter.Properties.Resources.GetImage11());
                // Each of the eleven image buttons follows the same pattern: an image from the
                // resources class through SetImage, a position and size, a string-table Name, a
                // caption through SetText, and a Click handler with the matching number.
                imageButton1.Location = new System.Drawing.Point(337, 72);
                imageButton1.Name = StringTable.Get(24476);
                imageButton1.Size = new System.Drawing.Size(138, 244);
                imageButton1.TabIndex = 228;
                imageButton1.SetText(ImageButton1Text());
                imageButton1.Click += new System.EventHandler(ImageButton1_Click);
                // 
                // imageButton2
                // 
                imageButton2.SetImage(global::OfficePrinter.Properties.Resources.GetImage12());
                imageButton2.Location = new System.Drawing.Point(751, 75);
                imageButton2.Name = StringTable.Get(24546);
                imageButton2.Size = new System.Drawing.Size(133, 68);
                imageButton2.TabIndex = 89;
                imageButton2.SetText(ImageButton2Text(StringTable.Get(49826)));
                imageButton2.Click += new System.EventHandler(ImageButton2_Click);
                // 
                // imageButton3
                // 
                imageButton3.SetImage(global::OfficePrinter.Properties.Resources.GetImage13());
                imageButton3.Location = new System.Drawing.Point(819, 126);
                imageButton3.Name = StringTable.Get(24616);
                imageButton3.Size = new System.Drawing.Size(27, 101);
                imageButton3.TabIndex = 190;
                imageButton3.SetText(ImageButton3Text(StringTable.Get(49878)));
                imageButton3.Click += new System.EventHandler(ImageButton3_Click);
                // 
                // imageButton4
                // 
                imageButton4.SetImage(global::OfficePrinter.Properties.Resources.GetImage14());
                imageButton4.Location = new System.Drawing.Point(614, 170);
                imageButton4.Name = StringTable.Get(24686);
                imageButton4.Size = new System.Drawing.Size(143, 35);
                imageButton4.TabIndex = 236;
                imageButton4.SetText(ImageButton4Text(StringTable.Get(49930)));
                imageButton4.Click += new System.EventHandler(ImageButton4_Click);
                // 
                // imageButton5
                // 
                imageButton5.SetImage(global::OfficePrinter.Properties.Resources.GetImage04());
                // GetImage04 was already used for listMenuItem4's icon above, so this button and
                // that menu item show an image from the same getter.
                imageButton5.Location = new System.Drawing.Point(682, 248);
                imageButton5.Name = StringTable.Get(24704);
                imageButton5.Size = new System.Drawing.Size(236, 115);
                imageButton5.TabIndex = 20;
                imageButton5.SetText(ImageButton5Text());
                imageButton5.Click += new System.EventHandler(ImageButton5_Click);
                // 
                // imageButton6
                // 
                imageButton6.SetImage(global::OfficePrinter.Properties.Resources.GetImage06());
                imageButton6.Location = new System.Drawing.Point(545, 207);
                imageButton6.Name = StringTable.Get(24774);
                imageButton6.Size = new System.Drawing.Size(17, 119);
                imageButton6.TabIndex = 184;
                imageButton6.SetText(ImageButton6Text(StringTable.Get(49982)));
                imageButton6.Click += new System.EventHandler(ImageButton6_Click);
                // 
                // imageButton7
                // 
                imageButton7.SetImage(global::OfficePrinter.Properties.Resources.GetImage05());
                imageButton7.Location = new System.Drawing.Point(480, 179);
                imageButton7.Name = StringTable.Get(24792);
                imageButton7.Size = new System.Drawing.Size(208, 112);
                imageButton7.TabIndex = 192;
                imageButton7.SetText(ImageButton7Text(StringTable.Get(50034)));
                imageButton7.Click += new System.EventHandler(ImageButton7_Click);
                // 
                // imageButton8
                // 
                imageButton8.SetImage(global::OfficePrinter.Properties.Resources.GetImage15());
                imageButton8.Location = new System.Drawing.Point(270, 220);
                imageButton8.Name = StringTable.Get(24810);
                imageButton8.Size = new System.Drawing.Size(146, 247);
                imageButton8.TabIndex = 43;
                imageButton8.SetText(ImageButton8Text());
                imageButton8.Click += new System.EventHandler(ImageButton8_Click);
                // 
                // imageButton9
                // 
                imageButton9.SetImage(global::OfficePrinter.Properties.Resources.GetImage16());
                imageButton9.Location = new System.Drawing.Point(200, 39);
                imageButton9.Name = StringTable.Get(24828);
                imageButton9.Size = new System.Drawing.Size(17, 213);
                imageButton9.TabIndex = 111;
                imageButton9.SetText(ImageButton9Text());
                imageButton9.Click += new System.EventHandler(ImageButton9_Click);
                // 
                // imageButton10
                // 
                imageButton10.SetImage(global::OfficePrinter.Properties.Resources.GetImage17());
                imageButton10.Location = new System.Drawing.Point(19, 79);
                imageButton10.Name = StringTable.Get(24898);
                imageButton10.Size = new System.Drawing.Size(188, 157);
                imageButton10.TabIndex = 255;
                imageButton10.SetText(ImageButton10Text());
                imageButton10.Click += new System.EventHandler(ImageButton10_Click);
                // 
                // imageButton11
                // 
                imageButton11.SetImage(global::OfficePrinter.Properties.Resources.GetImage18());
                imageButton11.Location = new System.Drawing.Point(240, 131);
                imageButton11.Name = StringTable.Get(24916);
                imageButton11.Size = new System.Drawing.Size(251, 163);
                imageButton11.TabIndex = 6;
                imageButton11.SetText(ImageButton11Text());
                imageButton11.Click += new System.EventHandler(ImageButton11_Click);
                // 
                // commandPanel1
                // 
                commandPanel1.Location = new System.Drawing.Point(817, 91);
                // The four CommandPanels get only a position, a Name, a size and a TabIndex here.
                // They receive no children, text or handlers in this method.
                commandPanel1.Name = StringTable.Get(24934);
                commandPanel1.Size = new System.Drawing.Size(24, 225);
                commandPanel1.TabIndex = 220;
                // 
                // commandPanel2
                // 
                commandPanel2.Location = new System.Drawing.Point(611, 58);
                commandPanel2.Name = StringTable.Get(24952);
                commandPanel2.Size = new System.Drawing.Size(14, 140);
                commandPanel2.TabIndex = 201;
                // 
                // commandPanel3
                // 
                commandPanel3.Location = new System.Drawing.Point(476, 173);
                commandPanel3.Name = StringTable.Get(24970);
                commandPanel3.Size = new System.Drawing.Size(171, 165);
                commandPanel3.TabIndex = 225;
                // 
                // commandPanel4
                // 
                commandPanel4.Location = new System.Drawing.Point(134, 24);
                commandPanel4.Name = StringTable.Get(24988);
                commandPanel4.Size = new System.Drawing.Size(151, 247);
                commandPanel4.TabIndex = 37;
                // 
                // MainForm
                // 
                this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
                // With AutoScaleMode.Font, the form compares the average character size of its
                // current font with the AutoScaleDimensions of 6 by 13 set above. It scales child
                // bounds by that ratio; for instance, a font measuring 12 by 26 would double every
                // Location and Size.
                this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
                // ClientSize excludes the title bar and borders, so the outer window is larger
                // than 885 by 612. MinimumSize, set below, applies to the outer size, which cannot
                // be made smaller than 600 by 400.
                this.ClientSize = new System.Drawing.Size(885, 612);
                // Controls are added to the form from front to back in z-order. dropHintLabel
                // comes first, so it draws over everything it overlaps, including fileListView,
                // and the four flat buttons come last, so they lie behind any earlier control they
                // overlap.
                this.Controls.Add(dropHintLabel);
                this.Controls.Add(imageButton1);
                this.Controls.Add(imageButton2);
                this.Controls.Add(imageButton3);
                this.Controls.Add(imageButton4);
                this.Controls.Add(imageButton5);
                this.Controls.Add(imageButton6);
                this.Controls.Add(imageButton7);
                this.Controls.Add(imageButton8);
                this.Controls.Add(imageButton9);
                this.Controls.Add(imageButton10);
                this.Controls.Add(imageButton11);
                this.Controls.Add(commandPanel1);
                this.Controls.Add(commandPanel2);
                this.Controls.Add(commandPanel3);
                this.Controls.Add(commandPanel4);
                // settingsPanel is added before fileListView, so where the anchored panel and the
                // list overlap, the panel stays on top.
                this.Controls.Add(settingsPanel);
                this.Controls.Add(fileListView);
                this.Controls.Add(statusStrip);
                this.Controls.Add(optionsPanel);
                this.Controls.Add(flatButton1);
                this.Controls.Add(flatButton2);
                this.Controls.Add(flatButton3);
                this.Controls.Add(flatButton4);
                // The form's Font is set after the children are added. Children that set no Font
                // of their own inherit it through the ambient Font property, while dropHintLabel
                // keeps the font assigned to it earlier. The size 24.25 is in points, the Font
                // constructor's default unit.
                this.Font = new System.Drawing.Font(FormFontName(StringTable.Get(50086)), 24.25F);
                // IconResourceKey() supplies the key looked up in the resource manager created at
                // the top. The cast succeeds only when the object stored under that key is an
                // Icon.
                this.Icon = ((System.Drawing.Icon)(b.GetObject(IconResourceKey())));
                this.MinimumSize = new System.Drawing.Size(600, 400);
                this.Name = StringTable.Get(25058);
                // CenterScreen places the window in the centre of the current display when it is
                // first shown, using its size at that moment.
                this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
                this.Text = FormText();
                // FormClosing runs first and can stop the close by setting
                // FormClosingEventArgs.Cancel; FormClosed runs only once closing goes ahead. Load,
                // wired next, fires before the form is first displayed.
                this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(MainForm_FormClosing);
                this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(MainForm_FormClosed);
                this.Load += new System.EventHandler(MainForm_Load);
                // Layout resumes from the inner containers outwards. ResumeLayout(false) lifts the
                // suspension without an immediate pass, and the PerformLayout that follows runs
                // one pass for that container with all its children in place.
                optionsPanel.ResumeLayout(false);
                optionsPanel.PerformLayout();
                statusStrip.ResumeLayout(false);
                statusStrip.PerformLayout();
                // The context menus only resume layout and get no forced pass, since none of them
                // is on screen while this method runs.
                fileListContextMenu.ResumeLayout(false);
                settingsPanel.ResumeLayout(false);
                settingsPanel.PerformLayout();
                settingsTabControl.ResumeLayout(false);
                tabPage1.ResumeLayout(false);
                tabPage1.PerformLayout();
                ((System.ComponentModel.ISupportInitialize)(numericUpDown1)).EndInit();
                ((System.ComponentModel.ISupportInitialize)(numericUpDown2)).EndInit();
                // The EndInit calls just above end initialization mode on both NumericUpDown
                // controls. This is the point where numericUpDown2's Value is constrained to its
                // final Minimum and Maximum.
                tabPage2.ResumeLayout(false);
                tabPage2.PerformLayout();
                tabPage3.ResumeLayout(false);
                tabPage3.PerformLayout();
                tabPage4.ResumeLayout(false);
                tabPage4.PerformLayout();
                contextMenu2.ResumeLayout(false);
                contextMenu3.ResumeLayout(false);
                contextMenu4.ResumeLayout(false);
                // The form is resumed last, after every child, so its own layout pass, including
                // anchoring, works on the finished tree. The PerformLayout that follows runs that
                // pass once.
                this.ResumeLayout(false);
                this.PerformLayout();
            }
        }
    }
}
