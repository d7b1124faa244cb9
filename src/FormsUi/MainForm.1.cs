/*
 * Builds the program's main window in one method: a file list with drag-and-drop and a right-click
 * menu, a status strip with a progress bar, a right-hand panel of four settings tabs, a row of
 * image buttons, flat and action buttons, command panels, three more context menus and the file
 * dialogs. The work runs in fixed phases. Every component is created first, then layout is
 * suspended on each container. Next each control gets its properties, children and event handlers,
 * and finally layout resumes from the inner containers out to the form. Control names and many
 * captions come from Resources2.StringTable.Get and this form's caption helper methods, and
 * nothing is built unless the opening StringTable check passes.
 */
namespace FormsUi
{
    public partial class MainForm : System.Windows.Forms.Form
    {
        /// <summary>
        /// Fills every control field of the form and subscribes its event handlers, but only when
        /// the check below returns true. Otherwise the method returns with no control created, no
        /// handler attached and the form left empty. It is meant to run once per instance. A second
        /// call would give this.components a fresh container, create a second set of controls and
        /// add them to the form again, while the first set stays in the Controls collections.
        /// </summary>
        private void InitializeComponent7()
        {
            // Everything in this method sits inside this one branch, so the return value of
            // Check(2548) decides whether the window gets any content at all. Any new control or
            // handler must go inside the braces, or it will run even when the rest of the setup
            // was skipped.
            if (Resources2.StringTable.Check(2548))
            {
                // Non-control components are registered with this container: the four context
                // menus and the four command panels. Disposing the container later disposes
                // whatever registered with it. It has to exist before any of those components is
                // constructed, because they receive it in their constructors.
                this.components = new System.ComponentModel.Container();
                // The resource manager is keyed on the type that GetTypeHandle returns for the
                // given number, and its resources are looked up by that type's name. In this
                // method it serves one lookup only, the form icon near the end.
                System.ComponentModel.ComponentResourceManager resources
                    = new System.ComponentModel.ComponentResourceManager(
                          System.Type.GetTypeFromHandle(
                              ResourceLookup.ResourceLookup.GetTypeHandle(33554444)));
                // Every field is constructed before any property is set, and later steps depend on
                // that order. Later lines pass references across controls: optionsPanel adds
                // optionCheckBox1 before that box is configured, and tabPage1 adds page1LinkLabel
                // long before the link label's own block. Those references must point at existing
                // objects. A new control needs its new expression in this phase, not next to its
                // property block.
                this.optionCheckBox2 = new System.Windows.Forms.CheckBox();
                this.optionsPanel = new System.Windows.Forms.Panel();
                this.optionCheckBox1 = new System.Windows.Forms.CheckBox();
                this.statusStrip = new System.Windows.Forms.StatusStrip();
                this.progressBar = new System.Windows.Forms.ToolStripProgressBar();
                this.statusLabel = new System.Windows.Forms.ToolStripStatusLabel();
                this.fileListView = new System.Windows.Forms.ListView();
                this.columnHeader1 = new System.Windows.Forms.ColumnHeader();
                this.columnHeader2 = new System.Windows.Forms.ColumnHeader();
                this.columnHeader3 = new System.Windows.Forms.ColumnHeader();
                this.columnHeader4 = new System.Windows.Forms.ColumnHeader();
                this.columnHeader5 = new System.Windows.Forms.ColumnHeader();
                this.columnHeader6 = new System.Windows.Forms.ColumnHeader();
                this.columnHeader7 = new System.Windows.Forms.ColumnHeader();
                this.columnHeader8 = new System.Windows.Forms.ColumnHeader();
                // The ContextMenuStrip(IContainer) constructor adds the menu to the given
                // container, so the menu's lifetime is tied to this.components. The second, third
                // and fourth menus are built the same way. A menu created with the parameterless
                // constructor would not be disposed along with the container.
                this.fileContextMenu = new System.Windows.Forms.ContextMenuStrip(this.components);
                this.fileMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
                this.fileMenuItem2 = new System.Windows.Forms.ToolStripMenuItem();
                this.fileMenuItem3 = new System.Windows.Forms.ToolStripMenuItem();
                this.fileMenuItem4 = new System.Windows.Forms.ToolStripMenuItem();
                this.fileMenuSeparator = new System.Windows.Forms.ToolStripSeparator();
                this.fileMenuItem5 = new System.Windows.Forms.ToolStripMenuItem();
                this.fileMenuItem6 = new System.Windows.Forms.ToolStripMenuItem();
                this.settingsPanel = new System.Windows.Forms.Panel();
                this.settingsCheckBox = new System.Windows.Forms.CheckBox();
                this.settingsButton = new System.Windows.Forms.Button();
                this.settingsTabControl = new System.Windows.Forms.TabControl();
                this.tabPage1 = new System.Windows.Forms.TabPage();
                this.page1UpDown1 = new System.Windows.Forms.NumericUpDown();
                this.page1Label1 = new System.Windows.Forms.Label();
                this.page1TextBox = new System.Windows.Forms.TextBox();
                this.page1CheckBox = new System.Windows.Forms.CheckBox();
                this.page1Label2 = new System.Windows.Forms.Label();
                this.page1ComboBox1 = new System.Windows.Forms.ComboBox();
                this.page1Label3 = new System.Windows.Forms.Label();
                this.page1UpDown2 = new System.Windows.Forms.NumericUpDown();
                this.page1Label4 = new System.Windows.Forms.Label();
                this.page1ComboBox2 = new System.Windows.Forms.ComboBox();
                this.page1Button = new System.Windows.Forms.Button();
                this.tabPage2 = new System.Windows.Forms.TabPage();
                this.page2ComboBox1 = new System.Windows.Forms.ComboBox();
                this.page2ComboBox2 = new System.Windows.Forms.ComboBox();
                this.page2ComboBox3 = new System.Windows.Forms.ComboBox();
                this.page2Label1 = new System.Windows.Forms.Label();
                this.page2ComboBox4 = new System.Windows.Forms.ComboBox();
                this.page2Label2 = new System.Windows.Forms.Label();
                this.page2ComboBox5 = new System.Windows.Forms.ComboBox();
                this.page2Label3 = new System.Windows.Forms.Label();
                this.page2Label4 = new System.Windows.Forms.Label();
                this.page2Label5 = new System.Windows.Forms.Label();
                this.tabPage3 = new System.Windows.Forms.TabPage();
                this.page3ComboBox1 = new System.Windows.Forms.ComboBox();
                this.page3Label1 = new System.Windows.Forms.Label();
                this.page3TextBox = new System.Windows.Forms.TextBox();
                this.page3ComboBox2 = new System.Windows.Forms.ComboBox();
                this.page3Label2 = new System.Windows.Forms.Label();
                this.page3ComboBox3 = new System.Windows.Forms.ComboBox();
                this.page3ComboBox4 = new System.Windows.Forms.ComboBox();
                this.page3ComboBox5 = new System.Windows.Forms.ComboBox();
                this.page3Label3 = new System.Windows.Forms.Label();
                this.page3ComboBox6 = new System.Windows.Forms.ComboBox();
                this.page3Label4 = new System.Windows.Forms.Label();
                this.page3Label5 = new System.Windows.Forms.Label();
                this.page3Label6 = new System.Windows.Forms.Label();
                this.tabPage4 = new System.Windows.Forms.TabPage();
                this.page4ComboBox = new System.Windows.Forms.ComboBox();
                this.page4Label = new System.Windows.Forms.Label();
                this.page4CheckBox = new System.Windows.Forms.CheckBox();
                this.secondContextMenu = new System.Windows.Forms.ContextMenuStrip(this.components);
                this.secondMenuItem = new System.Windows.Forms.ToolStripMenuItem();
                this.thirdContextMenu = new System.Windows.Forms.ContextMenuStrip(this.components);
                this.thirdMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
                this.thirdMenuItem2 = new System.Windows.Forms.ToolStripMenuItem();
                // Of the three dialogs, only openFileDialog gets a property in this method (its
                // FileName, further down). folderBrowserDialog and saveFileDialog keep the library
                // defaults for every setting until other code changes them.
                this.openFileDialog = new System.Windows.Forms.OpenFileDialog();
                this.folderBrowserDialog = new System.Windows.Forms.FolderBrowserDialog();
                this.saveFileDialog = new System.Windows.Forms.SaveFileDialog();
                this.fourthContextMenu = new System.Windows.Forms.ContextMenuStrip(this.components);
                this.fourthMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
                this.fourthMenuItem2 = new System.Windows.Forms.ToolStripMenuItem();
                this.fourthMenuItem3 = new System.Windows.Forms.ToolStripMenuItem();
                this.dropHintLabel = new System.Windows.Forms.Label();
                this.flatButton1 = new System.Windows.Forms.Button();
                this.flatButton2 = new System.Windows.Forms.Button();
                this.actionButton1 = new System.Windows.Forms.Button();
                this.actionButton2 = new System.Windows.Forms.Button();
                this.page1LinkLabel = new System.Windows.Forms.LinkLabel();
                // ImageButton is configured differently from the stock controls. Its picture and
                // caption are passed through SetImage and SetCaption calls in its property block,
                // not through Image and Text properties.
                this.imageButton1
                    = new ImageControls.ImageButton();
                this.imageButton2
                    = new ImageControls.ImageButton();
                this.imageButton3
                    = new ImageControls.ImageButton();
                this.imageButton4
                    = new ImageControls.ImageButton();
                this.imageButton5
                    = new ImageControls.ImageButton();
                this.imageButton6
                    = new ImageControls.ImageButton();
                this.imageButton7
                    = new ImageControls.ImageButton();
                this.imageButton8
                    = new ImageControls.ImageButton();
                this.imageButton9
                    = new ImageControls.ImageButton();
                this.imageButton10
                    = new ImageControls.ImageButton();
                this.imageButton11
                    = new ImageControls.ImageButton();
                // Each CommandPanel receives the same components container as the context menus.
                // In this method the panels only get a location, name, size and tab index.
                this.commandPanel1
                    = new FramedControls.CommandPanel(this.components);
                this.commandPanel2
                    = new FramedControls.CommandPanel(this.components);
                this.commandPanel3
                    = new FramedControls.CommandPanel(this.components);
                this.commandPanel4
                    = new FramedControls.CommandPanel(this.components);
                // SuspendLayout is called on each container that gets children or items, so the
                // many Location, Size, Anchor and Controls.Add calls below don't each start a
                // layout pass. Every call here must be matched by a ResumeLayout at the end of the
                // method. Leaving one unmatched would keep that container's layout frozen.
                this.optionsPanel.SuspendLayout();
                this.statusStrip.SuspendLayout();
                this.fileContextMenu.SuspendLayout();
                this.settingsPanel.SuspendLayout();
                this.settingsTabControl.SuspendLayout();
                this.tabPage1.SuspendLayout();
                ((System.ComponentModel.ISupportInitialize)(this.page1UpDown1)).BeginInit();
                ((System.ComponentModel.ISupportInitialize)(this.page1UpDown2)).BeginInit();
                this.tabPage2.SuspendLayout();
                this.tabPage3.SuspendLayout();
                this.tabPage4.SuspendLayout();
                this.secondContextMenu.SuspendLayout();
                this.thirdContextMenu.SuspendLayout();
                this.fourthContextMenu.SuspendLayout();
                this.SuspendLayout();
                // Checked and CheckState are both set so the two views of the box agree from the
                // start. This box has no CheckedChanged handler, so its state is only seen by code
                // that reads it directly.
                this.optionCheckBox2.AutoSize = true;
                this.optionCheckBox2.Checked = true;
                this.optionCheckBox2.CheckState
                    = System.Windows.Forms.CheckState.Checked;
                this.optionCheckBox2.Location = new System.Drawing.Point(144, 110);
                // Control names here are read from the string table by numeric key, not written as
                // literals. Lookups by key, such as Controls.Find or Controls[name], depend on the
                // strings those calls return. Changing a key changes which name the control
                // carries.
                this.optionCheckBox2.Name
                    = Resources2.StringTable.Get(
                          9072);
                this.optionCheckBox2.Size = new System.Drawing.Size(156, 137);
                this.optionCheckBox2.TabIndex = 212;
                // Captions come from helper methods on this form. Some take no argument, and
                // others take a string fetched from the table, as at the status label below. The
                // caption is whatever the helper returns.
                this.optionCheckBox2.Text = this.OptionCheckBox2Text();
                this.optionCheckBox2.UseVisualStyleBackColor = true;
                // Both option boxes belong to optionsPanel, so their Locations are relative to the
                // panel, not the form. In a Controls collection, index 0 is the top of the
                // z-order. optionCheckBox1, added first, is drawn above optionCheckBox2 where the
                // two overlap.
                this.optionsPanel.Controls.Add(this.optionCheckBox1);
                this.optionsPanel.Controls.Add(this.optionCheckBox2);
                this.optionsPanel.Location = new System.Drawing.Point(400, 91);
                this.optionsPanel.Name
                    = Resources2.StringTable.Get(
                          9088);
                this.optionsPanel.Size = new System.Drawing.Size(151, 39);
                this.optionsPanel.TabIndex = 10;
                this.optionCheckBox1.AutoSize = true;
                this.optionCheckBox1.Location = new System.Drawing.Point(160, 217);
                this.optionCheckBox1.Name
                    = Resources2.StringTable.Get(
                          9104);
                this.optionCheckBox1.Size = new System.Drawing.Size(230, 104);
                this.optionCheckBox1.TabIndex = 76;
                this.optionCheckBox1.Text = this.OptionCheckBox1Text();
                this.optionCheckBox1.UseVisualStyleBackColor = true;
                // Only the first option box reports changes. Its Checked value is never set here,
                // so it starts unchecked and building the form raises no CheckedChanged for it.
                this.optionCheckBox1.CheckedChanged += new System.EventHandler(
                    this.OptionCheckBox1_CheckedChanged);
                // ToolStrip items are laid out in array order: the progress bar first, then the
                // status label after it.
                this.statusStrip.Items.AddRange(
                    new System.Windows.Forms.ToolStripItem[2] {
                        this.progressBar, this.statusLabel});
                this.statusStrip.Location = new System.Drawing.Point(125, 581);
                this.statusStrip.Name
                    = Resources2.StringTable.Get(
                          9172);
                this.statusStrip.Size = new System.Drawing.Size(886, 65);
                this.statusStrip.TabIndex = 196;
                this.statusStrip.Text = this.StatusStripText();
                this.progressBar.Name
                    = Resources2.StringTable.Get(
                          9188);
                this.progressBar.Size = new System.Drawing.Size(300, 194);
                this.statusLabel.Name
                    = Resources2.StringTable.Get(
                          9256);
                this.statusLabel.Size = new System.Drawing.Size(233, 151);
                this.statusLabel.Text = this.StatusLabelText(
                    Resources2.StringTable.Get(51390));
                // AllowDrop must be true for the list to receive DragEnter, DragOver, DragLeave
                // and DragDrop. Without it the drag handlers wired below are never called for this
                // control.
                this.fileListView.AllowDrop = true;
                // Anchoring to all four edges makes the list stretch with the form. The form's
                // client area starts 888 wide and the list is 675 wide at x=170, which leaves 43
                // pixels on the right. If the form grows 100 pixels wider, the list becomes 775
                // wide and the 43-pixel gap stays the same.
                this.fileListView.Anchor
                    = ((System.Windows.Forms.AnchorStyles)(
                           (((System.Windows.Forms.AnchorStyles.Top
                              | System.Windows.Forms.AnchorStyles.Bottom)
                             | System.Windows.Forms.AnchorStyles.Left)
                            | System.Windows.Forms.AnchorStyles.Right)));
                // Columns are placed in array order, so columnHeader1 is index 0 and columnHeader8
                // is index 7. ColumnClickEventArgs.Column reports that index to
                // FileListView_ColumnClick. Reordering this array changes which column a given
                // index refers to in that handler.
                this.fileListView.Columns.AddRange(
                    new System.Windows.Forms.ColumnHeader[8] {
                        this.columnHeader1, this.columnHeader2,
                        this.columnHeader3, this.columnHeader4,
                        this.columnHeader5, this.columnHeader6,
                        this.columnHeader7, this.columnHeader8});
                // Assigning ContextMenuStrip makes a right-click on the list open fileContextMenu
                // with no extra handler code.
                this.fileListView.ContextMenuStrip = this.fileContextMenu;
                // FullRowSelect only has a visible effect in Details view, which is set a few
                // lines below. Together they make a click anywhere in a row select the whole row,
                // across all eight columns.
                this.fileListView.FullRowSelect     = true;
                this.fileListView.Location          = new System.Drawing.Point(170, 253);
                this.fileListView.Name
                    = Resources2.StringTable.Get(
                          9310);
                this.fileListView.Size = new System.Drawing.Size(675, 496);
                this.fileListView.TabIndex = 98;
                this.fileListView.UseCompatibleStateImageBehavior = false;
                this.fileListView.View = System.Windows.Forms.View.Details;
                // ItemDrag is raised when the user starts dragging an item out of the list. The
                // drag-in events follow a set sequence: DragEnter, repeated DragOver, then
                // DragDrop or DragLeave. DragDrop is delivered only if DragEnter or DragOver set
                // e.Effect to something other than None, so those two handlers decide which drops
                // are accepted.
                this.fileListView.ColumnClick +=
                    new System.Windows.Forms.ColumnClickEventHandler(
                        this.FileListView_ColumnClick);
                this.fileListView.ItemDrag +=
                    new System.Windows.Forms.ItemDragEventHandler(
                        this.FileListView_ItemDrag);
                this.fileListView.SelectedIndexChanged +=
                    new System.EventHandler(this.FileListView_SelectedIndexChanged);
                this.fileListView.DragDrop +=
                    new System.Windows.Forms.DragEventHandler(this.FileListView_DragDrop);
                this.fileListView.DragEnter +=
                    new System.Windows.Forms.DragEventHandler(
                        this.FileListView_DragEnter);
                this.fileListView.DragOver +=
                    new System.Windows.Forms.DragEventHandler(
                        this.FileListView_DragOver);
                this.fileListView.DragLeave += new System.EventHandler(
                    this.FileListView_DragLeave);
                // KeyDown, MouseDoubleClick and Resize are also handled. Resize fires whenever the
                // anchors above change the list's size, including while the user resizes the form.
                this.fileListView.KeyDown +=
                    new System.Windows.Forms.KeyEventHandler(this.FileListView_KeyDown);
                this.fileListView.MouseDoubleClick +=
                    new System.Windows.Forms.MouseEventHandler(
                        this.FileListView_MouseDoubleClick);
                this.fileListView.Resize += new System.EventHandler(
                    this.FileListView_Resize);
                // Only columns 1, 2, 4 and 8 get a Width here. Columns 3, 5, 6 and 7 keep
                // ColumnHeader's default width until other code or the user changes it.
                this.columnHeader1.Text  = this.Column1Text();
                this.columnHeader1.Width = 210;
                this.columnHeader2.Text
                    = this.Column2Text(
                          Resources2.StringTable.Get(
                              51442));
                this.columnHeader2.Width = 137;
                this.columnHeader3.Text = this.Column3Text();
                this.columnHeader4.Text = this.Column4Text();
                this.columnHeader4.Width = 104;
                this.columnHeader5.Text = this.Column5Text(
                    Resources2.StringTable.Get(
                        51470));
                this.columnHeader6.Text        = this.Column6Text();
                this.columnHeader7.Text        = this.Column7Text();
                this.columnHeader8.Text        = this.Column8Text();
                this.columnHeader8.Width        = 231;
                // The file menu has seven entries, and the separator at index 4 splits them into
                // two groups. Code that reaches items by index in Items has to count the
                // separator.
                this.fileContextMenu.Items.AddRange(
                    new System.Windows.Forms.ToolStripItem[7] {
                        this.fileMenuItem1, this.fileMenuItem2, this.fileMenuItem3,
                        this.fileMenuItem4, this.fileMenuSeparator, this.fileMenuItem5,
                        this.fileMenuItem6});
                this.fileContextMenu.Name = Resources2.StringTable.
                                          Get(9394);
                this.fileContextMenu.Size = new System.Drawing.Size(159, 245);
                // The first four file-menu entries start disabled, while fileMenuItem5 and
                // fileMenuItem6 start enabled. Nothing in this method enables the first four, so
                // at first they show grayed out and their Click handlers cannot fire.
                this.fileMenuItem1.Enabled = false;
                this.fileMenuItem1.Image
                    = global::OfficePrinter.Properties.Resources.MenuImage1();
                this.fileMenuItem1.Name = Resources2.StringTable.
                                          Get(9502);
                this.fileMenuItem1.Size = new System.Drawing.Size(8, 162);
                this.fileMenuItem1.Text = this.FileMenuItem1Text();
                this.fileMenuItem1.Click += new System.EventHandler(
                    this.FileMenuItem1_Click);
                this.fileMenuItem2.Enabled = false;
                this.fileMenuItem2.Image
                    = global::OfficePrinter.Properties.Resources.MenuImage2();
                this.fileMenuItem2.Name = Resources2.StringTable.
                                          Get(9518);
                this.fileMenuItem2.Size = new System.Drawing.Size(171, 244);
                this.fileMenuItem2.Text = this.FileMenuItem2Text();
                this.fileMenuItem2.Click += new System.EventHandler(
                    this.FileMenuItem2_Click);
                this.fileMenuItem3.Enabled = false;
                this.fileMenuItem3.Image
                    = global::OfficePrinter.Properties.Resources.MenuImage3();
                this.fileMenuItem3.Name = Resources2.StringTable.
                                          Get(21406);
                this.fileMenuItem3.Size = new System.Drawing.Size(254, 20);
                this.fileMenuItem3.Text = this.FileMenuItem3Text();
                this.fileMenuItem3.Click += new System.EventHandler(
                    this.FileMenuItem3_Click);
                this.fileMenuItem4.Enabled = false;
                this.fileMenuItem4.Image
                    = global::OfficePrinter.Properties.Resources.MenuImage4();
                this.fileMenuItem4.Name = Resources2.StringTable.
                                          Get(21424);
                this.fileMenuItem4.Size = new System.Drawing.Size(75, 175);
                this.fileMenuItem4.Text  = this.FileMenuItem4Text();
                this.fileMenuItem4.Click += new System.EventHandler(
                    this.FileMenuItem4_Click);
                this.fileMenuSeparator.Name = Resources2.StringTable.
                                          Get(21442);
                this.fileMenuSeparator.Size = new System.Drawing.Size(183, 171);
                this.fileMenuItem5.Image
                    = global::OfficePrinter.Properties.Resources.MenuImage5();
                this.fileMenuItem5.Name = Resources2.StringTable.
                                          Get(21460);
                this.fileMenuItem5.Size = new System.Drawing.Size(32, 33);
                this.fileMenuItem5.Text
                    = this.FileMenuItem5Text(
                          Resources2.StringTable.Get(
                              51498));
                this.fileMenuItem5.Click += new System.EventHandler(
                    this.FileMenuItem5_Click);
                this.fileMenuItem6.Image
                    = global::OfficePrinter.Properties.Resources.MenuImage6();
                this.fileMenuItem6.Name = Resources2.StringTable.
                                          Get(21478);
                this.fileMenuItem6.Size = new System.Drawing.Size(48, 102);
                this.fileMenuItem6.Text  = this.FileMenuItem6Text();
                this.fileMenuItem6.Click += new System.EventHandler(
                    this.FileMenuItem6_Click);
                // settingsPanel is anchored top, bottom and right but not left, so it keeps its
                // width and follows the right edge. At the start the panel's right edge is at
                // 681+59=740 in an 888-wide client area, a 148-pixel gap. Widening the form by 100
                // moves the panel's x to 781 and keeps the 148-pixel gap. Its height changes with
                // the form's height.
                this.settingsPanel.Anchor
                    = ((System.Windows.Forms.AnchorStyles)(
                           ((System.Windows.Forms.AnchorStyles.Top
                             | System.Windows.Forms.AnchorStyles.Bottom)
                            | System.Windows.Forms.AnchorStyles.Right)));
                this.settingsPanel.Controls.Add(this.settingsCheckBox);
                this.settingsPanel.Controls.Add(this.settingsButton);
                this.settingsPanel.Controls.Add(this.settingsTabControl);
                this.settingsPanel.Location = new System.Drawing.Point(681, 160);
                this.settingsPanel.Name
                    = Resources2.StringTable.Get(
                          21564);
                this.settingsPanel.Size = new System.Drawing.Size(59, 496);
                this.settingsPanel.TabIndex = 252;
                // Inside the panel, the check box is anchored bottom-right and the settings button
                // bottom-left. As the panel grows taller, both keep their distance from the
                // panel's bottom edge instead of staying at their starting y.
                this.settingsCheckBox.Anchor
                    = ((System.Windows.Forms.AnchorStyles)(
                           ((System.Windows.Forms.AnchorStyles.Bottom
                             | System.Windows.Forms.AnchorStyles.Right))));
                this.settingsCheckBox.AutoSize = true;
                this.settingsCheckBox.Location = new System.Drawing.Point(49, 475);
                this.settingsCheckBox.Name
                    = Resources2.StringTable.Get(
                          21582);
                this.settingsCheckBox.Size = new System.Drawing.Size(132, 5);
                this.settingsCheckBox.TabIndex = 222;
                this.settingsCheckBox.Text
                    = this.SettingsCheckBoxText(
                          Resources2.StringTable.Get(
                              51566));
                this.settingsCheckBox.UseVisualStyleBackColor = true;
                this.settingsCheckBox.CheckedChanged         += new System.EventHandler(
                    this.SettingsCheckBox_CheckedChanged);
                this.settingsButton.Anchor
                    = ((System.Windows.Forms.AnchorStyles)(
                           ((System.Windows.Forms.AnchorStyles.Bottom
                             | System.Windows.Forms.AnchorStyles.Left))));
                // FlatAppearance settings only take effect when FlatStyle is Flat. This button's
                // FlatStyle is not set here, so the border color only shows if its style is
                // changed to Flat.
                this.settingsButton.FlatAppearance.BorderColor
                    = System.Drawing.Color.DarkGray;
                this.settingsButton.Location = new System.Drawing.Point(215, 469);
                this.settingsButton.Name     = Resources2.StringTable.
                                        Get(21600);
                this.settingsButton.Size = new System.Drawing.Size(59, 53);
                this.settingsButton.TabIndex = 85;
                this.settingsButton.Text     = this.SettingsButtonText();
                this.settingsButton.UseVisualStyleBackColor = true;
                this.settingsButton.Click += new System.EventHandler(
                    this.SettingsButton_Click);
                // The tab control fills its share of the panel and stretches on all four sides.
                // Its growth is limited to what the right-anchored settingsPanel gives it as the
                // form resizes.
                this.settingsTabControl.Anchor
                    = ((System.Windows.Forms.AnchorStyles)(
                           (((System.Windows.Forms.AnchorStyles.Top
                              | System.Windows.Forms.AnchorStyles.Bottom)
                             | System.Windows.Forms.AnchorStyles.Left)
                            | System.Windows.Forms.AnchorStyles.Right)));
                // Pages are added in the order 1 to 4, which sets both the order the tabs appear
                // and their indexes 0 to 3. SettingsTabControl_Selected receives those indexes
                // through TabControlEventArgs.TabPageIndex, so reordering these adds changes what
                // each index means there.
                this.settingsTabControl.Controls.Add(this.tabPage1);
                this.settingsTabControl.Controls.Add(this.tabPage2);
                this.settingsTabControl.Controls.Add(this.tabPage3);
                this.settingsTabControl.Controls.Add(this.tabPage4);
                this.settingsTabControl.Location = new System.Drawing.Point(128, 56);
                this.settingsTabControl.Name
                    = Resources2.StringTable.Get(
                          21686);
                this.settingsTabControl.SelectedIndex = 242;
                this.settingsTabControl.Size          = new System.Drawing.Size(72, 462);
                this.settingsTabControl.TabIndex      = 69;
                this.settingsTabControl.Selected += new System.Windows.Forms.
                                             TabControlEventHandler(
                                                 this.SettingsTabControl_Selected);
                // page1LinkLabel becomes a child of tabPage1 here, but its properties are set much
                // further down, after the action buttons. It was already constructed in the first
                // phase, so adding it before configuring it works.
                this.tabPage1.Controls.Add(this.page1LinkLabel);
                this.tabPage1.Controls.Add(this.page1UpDown1);
                this.tabPage1.Controls.Add(this.page1Label1);
                this.tabPage1.Controls.Add(this.page1TextBox);
                this.tabPage1.Controls.Add(this.page1CheckBox);
                this.tabPage1.Controls.Add(this.page1Label2);
                this.tabPage1.Controls.Add(this.page1ComboBox1);
                this.tabPage1.Controls.Add(this.page1Label3);
                this.tabPage1.Controls.Add(this.page1UpDown2);
                this.tabPage1.Controls.Add(this.page1Label4);
                this.tabPage1.Controls.Add(this.page1ComboBox2);
                this.tabPage1.Controls.Add(this.page1Button);
                this.tabPage1.Location = new System.Drawing.Point(218, 163);
                this.tabPage1.Name
                    = Resources2.StringTable.Get(
                          21704);
                this.tabPage1.Size          = new System.Drawing.Size(130, 435);
                this.tabPage1.TabIndex      = 177;
                this.tabPage1.Text          = this.TabPage1Text();
                this.tabPage1.UseVisualStyleBackColor = true;
                // page1UpDown1 gets no Minimum, Maximum or Value, so it keeps NumericUpDown's
                // default range and starting value.
                this.page1UpDown1.Location    = new System.Drawing.Point(212, 20);
                this.page1UpDown1.Name        = Resources2.StringTable.
                                          Get(21774);
                this.page1UpDown1.Size = new System.Drawing.Size(51, 236);
                this.page1UpDown1.TabIndex    = 138;
                this.page1Label1.AutoSize    = true;
                this.page1Label1.Location    = new System.Drawing.Point(221, 48);
                this.page1Label1.Name        = Resources2.StringTable.
                                        Get(21792);
                this.page1Label1.Size = new System.Drawing.Size(186, 32);
                this.page1Label1.TabIndex = 51;
                this.page1Label1.Text
                    = this.Page1Label1Text(
                          Resources2.StringTable.Get(
                              51618));
                this.page1TextBox.Location    = new System.Drawing.Point(78, 257);
                this.page1TextBox.Name        = Resources2.StringTable.
                                          Get(21902);
                this.page1TextBox.Size = new System.Drawing.Size(234, 110);
                this.page1TextBox.TabIndex    = 40;
                this.page1TextBox.Text        = this.Page1TextBoxText();
                // Validating runs when focus tries to leave the text box. If the handler sets
                // e.Cancel to true, focus stays in the box until the text passes. The initial Text
                // assigned just above does not go through this handler.
                this.page1TextBox.Validating += new System.ComponentModel.
                                               CancelEventHandler(
                                                   this.Page1TextBox_Validating);
                // Checked is set to true before Page1CheckBox_CheckedChanged is attached a few
                // lines down. Building the form therefore does not run that handler for the
                // initial checked state. Moving the subscription above these lines would make it
                // run during construction.
                this.page1CheckBox.AutoSize     = true;
                this.page1CheckBox.Checked      = true;
                this.page1CheckBox.CheckState   = System.Windows.Forms.CheckState.Checked;
                this.page1CheckBox.Location     = new System.Drawing.Point(205, 30);
                this.page1CheckBox.Name         = Resources2.StringTable.
                                          Get(21920);
                this.page1CheckBox.Size     = new System.Drawing.Size(80, 217);
                this.page1CheckBox.TabIndex = 22;
                this.page1CheckBox.Text     = this.Page1CheckBoxText();
                this.page1CheckBox.UseVisualStyleBackColor = true;
                this.page1CheckBox.CheckedChanged += new System.EventHandler(
                    this.Page1CheckBox_CheckedChanged);
                this.page1Label2.AutoSize    = true;
                this.page1Label2.Location    = new System.Drawing.Point(91, 55);
                this.page1Label2.Name        = Resources2.StringTable.
                                        Get(21938);
                this.page1Label2.Size = new System.Drawing.Size(115, 46);
                this.page1Label2.TabIndex = 217;
                this.page1Label2.Text = this.Page1Label2Text();
                // With DropDownList the user can only pick from the three items added below, never
                // type free text. No SelectedIndex is set, so the box starts with no selection
                // (index -1) until other code or the user chooses an item.
                this.page1ComboBox1.DropDownStyle
                    = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.page1ComboBox1.FormattingEnabled = true;
                this.page1ComboBox1.Items.AddRange(new object[3] {
                    this.Page1ComboBox1Item1(),
                    this.Page1ComboBox1Item2(
                        Resources2.StringTable.Get(
                            51710)),
                    this.Page1ComboBox1Item3()});
                this.page1ComboBox1.Location = new System.Drawing.Point(189, 34);
                this.page1ComboBox1.Name     = Resources2.StringTable.
                                        Get(21956);
                this.page1ComboBox1.Size = new System.Drawing.Size(105, 252);
                this.page1ComboBox1.TabIndex = 185;
                // MouseHover fires once the pointer rests over the box for the system hover time.
                // It fires again only after the pointer leaves and comes back.
                this.page1ComboBox1.MouseHover += new System.EventHandler(
                    this.Page1ComboBox1_MouseHover);
                this.page1Label3.AutoSize = true;
                this.page1Label3.FlatStyle
                    = System.Windows.Forms.FlatStyle.Flat;
                this.page1Label3.Location    = new System.Drawing.Point(229, 76);
                this.page1Label3.Name        = Resources2.StringTable.
                                        Get(21974);
                this.page1Label3.Size = new System.Drawing.Size(93, 186);
                this.page1Label3.TabIndex = 81;
                this.page1Label3.Text = this.Page1Label3Text();
                // The decimal(int[]) constructor reads four values. The first three are the low,
                // middle and high 32 bits of a 96-bit whole number, and the fourth holds the sign
                // and the decimal scale. A fourth value of 0, used in all three arrays here, means
                // a positive number with no fractional digits.
                this.page1UpDown2.Location = new System.Drawing.Point(24, 84);
                this.page1UpDown2.Maximum  = new decimal(new int[] {
                    100004,
                    128,
                    128,
                    0});
                this.page1UpDown2.Minimum = new decimal(new int[] {
                    34,
                    51,
                    248,
                    0});
                this.page1UpDown2.Name = Resources2.StringTable.
                                        Get(22060);
                this.page1UpDown2.Size = new System.Drawing.Size(217, 75);
                this.page1UpDown2.TabIndex     = 193;
                // Value is set last inside the BeginInit/EndInit bracket. It is checked against
                // Minimum and Maximum only when EndInit runs, not at this assignment.
                this.page1UpDown2.Value        = new decimal(new int[] {
                    60,
                    214,
                    100,
                    0});
                this.page1Label4.AutoSize = true;
                this.page1Label4.FlatStyle
                    = System.Windows.Forms.FlatStyle.Flat;
                this.page1Label4.Location = new System.Drawing.Point(216, 190);
                this.page1Label4.Name     = Resources2.StringTable.
                                        Get(22078);
                this.page1Label4.Size = new System.Drawing.Size(184, 252);
                this.page1Label4.TabIndex = 122;
                this.page1Label4.Text
                    = this.Page1Label4Text(
                          Resources2.StringTable.Get(
                              51762));
                // page1ComboBox2 is a pick-only list that gets no items in this method. It offers
                // nothing to choose until items are added to it elsewhere.
                this.page1ComboBox2.DropDownStyle
                    = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.page1ComboBox2.FormattingEnabled = true;
                this.page1ComboBox2.Location          = new System.Drawing.Point(92, 5);
                this.page1ComboBox2.Name        = Resources2.StringTable.
                                        Get(22148);
                this.page1ComboBox2.Size = new System.Drawing.Size(114, 153);
                this.page1ComboBox2.TabIndex = 182;
                // The button shows an image at its left and text at its right, from the ImageAlign
                // and TextAlign settings. As with settingsButton, its FlatAppearance border color
                // only appears under a Flat FlatStyle, which is not set here.
                this.page1Button.FlatAppearance.BorderColor
                    = System.Drawing.Color.DarkGray;
                this.page1Button.Image
                    = global::OfficePrinter.Properties.Resources.Page1ButtonImage();
                this.page1Button.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
                this.page1Button.Location   = new System.Drawing.Point(54, 149);
                this.page1Button.Name       = Resources2.StringTable.
                                        Get(22166);
                this.page1Button.Size = new System.Drawing.Size(91, 159);
                this.page1Button.TabIndex = 18;
                this.page1Button.Text
                    = this.Page1ButtonText(
                          Resources2.StringTable.Get(
                              51814));
                this.page1Button.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
                this.page1Button.UseVisualStyleBackColor = true;
                this.page1Button.Click += new System.EventHandler(
                    this.Page1Button_Click);
                // Pages 2 to 4 use the plain Control system color as background, while tabPage1
                // uses the visual-style background through UseVisualStyleBackColor.
                this.tabPage2.BackColor
                    = System.Drawing.SystemColors.Control;
                this.tabPage2.Controls.Add(this.page2ComboBox1);
                this.tabPage2.Controls.Add(this.page2ComboBox2);
                this.tabPage2.Controls.Add(this.page2ComboBox3);
                this.tabPage2.Controls.Add(this.page2Label1);
                this.tabPage2.Controls.Add(this.page2ComboBox4);
                this.tabPage2.Controls.Add(this.page2Label2);
                this.tabPage2.Controls.Add(this.page2ComboBox5);
                this.tabPage2.Controls.Add(this.page2Label3);
                this.tabPage2.Controls.Add(this.page2Label4);
                this.tabPage2.Controls.Add(this.page2Label5);
                this.tabPage2.Location = new System.Drawing.Point(110, 51);
                this.tabPage2.Name     = Resources2.StringTable.
                                        Get(22184);
                this.tabPage2.Padding  = new System.Windows.Forms.Padding(134);
                this.tabPage2.Size = new System.Drawing.Size(121, 434);
                this.tabPage2.TabIndex = 207;
                this.tabPage2.Text     = this.TabPage2Text(
                    Resources2.StringTable.Get(51842));
                // The six items appear in this order, and a chosen item's index follows it. Only
                // the sixth item's caption is built from a string-table entry.
                this.page2ComboBox1.DropDownStyle
                    = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.page2ComboBox1.FormattingEnabled = true;
                this.page2ComboBox1.Items.AddRange(new object[6] {
                    this.Page2ComboBox1Item1(),
                    this.Page2ComboBox1Item2(),
                    this.Page2ComboBox1Item3(),
                    this.Page2ComboBox1Item4(),
                    this.Page2ComboBox1Item5(),
                    this.Page2ComboBox1Item6(
                        Resources2.StringTable.Get(
                            51894))});
                this.page2ComboBox1.Location = new System.Drawing.Point(39, 1);
                this.page2ComboBox1.Name     = Resources2.StringTable.
                                        Get(22406);
                this.page2ComboBox1.Size = new System.Drawing.Size(115, 97);
                this.page2ComboBox1.TabIndex = 45;
                this.page2ComboBox2.DropDownStyle
                    = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.page2ComboBox2.FormattingEnabled = true;
                this.page2ComboBox2.Items.AddRange(new object[6] {
                    this.Page2ComboBox2Item1(), this.Page2ComboBox2Item2(), this.Page2ComboBox2Item3(),
                    this.Page2ComboBox2Item4(
                        Resources2.StringTable.Get(
                            51962)),
                    this.Page2ComboBox2Item5(), this.Page2ComboBox2Item6()});
                this.page2ComboBox2.Location = new System.Drawing.Point(230, 96);
                this.page2ComboBox2.Name     = Resources2.StringTable.
                                        Get(22724);
                this.page2ComboBox2.Size         = new System.Drawing.Size(236, 158);
                this.page2ComboBox2.TabIndex     = 158;
                this.page2ComboBox3.DropDownStyle
                    = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.page2ComboBox3.FormattingEnabled = true;
                this.page2ComboBox3.Items.AddRange(new object[1] {
                    this.Page2ComboBox3Item1(
                        Resources2.StringTable.Get(
                            52054))});
                this.page2ComboBox3.Location = new System.Drawing.Point(104, 199);
                this.page2ComboBox3.Name     = Resources2.StringTable.
                                        Get(22742);
                this.page2ComboBox3.Size = new System.Drawing.Size(221, 142);
                this.page2ComboBox3.TabIndex = 181;
                // GrayText gives this label the system's dimmed text color, while page2Label2
                // below uses the normal ControlText color.
                this.page2Label1.AutoSize    = true;
                this.page2Label1.ForeColor   = System.Drawing.SystemColors.GrayText;
                this.page2Label1.Location    = new System.Drawing.Point(93, 64);
                this.page2Label1.Name        = Resources2.StringTable.
                                        Get(22760);
                this.page2Label1.Size = new System.Drawing.Size(35, 127);
                this.page2Label1.TabIndex = 191;
                this.page2Label1.Text = this.Page2Label1Text();
                // No DropDownStyle is set, so this combo box keeps the default editable style,
                // where the user can type text as well as pick one of the three items. Text is
                // assigned before TextChanged is subscribed, so the initial value does not reach
                // Page2ComboBox4_TextChanged. Typed text is then checked in the Validating
                // handler.
                this.page2ComboBox4.FormattingEnabled = true;
                this.page2ComboBox4.Items.AddRange(new object[3] {
                    this.Page2ComboBox4Item1(
                        Resources2.StringTable.Get(
                            52082)),
                    this.Page2ComboBox4Item2(), this.Page2ComboBox4Item3()});
                this.page2ComboBox4.Location = new System.Drawing.Point(54, 4);
                this.page2ComboBox4.Name     = Resources2.StringTable.
                                        Get(22858);
                this.page2ComboBox4.Size = new System.Drawing.Size(255, 57);
                this.page2ComboBox4.TabIndex = 138;
                this.page2ComboBox4.Text
                    = this.Page2ComboBox4Text(
                          Resources2.StringTable.Get(
                              52110));
                this.page2ComboBox4.TextChanged     += new System.EventHandler(
                    this.Page2ComboBox4_TextChanged);
                this.page2ComboBox4.MouseHover      += new System.EventHandler(
                    this.Page2ComboBox4_MouseHover);
                this.page2ComboBox4.Validating      += new System.ComponentModel.
                                               CancelEventHandler(
                                                   this.Page2ComboBox4_Validating);
                this.page2Label2.AutoSize        = true;
                this.page2Label2.ForeColor       = System.Drawing.SystemColors.ControlText;
                this.page2Label2.Location        = new System.Drawing.Point(15, 64);
                this.page2Label2.Name            = Resources2.StringTable.
                                        Get(22904);
                this.page2Label2.Size     = new System.Drawing.Size(103, 44);
                this.page2Label2.TabIndex = 116;
                this.page2Label2.Text     = this.Page2Label2Text();
                this.page2ComboBox5.DropDownStyle
                    = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.page2ComboBox5.FormattingEnabled = true;
                // Two of the three entries in this list are built from string-table values and one
                // is not. Their order here sets their selection indexes.
                this.page2ComboBox5.Items.AddRange(new object[3] {
                    this.Page2ComboBox5Item1(),
                    this.Page2ComboBox5Item2(
                        Resources2.StringTable.Get(
                            52138)),
                    this.Page2ComboBox5Item3(
                        Resources2.StringTable.Get(
                            52166))});
                this.page2ComboBox5.Location = new System.Drawing.Point(108, 222);
                this.page2ComboBox5.Name     = Resources2.StringTable.
                                        Get(23030);
                this.page2ComboBox5.Size = new System.Drawing.Size(232, 129);
                this.page2ComboBox5.TabIndex = 47;
                this.page2Label3.AutoSize = true;
                this.page2Label3.Location = new System.Drawing.Point(194, 115);
                this.page2Label3.Name     = Resources2.StringTable.
                                        Get(23048);
                this.page2Label3.Size = new System.Drawing.Size(160, 76);
                this.page2Label3.TabIndex = 102;
                this.page2Label3.Text = this.Page2Label3Text();
                this.page2Label4.AutoSize = true;
                this.page2Label4.Location = new System.Drawing.Point(220, 191);
                this.page2Label4.Name     = Resources2.StringTable.
                                        Get(23118);
                this.page2Label4.Size = new System.Drawing.Size(57, 150);
                this.page2Label4.TabIndex = 210;
                this.page2Label4.Text
                    = this.Page2Label4Text(
                          Resources2.StringTable.Get(
                              52194));
                this.page2Label5.AutoSize = true;
                this.page2Label5.Location = new System.Drawing.Point(119, 201);
                this.page2Label5.Name     = Resources2.StringTable.
                                        Get(23136);
                this.page2Label5.Size = new System.Drawing.Size(21, 208);
                this.page2Label5.TabIndex = 244;
                this.page2Label5.Text
                    = this.Page2Label5Text(
                          Resources2.StringTable.Get(
                              52246));
                // tabPage3 holds thirteen controls and uses the same plain Control background as
                // tabPage2.
                this.tabPage3.BackColor = System.Drawing.SystemColors.Control;
                this.tabPage3.Controls.Add(this.page3ComboBox1);
                this.tabPage3.Controls.Add(this.page3Label1);
                this.tabPage3.Controls.Add(this.page3TextBox);
                this.tabPage3.Controls.Add(this.page3ComboBox2);
                this.tabPage3.Controls.Add(this.page3Label2);
                this.tabPage3.Controls.Add(this.page3ComboBox3);
                this.tabPage3.Controls.Add(this.page3ComboBox4);
                this.tabPage3.Controls.Add(this.page3ComboBox5);
                this.tabPage3.Controls.Add(this.page3Label3);
                this.tabPage3.Controls.Add(this.page3ComboBox6);
                this.tabPage3.Controls.Add(this.page3Label4);
                this.tabPage3.Controls.Add(this.page3Label5);
                this.tabPage3.Controls.Add(this.page3Label6);
                this.tabPage3.Location = new System.Drawing.Point(223, 130);
                this.tabPage3.Name     = Resources2.StringTable.
                                        Get(23206);
                this.tabPage3.Padding  = new System.Windows.Forms.Padding(92);
                this.tabPage3.Size = new System.Drawing.Size(158, 437);
                this.tabPage3.TabIndex = 241;
                this.tabPage3.Text     = this.TabPage3Text();
                // Like page2ComboBox4, this box is editable and gets its initial Text before its
                // TextChanged handler is attached, so construction does not run that handler. Its
                // three items appear in the order given.
                this.page3ComboBox1.FormattingEnabled = true;
                this.page3ComboBox1.Items.AddRange(new object[3] {
                    this.Page3ComboBox1Item1(
                        Resources2.StringTable.Get(
                            52298)),
                    this.Page3ComboBox1Item2(
                        Resources2.StringTable.Get(
                            52326)),
                    this.Page3ComboBox1Item3()});
                this.page3ComboBox1.Location = new System.Drawing.Point(221, 94);
                this.page3ComboBox1.Name     = Resources2.StringTable.
                                        Get(23304);
                this.page3ComboBox1.Size     = new System.Drawing.Size(55, 60);
                this.page3ComboBox1.TabIndex = 83;
                this.page3ComboBox1.Text
                    = this.Page3ComboBox1Text();
                this.page3ComboBox1.TextChanged     += new System.EventHandler(
                    this.Page3ComboBox1_TextChanged);
                this.page3ComboBox1.MouseHover      += new System.EventHandler(
                    this.Page3ComboBox1_MouseHover);
                this.page3ComboBox1.Validating      += new System.ComponentModel.
                                               CancelEventHandler(
                                                   this.Page3ComboBox1_Validating);
                this.page3Label1.AutoSize    = true;
                this.page3Label1.Location    = new System.Drawing.Point(113, 176);
                this.page3Label1.Name        = Resources2.StringTable.
                                        Get(23350);
                this.page3Label1.Size = new System.Drawing.Size(205, 219);
                this.page3Label1.TabIndex = 18;
                this.page3Label1.Text     = this.Page3Label1Text();
                this.page3TextBox.Location    = new System.Drawing.Point(97, 13);
                // Multiline lets the box hold several lines, and the vertical scrollbar appears
                // for text taller than the box. It starts with no Text, and its TextChanged,
                // MouseHover and Validating handlers are subscribed below.
                this.page3TextBox.Multiline    = true;
                this.page3TextBox.Name        = Resources2.StringTable.
                                        Get(23368);
                this.page3TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical;
                this.page3TextBox.Size = new System.Drawing.Size(31, 52);
                this.page3TextBox.TabIndex = 146;
                this.page3TextBox.TextChanged     += new System.EventHandler(
                    this.Page3TextBox_TextChanged);
                this.page3TextBox.MouseHover      += new System.EventHandler(
                    this.Page3TextBox_MouseHover);
                this.page3TextBox.Validating      += new System.ComponentModel.
                                               CancelEventHandler(
                                                   this.Page3TextBox_Validating);
                this.page3ComboBox2.DropDownStyle
                    = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.page3ComboBox2.FormattingEnabled = true;
                this.page3ComboBox2.Items.AddRange(new object[5] {
                    this.Page3ComboBox2Item1(),
                    this.Page3ComboBox2Item2(
                        Resources2.StringTable.Get(
                            52354)),
                    this.Page3ComboBox2Item3(
                        Resources2.StringTable.Get(
                            52422)),
                    this.Page3ComboBox2Item4(
                        Resources2.StringTable.Get(
                            52474)),
                    this.Page3ComboBox2Item5(
                        Resources2.StringTable.Get(
                            52542))});
                this.page3ComboBox2.Location = new System.Drawing.Point(35, 118);
                this.page3ComboBox2.Name     = Resources2.StringTable.
                                        Get(23386);
                this.page3ComboBox2.Size = new System.Drawing.Size(202, 106);
                this.page3ComboBox2.TabIndex = 102;
                // SelectedIndexChanged is subscribed, but no selection is made in this method.
                // Filling Items therefore does not run Page3ComboBox2_SelectedIndexChanged during
                // construction.
                this.page3ComboBox2.SelectedIndexChanged += new System.EventHandler(
                    this.Page3ComboBox2_SelectedIndexChanged);
                this.page3Label2.AutoSize = true;
                this.page3Label2.Location = new System.Drawing.Point(19, 70);
                this.page3Label2.Name     = Resources2.StringTable.
                                        Get(23404);
                this.page3Label2.Size = new System.Drawing.Size(43, 151);
                this.page3Label2.TabIndex = 56;
                this.page3Label2.Text = this.Page3Label2Text();
                this.page3ComboBox3.DropDownStyle
                    = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.page3ComboBox3.FormattingEnabled = true;
                this.page3ComboBox3.Items.AddRange(new object[4] {
                    this.Page3ComboBox3Item1(
                        Resources2.StringTable.Get(
                            52610)),
                    this.Page3ComboBox3Item2(), this.Page3ComboBox3Item3(),
                    this.Page3ComboBox3Item4(
                        Resources2.StringTable.Get(
                            52638))});
                this.page3ComboBox3.Location = new System.Drawing.Point(110, 348);
                this.page3ComboBox3.Name     = Resources2.StringTable.
                                        Get(23422);
                this.page3ComboBox3.Size = new System.Drawing.Size(166, 131);
                this.page3ComboBox3.TabIndex = 230;
                // page3ComboBox4 gets five items, none built from a string-table value, and, like
                // the other pick-only lists, starts with no selection.
                this.page3ComboBox4.DropDownStyle
                    = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.page3ComboBox4.FormattingEnabled = true;
                this.page3ComboBox4.Items.AddRange(new object[5] {
                    this.Page3ComboBox4Item1(), this.Page3ComboBox4Item2(), this.Page3ComboBox4Item3(),
                    this.Page3ComboBox4Item4(), this.Page3ComboBox4Item5()});
                this.page3ComboBox4.Location = new System.Drawing.Point(37, 299);
                this.page3ComboBox4.Name     = Resources2.StringTable.
                                        Get(23468);
                this.page3ComboBox4.Size = new System.Drawing.Size(170, 237);
                this.page3ComboBox4.TabIndex = 3;
                this.page3ComboBox5.DropDownStyle
                    = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.page3ComboBox5.FormattingEnabled = true;
                this.page3ComboBox5.Items.AddRange(new object[1] {
                    this.Page3ComboBox5Item1(
                        Resources2.StringTable.Get(
                            52770))});
                this.page3ComboBox5.Location = new System.Drawing.Point(112, 232);
                this.page3ComboBox5.Name     = Resources2.StringTable.
                                        Get(23486);
                this.page3ComboBox5.Size = new System.Drawing.Size(192, 79);
                this.page3ComboBox5.TabIndex = 202;
                this.page3Label3.AutoSize = true;
                this.page3Label3.ForeColor = System.Drawing.SystemColors.GrayText;
                this.page3Label3.Location = new System.Drawing.Point(123, 333);
                this.page3Label3.Name     = Resources2.StringTable.
                                        Get(23504);
                this.page3Label3.Size = new System.Drawing.Size(39, 164);
                this.page3Label3.TabIndex = 72;
                this.page3Label3.Text = this.Page3Label3Text(
                    Resources2.StringTable.Get(52798));
                this.page3ComboBox6.DropDownStyle
                    = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.page3ComboBox6.FormattingEnabled = true;
                this.page3ComboBox6.Items.AddRange(new object[3] {
                    this.Page3ComboBox6Item1(),
                    this.Page3ComboBox6Item2(
                        Resources2.StringTable.Get(
                            52850)),
                    this.Page3ComboBox6Item3(
                        Resources2.StringTable.Get(
                            52878))});
                this.page3ComboBox6.Location = new System.Drawing.Point(195, 152);
                this.page3ComboBox6.Name     = Resources2.StringTable.
                                        Get(23578);
                this.page3ComboBox6.Size     = new System.Drawing.Size(52, 159);
                this.page3ComboBox6.TabIndex = 5;
                this.page3Label4.AutoSize = true;
                this.page3Label4.Location = new System.Drawing.Point(189, 284);
                this.page3Label4.Name     = Resources2.StringTable.
                                        Get(23596);
                this.page3Label4.Size = new System.Drawing.Size(46, 131);
                this.page3Label4.TabIndex = 29;
                this.page3Label4.Text = this.Page3Label4Text();
                this.page3Label5.AutoSize = true;
                this.page3Label5.Location = new System.Drawing.Point(213, 172);
                this.page3Label5.Name     = Resources2.StringTable.
                                        Get(23614);
                this.page3Label5.Size = new System.Drawing.Size(71, 85);
                this.page3Label5.TabIndex = 197;
                this.page3Label5.Text = this.Page3Label5Text();
                this.page3Label6.AutoSize = true;
                this.page3Label6.Location = new System.Drawing.Point(138, 124);
                this.page3Label6.Name     = Resources2.StringTable.
                                        Get(23684);
                this.page3Label6.Size = new System.Drawing.Size(243, 228);
                this.page3Label6.TabIndex = 70;
                this.page3Label6.Text
                    = this.Page3Label6Text(
                          Resources2.StringTable.Get(
                              52906));
                // tabPage4 holds three controls: a pick-only combo box with four items, a label,
                // and a check box that starts checked. That check box has no CheckedChanged
                // handler.
                this.tabPage4.BackColor = System.Drawing.SystemColors.Control;
                this.tabPage4.Controls.Add(this.page4ComboBox);
                this.tabPage4.Controls.Add(this.page4Label);
                this.tabPage4.Controls.Add(this.page4CheckBox);
                this.tabPage4.Location = new System.Drawing.Point(68, 105);
                this.tabPage4.Name     = Resources2.StringTable.
                                        Get(23754);
                this.tabPage4.Size     = new System.Drawing.Size(88, 434);
                this.tabPage4.TabIndex = 40;
                this.tabPage4.Text     = this.TabPage4Text();
                this.page4ComboBox.DropDownStyle
                    = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.page4ComboBox.FormattingEnabled = true;
                this.page4ComboBox.Items.AddRange(new object[4] {
                    this.Page4ComboBoxItem1(
                        Resources2.StringTable.Get(
                            52958)),
                    this.Page4ComboBoxItem2(
                        Resources2.StringTable.Get(
                            52986)),
                    this.Page4ComboBoxItem3(
                        Resources2.StringTable.Get(
                            53014)),
                    this.Page4ComboBoxItem4()});
                this.page4ComboBox.Location = new System.Drawing.Point(79, 213);
                this.page4ComboBox.Name     = Resources2.StringTable.
                                        Get(23772);
                this.page4ComboBox.Size = new System.Drawing.Size(154, 184);
                this.page4ComboBox.TabIndex = 206;
                this.page4Label.AutoSize = true;
                this.page4Label.Location = new System.Drawing.Point(115, 22);
                this.page4Label.Name     = Resources2.StringTable.
                                        Get(23790);
                this.page4Label.Size     = new System.Drawing.Size(17, 126);
                this.page4Label.TabIndex = 7;
                this.page4Label.Text     = this.Page4LabelText();
                this.page4CheckBox.AutoSize = true;
                this.page4CheckBox.Checked    = true;
                this.page4CheckBox.CheckState = System.Windows.Forms.CheckState.Checked;
                this.page4CheckBox.Location   = new System.Drawing.Point(214, 212);
                this.page4CheckBox.Name       = Resources2.StringTable.
                                        Get(23808);
                this.page4CheckBox.Size     = new System.Drawing.Size(8, 127);
                this.page4CheckBox.TabIndex = 41;
                this.page4CheckBox.Text
                    = this.Page4CheckBoxText(
                          Resources2.StringTable.Get(
                              53082));
                this.page4CheckBox.UseVisualStyleBackColor = true;
                // The second menu has one item, the third two and the fourth three. Each item's
                // Click is subscribed to its own handler.
                this.secondContextMenu.Items.AddRange(
                    new System.Windows.Forms.ToolStripItem[1] {
                        this.secondMenuItem});
                this.secondContextMenu.Name = Resources2.StringTable.
                                          Get(23826);
                this.secondContextMenu.Size = new System.Drawing.Size(157, 244);
                this.secondMenuItem.Name = Resources2.StringTable.
                                          Get(23844);
                this.secondMenuItem.Size = new System.Drawing.Size(39, 209);
                this.secondMenuItem.Text = this.SecondMenuItemText();
                this.secondMenuItem.Click += new System.EventHandler(
                    this.SecondMenuItem_Click);
                this.thirdContextMenu.Items.AddRange(
                    new System.Windows.Forms.ToolStripItem[2] {
                        this.thirdMenuItem1, this.thirdMenuItem2});
                this.thirdContextMenu.Name = Resources2.StringTable.
                                          Get(23954);
                this.thirdContextMenu.Size = new System.Drawing.Size(46, 195);
                this.thirdMenuItem1.Name = Resources2.StringTable.
                                          Get(23972);
                this.thirdMenuItem1.Size = new System.Drawing.Size(161, 108);
                this.thirdMenuItem1.Text
                    = this.ThirdMenuItem1Text(
                          Resources2.StringTable.Get(
                              53174));
                this.thirdMenuItem1.Click += new System.EventHandler(
                    this.ThirdMenuItem1_Click);
                this.thirdMenuItem2.Name = Resources2.StringTable.
                                          Get(23990);
                this.thirdMenuItem2.Size = new System.Drawing.Size(138, 64);
                this.thirdMenuItem2.Text = this.ThirdMenuItem2Text();
                this.thirdMenuItem2.Click += new System.EventHandler(
                    this.ThirdMenuItem2_Click);
                // FileName sets the name shown in the open dialog when it first opens. The helper
                // builds it from a string-table value.
                this.openFileDialog.FileName
                    = this.OpenFileDialogFileName(
                          Resources2.StringTable.Get(
                              53242));
                // The fourth menu's items are listed in array order. fourthMenuItem2 is the only
                // one whose caption takes a string-table value.
                this.fourthContextMenu.Items.AddRange(
                    new System.Windows.Forms.ToolStripItem[3] {
                        this.fourthMenuItem1, this.fourthMenuItem2,
                        this.fourthMenuItem3});
                this.fourthContextMenu.Name = Resources2.StringTable.
                                          Get(24100);
                this.fourthContextMenu.Size = new System.Drawing.Size(255, 89);
                this.fourthMenuItem1.Name = Resources2.StringTable.
                                          Get(24118);
                this.fourthMenuItem1.Size = new System.Drawing.Size(67, 94);
                this.fourthMenuItem1.Text = this.FourthMenuItem1Text();
                this.fourthMenuItem1.Click += new System.EventHandler(
                    this.FourthMenuItem1_Click);
                this.fourthMenuItem2.Name = Resources2.StringTable.
                                          Get(24136);
                this.fourthMenuItem2.Size = new System.Drawing.Size(4, 91);
                this.fourthMenuItem2.Text
                    = this.FourthMenuItem2Text(
                          Resources2.StringTable.Get(
                              53294));
                this.fourthMenuItem2.Click += new System.EventHandler(
                    this.FourthMenuItem2_Click);
                this.fourthMenuItem3.Name = Resources2.StringTable.
                                          Get(24206);
                this.fourthMenuItem3.Size = new System.Drawing.Size(65, 12);
                this.fourthMenuItem3.Text = this.FourthMenuItem3Text();
                this.fourthMenuItem3.Click += new System.EventHandler(
                    this.FourthMenuItem3_Click);
                // The label has AllowDrop and its own DragEnter and DragDrop handlers, so a drop
                // onto the label is handled by those handlers, not by the list's. Its top-left
                // corner (271, 335) lies inside the list's area, 170 to 845 across and 253 to 749
                // down, so the label sits over the list.
                this.dropHintLabel.AllowDrop = true;
                this.dropHintLabel.AutoSize    = true;
                this.dropHintLabel.BackColor   = System.Drawing.Color.White;
                // The font's family name comes from DropHintFontName. The size is 12 points in
                // regular style, and the last argument is passed to the Font constructor as its
                // GDI character set.
                this.dropHintLabel.Font  = new System.Drawing.Font(
                    this.DropHintFontName(
                        Resources2.StringTable.Get(
                            53346)),
                    12F, System.Drawing.FontStyle.Regular,
                    System.Drawing.GraphicsUnit.Point, (byte)119);
                this.dropHintLabel.ForeColor = System.Drawing.Color.DarkGray;
                this.dropHintLabel.Location  = new System.Drawing.Point(271, 335);
                this.dropHintLabel.Name        = Resources2.StringTable.
                                        Get(24276);
                this.dropHintLabel.Size = new System.Drawing.Size(237, 118);
                this.dropHintLabel.TabIndex = 181;
                this.dropHintLabel.Text
                    = this.DropHintText(
                          Resources2.StringTable.Get(
                              53398));
                // This label has no DragOver handler, so whatever e.Effect DragEnter sets stays in
                // force while the pointer moves over it. That effect decides whether
                // DropHintLabel_DragDrop is called.
                this.dropHintLabel.DragDrop  += new System.Windows.Forms.DragEventHandler(
                    this.DropHintLabel_DragDrop);
                this.dropHintLabel.DragEnter += new System.Windows.Forms.DragEventHandler(
                    this.DropHintLabel_DragEnter);
                // Both flat buttons use FlatStyle Flat, so their FlatAppearance.BorderSize takes
                // effect. Both show the same FlatButtonImage resource and have no Text.
                this.flatButton1.FlatAppearance.BorderSize = 169;
                this.flatButton1.FlatStyle
                    = System.Windows.Forms.FlatStyle.Flat;
                this.flatButton1.Image = global::OfficePrinter.Properties.Resources.
                                             FlatButtonImage();
                this.flatButton1.Location  = new System.Drawing.Point(616, 155);
                this.flatButton1.Name      = Resources2.StringTable.
                                        Get(24294);
                this.flatButton1.Size = new System.Drawing.Size(201, 78);
                this.flatButton1.TabIndex  = 239;
                this.flatButton1.UseVisualStyleBackColor = true;
                this.flatButton1.Click += new System.EventHandler(
                    this.FlatButton1_Click);
                this.flatButton2.FlatAppearance.BorderSize = 181;
                this.flatButton2.FlatStyle
                    = System.Windows.Forms.FlatStyle.Flat;
                this.flatButton2.Image = global::OfficePrinter.Properties.Resources.
                                             FlatButtonImage();
                this.flatButton2.Location = new System.Drawing.Point(117, 116);
                this.flatButton2.Name     = Resources2.StringTable.
                                        Get(24312);
                this.flatButton2.Size = new System.Drawing.Size(187, 169);
                this.flatButton2.TabIndex = 80;
                this.flatButton2.UseVisualStyleBackColor = true;
                this.flatButton2.Click += new System.EventHandler(
                    this.FlatButton2_Click);
                // Both action buttons start disabled, and nothing in this method enables them.
                // With UseVisualStyleBackColor false, they paint with their BackColor and not the
                // visual-style background.
                this.actionButton1.Enabled = false;
                this.actionButton1.FlatAppearance.BorderSize = 66;
                this.actionButton1.FlatStyle
                    = System.Windows.Forms.FlatStyle.Flat;
                this.actionButton1.Image = global::OfficePrinter.Properties.Resources.
                                             ActionImage1();
                this.actionButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
                this.actionButton1.Location   = new System.Drawing.Point(135, 250);
                this.actionButton1.Name       = Resources2.StringTable.
                                        Get(24330);
                this.actionButton1.Size = new System.Drawing.Size(100, 173);
                this.actionButton1.TabIndex = 106;
                this.actionButton1.Text     = this.ActionButton1Text();
                this.actionButton1.TextAlign
                    = System.Drawing.ContentAlignment.MiddleRight;
                this.actionButton1.UseVisualStyleBackColor = false;
                this.actionButton1.Click += new System.EventHandler(
                    this.ActionButton1_Click);
                this.actionButton2.Enabled = false;
                this.actionButton2.FlatAppearance.BorderSize = 17;
                this.actionButton2.FlatStyle
                    = System.Windows.Forms.FlatStyle.Flat;
                this.actionButton2.Image = global::OfficePrinter.Properties.Resources.
                                             ActionImage2();
                this.actionButton2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
                this.actionButton2.Location   = new System.Drawing.Point(120, 207);
                this.actionButton2.Name       = Resources2.StringTable.
                                        Get(24348);
                this.actionButton2.Size = new System.Drawing.Size(27, 211);
                this.actionButton2.TabIndex = 179;
                this.actionButton2.Text     = this.ActionButton2Text();
                this.actionButton2.TextAlign
                    = System.Drawing.ContentAlignment.MiddleRight;
                this.actionButton2.UseVisualStyleBackColor = false;
                this.actionButton2.Click += new System.EventHandler(
                    this.ActionButton2_Click);
                // TabStop is set to true so keyboard Tab navigation reaches the link label inside
                // tabPage1. The click itself is handled in Page1LinkLabel_LinkClicked.
                this.page1LinkLabel.AutoSize    = true;
                this.page1LinkLabel.Location    = new System.Drawing.Point(122, 414);
                this.page1LinkLabel.Name        = Resources2.StringTable.
                                        Get(24366);
                this.page1LinkLabel.Size = new System.Drawing.Size(149, 201);
                this.page1LinkLabel.TabIndex    = 144;
                this.page1LinkLabel.TabStop     = true;
                this.page1LinkLabel.Text        = this.Page1LinkLabelText();
                this.page1LinkLabel.LinkClicked += new System.Windows.Forms.
                                                LinkLabelLinkClickedEventHandler(
                                                    this.Page1LinkLabel_LinkClicked);
                // Each image button gets its picture through SetImage and its caption through
                // SetCaption, then a Click handler of its own. Captions for buttons 3, 6 and 10
                // are built from string-table values.
                this.imageButton1.SetImage(
                    global::OfficePrinter.Properties.Resources.ToolImage1());
                this.imageButton1.Location = new System.Drawing.Point(336, 65);
                this.imageButton1.Name     = Resources2.StringTable.
                                        Get(24476);
                this.imageButton1.Size = new System.Drawing.Size(175, 126);
                this.imageButton1.TabIndex = 114;
                this.imageButton1.SetCaption(
                    this.ImageButton1Text());
                this.imageButton1.Click += new System.EventHandler(
                    this.ImageButton1_Click);
                this.imageButton2.SetImage(
                    global::OfficePrinter.Properties.Resources.ToolImage2());
                this.imageButton2.Location = new System.Drawing.Point(747, 110);
                this.imageButton2.Name     = Resources2.StringTable.
                                        Get(24546);
                this.imageButton2.Size = new System.Drawing.Size(41, 215);
                this.imageButton2.TabIndex = 30;
                this.imageButton2.SetCaption(
                    this.ImageButton2Text());
                this.imageButton2.Click += new System.EventHandler(
                    this.ImageButton2_Click);
                this.imageButton3.SetImage(
                    global::OfficePrinter.Properties.Resources.ToolImage3());
                this.imageButton3.Location = new System.Drawing.Point(818, 138);
                this.imageButton3.Name     = Resources2.StringTable.
                                        Get(24616);
                this.imageButton3.Size = new System.Drawing.Size(138, 228);
                this.imageButton3.TabIndex = 135;
                this.imageButton3.SetCaption(
                    this.ImageButton3Text(
                        Resources2.StringTable.Get(
                            53554)));
                this.imageButton3.Click += new System.EventHandler(
                    this.ImageButton3_Click);
                this.imageButton4.SetImage(
                    global::OfficePrinter.Properties.Resources.ToolImage4());
                this.imageButton4.Location = new System.Drawing.Point(616, 180);
                this.imageButton4.Name     = Resources2.StringTable.
                                        Get(24686);
                this.imageButton4.Size = new System.Drawing.Size(25, 186);
                this.imageButton4.TabIndex = 18;
                this.imageButton4.SetCaption(
                    this.ImageButton4Text());
                this.imageButton4.Click += new System.EventHandler(
                    this.ImageButton4_Click);
                // Buttons 5, 6 and 7 show MenuImage4, MenuImage6 and MenuImage5, the same resource
                // accessors used by fileMenuItem4, fileMenuItem6 and fileMenuItem5. Changing one
                // of those resources changes both the menu item and the button.
                this.imageButton5.SetImage(
                    global::OfficePrinter.Properties.Resources.MenuImage4());
                this.imageButton5.Location = new System.Drawing.Point(680, 9);
                this.imageButton5.Name     = Resources2.StringTable.
                                        Get(24704);
                this.imageButton5.Size = new System.Drawing.Size(127, 221);
                this.imageButton5.TabIndex = 254;
                this.imageButton5.SetCaption(
                    this.ImageButton5Text());
                this.imageButton5.Click += new System.EventHandler(
                    this.ImageButton5_Click);
                this.imageButton6.SetImage(
                    global::OfficePrinter.Properties.Resources.MenuImage6());
                this.imageButton6.Location = new System.Drawing.Point(549, 143);
                this.imageButton6.Name     = Resources2.StringTable.
                                        Get(24774);
                this.imageButton6.Size = new System.Drawing.Size(236, 232);
                this.imageButton6.TabIndex = 80;
                this.imageButton6.SetCaption(
                    this.ImageButton6Text(
                        Resources2.StringTable.Get(
                            53606)));
                this.imageButton6.Click += new System.EventHandler(
                    this.ImageButton6_Click);
                this.imageButton7.SetImage(
                    global::OfficePrinter.Properties.Resources.MenuImage5());
                this.imageButton7.Location = new System.Drawing.Point(481, 90);
                this.imageButton7.Name     = Resources2.StringTable.
                                        Get(24792);
                this.imageButton7.Size = new System.Drawing.Size(236, 228);
                this.imageButton7.TabIndex = 171;
                this.imageButton7.SetCaption(
                    this.ImageButton7Text());
                this.imageButton7.Click += new System.EventHandler(
                    this.ImageButton7_Click);
                this.imageButton8.SetImage(
                    global::OfficePrinter.Properties.Resources.ToolImage8());
                this.imageButton8.Location = new System.Drawing.Point(268, 249);
                this.imageButton8.Name     = Resources2.StringTable.
                                        Get(24810);
                this.imageButton8.Size = new System.Drawing.Size(209, 208);
                this.imageButton8.TabIndex = 95;
                this.imageButton8.SetCaption(
                    this.ImageButton8Text());
                this.imageButton8.Click += new System.EventHandler(
                    this.ImageButton8_Click);
                this.imageButton9.SetImage(
                    global::OfficePrinter.Properties.Resources.ToolImage9());
                this.imageButton9.Location = new System.Drawing.Point(140, 60);
                this.imageButton9.Name     = Resources2.StringTable.
                                        Get(24828);
                this.imageButton9.Size = new System.Drawing.Size(213, 76);
                this.imageButton9.TabIndex = 118;
                this.imageButton9.SetCaption(
                    this.ImageButton9Text());
                this.imageButton9.Click += new System.EventHandler(
                    this.ImageButton9_Click);
                this.imageButton10.SetImage(
                    global::OfficePrinter.Properties.Resources.ToolImage10());
                this.imageButton10.Location = new System.Drawing.Point(237, 70);
                this.imageButton10.Name     = Resources2.StringTable.
                                        Get(24898);
                this.imageButton10.Size = new System.Drawing.Size(54, 76);
                this.imageButton10.TabIndex = 253;
                this.imageButton10.SetCaption(
                    this.ImageButton10Text(
                        Resources2.StringTable.Get(
                            53658)));
                this.imageButton10.Click += new System.EventHandler(
                    this.ImageButton10_Click);
                this.imageButton11.SetImage(
                    global::OfficePrinter.Properties.Resources.ToolImage11());
                this.imageButton11.Location = new System.Drawing.Point(197, 147);
                this.imageButton11.Name     = Resources2.StringTable.
                                        Get(24916);
                this.imageButton11.Size = new System.Drawing.Size(218, 183);
                this.imageButton11.TabIndex = 125;
                this.imageButton11.SetCaption(
                    this.ImageButton11Text());
                this.imageButton11.Click += new System.EventHandler(
                    this.ImageButton11_Click);
                // The four command panels only get a position, name, size and tab index here. They
                // have no children and no event handlers.
                this.commandPanel1.Location = new System.Drawing.Point(816, 193);
                this.commandPanel1.Name       = Resources2.StringTable.
                                        Get(24934);
                this.commandPanel1.Size = new System.Drawing.Size(210, 128);
                this.commandPanel1.TabIndex = 140;
                this.commandPanel2.Location = new System.Drawing.Point(613, 129);
                this.commandPanel2.Name     = Resources2.StringTable.
                                        Get(24952);
                this.commandPanel2.Size     = new System.Drawing.Size(64, 136);
                this.commandPanel2.TabIndex = 124;
                this.commandPanel3.Location = new System.Drawing.Point(477, 157);
                this.commandPanel3.Name     = Resources2.StringTable.
                                        Get(24970);
                this.commandPanel3.Size     = new System.Drawing.Size(165, 58);
                this.commandPanel3.TabIndex = 13;
                this.commandPanel4.Location = new System.Drawing.Point(187, 227);
                this.commandPanel4.Name     = Resources2.StringTable.
                                        Get(24988);
                this.commandPanel4.Size     = new System.Drawing.Size(73, 92);
                this.commandPanel4.TabIndex = 133;
                // With AutoScaleMode.Font, the form compares these design dimensions (6 by 13)
                // with the dimensions measured from its current font. On the layout pass that
                // follows, it scales control positions and sizes by that ratio. The Font assigned
                // further down is the one measured.
                this.AutoScaleDimensions
                    = new System.Drawing.SizeF(6F, 13F);
                this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
                // ClientSize is the inside area of 888 by 608 that the anchor distances above are
                // based on. MinimumSize below stops the user from shrinking the whole window under
                // 602 by 400.
                this.ClientSize    = new System.Drawing.Size(888, 608);
                // Index 0 in Controls is the top of the z-order, so adding dropHintLabel first
                // keeps it drawn above the file list added later, which it overlaps. settingsPanel
                // (x 681 to 740, y 160 to 656) also overlaps the list (x 170 to 845, y 253 to
                // 749). Because it is added before the list, it is drawn above the list too.
                this.Controls.Add(this.dropHintLabel);
                this.Controls.Add(this.imageButton1);
                this.Controls.Add(this.imageButton2);
                this.Controls.Add(this.imageButton3);
                this.Controls.Add(this.imageButton4);
                this.Controls.Add(this.imageButton5);
                this.Controls.Add(this.imageButton6);
                this.Controls.Add(this.imageButton7);
                this.Controls.Add(this.imageButton8);
                this.Controls.Add(this.imageButton9);
                this.Controls.Add(this.imageButton10);
                this.Controls.Add(this.imageButton11);
                this.Controls.Add(this.commandPanel1);
                this.Controls.Add(this.commandPanel2);
                this.Controls.Add(this.commandPanel3);
                this.Controls.Add(this.commandPanel4);
                this.Controls.Add(this.settingsPanel);
                this.Controls.Add(this.fileListView);
                this.Controls.Add(this.statusStrip);
                this.Controls.Add(this.optionsPanel);
                this.Controls.Add(this.flatButton1);
                this.Controls.Add(this.flatButton2);
                this.Controls.Add(this.actionButton1);
                this.Controls.Add(this.actionButton2);
                // Form.Font is an ambient property. Every child without its own Font, which is all
                // of them except dropHintLabel, inherits this family and size. It is also the font
                // the auto-scaling above measures against.
                this.Font  = new System.Drawing.Font(
                    this.FormFontName(
                        Resources2.StringTable.Get(
                            53710)),
                    52.25F);
                // The icon is read from the resource manager under the key IconResourceKey
                // returns. A stored object that is not an Icon makes this cast throw
                // InvalidCastException.
                this.Icon = ((System.Drawing.Icon)(resources.GetObject(
                              this.IconResourceKey())));
                this.MinimumSize = new System.Drawing.Size(602, 400);
                this.Name = Resources2.StringTable.Get(
                                25058);
                this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
                this.Text          = this.FormTitle();
                // FormClosing runs first, and its handler can cancel the close by setting
                // e.Cancel. FormClosed runs only once closing has gone ahead. Load is raised
                // before the form is first shown, after this method has returned.
                this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(
                    this.MainForm_FormClosing);
                this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(
                    this.MainForm_FormClosed);
                this.Load += new System.EventHandler(this.MainForm_Load);
                // Layout resumes in reverse of the suspend order: inner containers first, the form
                // last. ResumeLayout(false) lifts the suspension without a layout pass, and the
                // PerformLayout call after it runs a single pass. The menus, settingsTabControl
                // and the form itself wait for their parents or the final call.
                this.optionsPanel.ResumeLayout(false);
                this.optionsPanel.PerformLayout();
                this.statusStrip.ResumeLayout(false);
                this.statusStrip.PerformLayout();
                this.fileContextMenu.ResumeLayout(false);
                this.settingsPanel.ResumeLayout(false);
                this.settingsPanel.PerformLayout();
                this.settingsTabControl.ResumeLayout(false);
                this.tabPage1.ResumeLayout(false);
                this.tabPage1.PerformLayout();
                ((System.ComponentModel.ISupportInitialize)(this.page1UpDown1)).EndInit();
                ((System.ComponentModel.ISupportInitialize)(this.page1UpDown2)).EndInit();
                this.tabPage2.ResumeLayout(false);
                this.tabPage2.PerformLayout();
                this.tabPage3.ResumeLayout(false);
                this.tabPage3.PerformLayout();
                this.tabPage4.ResumeLayout(false);
                this.tabPage4.PerformLayout();
                this.secondContextMenu.ResumeLayout(false);
                this.thirdContextMenu.ResumeLayout(false);
                this.fourthContextMenu.ResumeLayout(false);
                // The form resumes last, once every child container is settled, and its
                // PerformLayout runs the one layout pass that applies anchors and auto-scaling to
                // all controls.
                this.ResumeLayout(false);
                this.PerformLayout();
            }
        }
    }
}
