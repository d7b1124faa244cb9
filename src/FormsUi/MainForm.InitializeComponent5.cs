/*
 * Builds the whole main window in one pass, and only when StringTable.Check(1796) returns false;
 * when it returns true the method creates no controls and wires no handlers. The build follows the
 * standard WinForms order. It creates every control object first, then suspends layout on each
 * container. Next it sets properties and attaches event handlers one control at a time and places
 * children inside their parents. Finally it adds the top-level controls to the form and resumes
 * layout from the inner containers outward. Every visible text, tooltip and column caption comes
 * from a helper method, and every Name comes from StringTable.GetString, so the wording shown to
 * the user is not fixed in this file.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using OfficePrinter;
using OfficePrinter.Properties;
using ImageControls;
using FramedControls;
using Resources2;

namespace FormsUi
{
    public partial class MainForm : Form
    {
        /// <summary>
        /// Must run before the form is shown or any of its controls is touched. Code that uses
        /// listView1, the tab pages or the buttons after this returns relies on the false branch
        /// having run to completion. If the check returns true, those fields keep whatever values
        /// they held before the call.
        /// </summary>
        private void InitializeComponent5()
        {
            // This check is the only gate. A true result skips the component container, the
            // resource manager and every control below. Construction is therefore all or nothing,
            // unless a constructor, setter or helper throws partway through.
            if (StringTable.Check(1796))
            {
            }
            else
            {
                // The container is created first because the four ContextMenuStrips and the four
                // CommandPanels below take it in their constructors. ContextMenuStrip(IContainer)
                // adds itself to that container, so whoever disposes components also disposes
                // those menus.
                components = new System.ComponentModel.Container();
                // b is a ComponentResourceManager bound to the type that ResolveTypeHandle
                // identifies. In this method it is read only once, near the end, to fetch the form
                // icon.
                System.ComponentModel.ComponentResourceManager b = 
                    new System.ComponentModel.ComponentResourceManager(
                        System.Type.GetTypeFromHandle(
                            ResourceLookup.ResourceLookup.ResolveTypeHandle(33554444)));
                // Every control is instantiated before any property is set. The property blocks
                // below can therefore refer to one another in any order, for example
                // listView1.ContextMenuStrip = contextMenuStrip3 or a panel adding a child whose
                // own block comes later.
                checkNoEndMarker = new System.Windows.Forms.CheckBox();
                panelSubjectsBody = new System.Windows.Forms.Panel();
                checkBarcodeFromAttachment = new System.Windows.Forms.CheckBox();
                statusStrip1 = new System.Windows.Forms.StatusStrip();
                progressBar1 = new System.Windows.Forms.ToolStripProgressBar();
                statusLabel = new System.Windows.Forms.ToolStripStatusLabel();
                // The list view and its eight column headers are created together. The headers are
                // attached to the list in a fixed order further down, and that order decides which
                // sub-item fills which column.
                listView1 = new System.Windows.Forms.ListView();
                columnHeaderValid = new System.Windows.Forms.ColumnHeader();
                columnHeaderCode = new System.Windows.Forms.ColumnHeader();
                columnHeaderError = new System.Windows.Forms.ColumnHeader();
                columnHeaderUse = new System.Windows.Forms.ColumnHeader();
                columnHeaderType = new System.Windows.Forms.ColumnHeader();
                columnHeaderFileName = new System.Windows.Forms.ColumnHeader();
                columnHeaderMessage = new System.Windows.Forms.ColumnHeader();
                columnHeaderDetail = new System.Windows.Forms.ColumnHeader();
                // This menu, and the other three ContextMenuStrips created below, get the
                // components container. Only contextMenuStrip3 is assigned to a control in this
                // method, as the list view's right-click menu.
                contextMenuStrip3 = new System.Windows.Forms.ContextMenuStrip(components);
                toolStripMenuItemValid = new System.Windows.Forms.ToolStripMenuItem();
                toolStripMenuItemCode = new System.Windows.Forms.ToolStripMenuItem();
                toolStripMenuItemError = new System.Windows.Forms.ToolStripMenuItem();
                toolStripMenuItemUse = new System.Windows.Forms.ToolStripMenuItem();
                toolStripSeparator3 = new System.Windows.Forms.ToolStripSeparator();
                toolStripMenuItemType = new System.Windows.Forms.ToolStripMenuItem();
                toolStripMenuItemFileName = new System.Windows.Forms.ToolStripMenuItem();
                panelReceiptFunction = new System.Windows.Forms.Panel();
                checkSubjectsBodyVisible = new System.Windows.Forms.CheckBox();
                buttonSetSubject = new System.Windows.Forms.Button();
                // tabControl1 and its four pages are created here. Each page's child controls are
                // created right after it, so this group of lines mirrors the page layout.
                tabControl1 = new System.Windows.Forms.TabControl();
                tabPageReceipt = new System.Windows.Forms.TabPage();
                numericUpDownWidthReceipt = new System.Windows.Forms.NumericUpDown();
                labelNoEndMarker = new System.Windows.Forms.Label();
                receiptFunc = new System.Windows.Forms.TextBox();
                checkWidthFixedReceipt = new System.Windows.Forms.CheckBox();
                label4 = new System.Windows.Forms.Label();
                dividerString = new System.Windows.Forms.ComboBox();
                labelDividerString = new System.Windows.Forms.Label();
                numericUpDownPosReceipt = new System.Windows.Forms.NumericUpDown();
                labelNoReceiptFile = new System.Windows.Forms.Label();
                comboBoxReceiptFiles = new System.Windows.Forms.ComboBox();
                buttonAddReceiptData = new System.Windows.Forms.Button();
                tabPageBarcode = new System.Windows.Forms.TabPage();
                comboBoxTripleSeparator = new System.Windows.Forms.ComboBox();
                comboBoxDoubleSeparator = new System.Windows.Forms.ComboBox();
                comboBoxHyphenSeparator = new System.Windows.Forms.ComboBox();
                labelHyphenSeparator = new System.Windows.Forms.Label();
                comboBoxBarcodes = new System.Windows.Forms.ComboBox();
                labelBarcodes = new System.Windows.Forms.Label();
                comboBoxHyphenCount = new System.Windows.Forms.ComboBox();
                labelLineFeed = new System.Windows.Forms.Label();
                labelSeparator = new System.Windows.Forms.Label();
                labelDeleteHyphen = new System.Windows.Forms.Label();
                tabPageOtherBarcode = new System.Windows.Forms.TabPage();
                comboBoxPriority = new System.Windows.Forms.ComboBox();
                labelOtherCodePriority = new System.Windows.Forms.Label();
                textBoxOcrPattern = new System.Windows.Forms.TextBox();
                comboBoxOcrPatternCount = new System.Windows.Forms.ComboBox();
                labelDateFormatPattern = new System.Windows.Forms.Label();
                comboBoxDateFormatPattern = new System.Windows.Forms.ComboBox();
                comboBoxOtherBarcodePosition = new System.Windows.Forms.ComboBox();
                comboBoxOtherBarcode = new System.Windows.Forms.ComboBox();
                labelOtherCodePosition = new System.Windows.Forms.Label();
                comboBoxOcrPatternIgnoreCharCount = new System.Windows.Forms.ComboBox();
                labelDateFormatPosition = new System.Windows.Forms.Label();
                labelMultipleCharCount = new System.Windows.Forms.Label();
                labelName = new System.Windows.Forms.Label();
                tabPageOtherCodeMakeFile = new System.Windows.Forms.TabPage();
                comboBoxMaxPage = new System.Windows.Forms.ComboBox();
                labelMaxPage = new System.Windows.Forms.Label();
                checkDirectMakeFile = new System.Windows.Forms.CheckBox();
                // The log-block and make-file menus follow the same pattern: a ContextMenuStrip
                // bound to components, then the ToolStripMenuItems it will hold.
                listViewContextMenu = new System.Windows.Forms.ContextMenuStrip(components);
                fileCopyToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
                contextMenuStripLogBlock = new System.Windows.Forms.ContextMenuStrip(components);
                copyLogTextToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
                clearToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
                // The three dialogs are plain objects with no parent control. Only openFileDialog1
                // gets a property, its initial FileName. The folder and save dialogs keep their
                // library defaults.
                openFileDialog1 = new System.Windows.Forms.OpenFileDialog();
                folderBrowserDialog1 = new System.Windows.Forms.FolderBrowserDialog();
                saveFileDialog1 = new System.Windows.Forms.SaveFileDialog();
                contextMenuStripMakeFile = new System.Windows.Forms.ContextMenuStrip(components);
                outputMakeFileToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
                secondMakeFileToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
                thirdMakeFileToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
                labelDropArea = new System.Windows.Forms.Label();
                buttonCreateMakeFile = new System.Windows.Forms.Button();
                buttonClose = new System.Windows.Forms.Button();
                buttonStop = new System.Windows.Forms.Button();
                buttonSelectFolder = new System.Windows.Forms.Button();
                linkLabelHelp = new System.Windows.Forms.LinkLabel();
                // Eleven ImageButtons are created from the ImageControls library. Each one is
                // configured below with an image, a tooltip and its own Click handler, and all of
                // them are added directly to the form.
                pngViewerBarcode = new ImageControls.ImageButton();
                pngViewerWorkProcess = new ImageControls.ImageButton();
                pngViewerMisjudgment = new ImageControls.ImageButton();
                pngViewerWatermark = new ImageControls.ImageButton();
                pngViewerSubjectsBody = new ImageControls.ImageButton();
                pngViewerMisjudgmentArrow = new ImageControls.ImageButton();
                pngViewerGetCount = new ImageControls.ImageButton();
                pngViewerFileMenu = new ImageControls.ImageButton();
                pngViewerSearchPath = new ImageControls.ImageButton();
                pngViewerMisjudgment2 = new ImageControls.ImageButton();
                pngViewerUncertain = new ImageControls.ImageButton();
                // The four CommandPanels take the same components container as the context menus.
                // Beyond position, size and tab index, this method gives them no children and no
                // handlers.
                commandPanelUpdateFile = new FramedControls.CommandPanel(components);
                commandPanelRestoreFile = new FramedControls.CommandPanel(components);
                commandPanelRollback = new FramedControls.CommandPanel(components);
                commandPanelViewer = new FramedControls.CommandPanel(components);
                // Layout is suspended on every container that receives children or property
                // changes, and on the form last. This stops each Location, Size and Anchor
                // assignment from triggering its own layout pass. Each of the thirteen
                // SuspendLayout calls has a matching ResumeLayout at the bottom, and the pairs
                // must stay balanced if a container is added or removed.
                panelSubjectsBody.SuspendLayout();
                statusStrip1.SuspendLayout();
                contextMenuStrip3.SuspendLayout();
                panelReceiptFunction.SuspendLayout();
                tabControl1.SuspendLayout();
                // The two BeginInit calls that follow put both NumericUpDowns into initialization
                // mode. In that mode Value can be assigned before or alongside Minimum and Maximum
                // without the out-of-range exception the setter would otherwise raise. The
                // matching EndInit calls are near the bottom.
                tabPageReceipt.SuspendLayout();
                ((System.ComponentModel.ISupportInitialize) (numericUpDownWidthReceipt)).BeginInit();
                ((System.ComponentModel.ISupportInitialize) (numericUpDownPosReceipt)).BeginInit();
                tabPageBarcode.SuspendLayout();
                tabPageOtherBarcode.SuspendLayout();
                tabPageOtherCodeMakeFile.SuspendLayout();
                listViewContextMenu.SuspendLayout();
                contextMenuStripLogBlock.SuspendLayout();
                contextMenuStripMakeFile.SuspendLayout();
                this.SuspendLayout();
                //
                // checkNoEndMarker
                //
                checkNoEndMarker.AutoSize = true;
                // Checked and CheckState both describe the same ticked state, and setting both
                // keeps them consistent. No CheckedChanged handler is wired on this box in this
                // method, so the initial tick triggers no code here.
                checkNoEndMarker.Checked = true;
                checkNoEndMarker.CheckState = System.Windows.Forms.CheckState.Checked;
                // This Location is relative to panelSubjectsBody, not the form, because the box is
                // placed into that panel a few lines below.
                checkNoEndMarker.Location = new System.Drawing.Point(149, 113);
                // Name is the key that Controls.Find and the string indexer of a Controls
                // collection match against. Because it comes from a lookup, a search of the source
                // for the literal name text will not find it.
                checkNoEndMarker.Name = StringTable.GetString(9072);
                // With AutoSize true, the box's preferred size for its text replaces this stored
                // Size once layout resumes. Editing these numbers alone does not change how large
                // the box appears.
                checkNoEndMarker.Size = new System.Drawing.Size(164, 255);
                checkNoEndMarker.TabIndex = 244;
                // The caption comes from a helper method, so the visible wording is decided there
                // and not in this file.
                checkNoEndMarker.Text = CheckNoEndMarkerText();
                checkNoEndMarker.UseVisualStyleBackColor = true;
                //
                // panelSubjectsBody
                //
                panelSubjectsBody.Controls.Add(this.checkBarcodeFromAttachment);
                // checkBarcodeFromAttachment (added on the line above) and checkNoEndMarker become
                // children of this panel. Their positions are then panel-relative, and hiding or
                // moving the panel hides or moves both check boxes.
                panelSubjectsBody.Controls.Add(this.checkNoEndMarker);
                // The panel itself is placed in form coordinates. It is added straight to the form
                // in the final Controls.Add sequence.
                panelSubjectsBody.Location = new System.Drawing.Point(400, 251);
                panelSubjectsBody.Name = StringTable.GetString(9088);
                panelSubjectsBody.Size = new System.Drawing.Size(87, 145);
                panelSubjectsBody.TabIndex = 247;
                //
                // checkBarcodeFromAttachment
                //
                checkBarcodeFromAttachment.AutoSize = true;
                // No Checked value is assigned, so this box starts unchecked. Its CheckedChanged
                // handler, wired below, therefore does not run during construction. The first call
                // comes from the user or from code that changes the box later.
                checkBarcodeFromAttachment.Location = new System.Drawing.Point(230, 160);
                checkBarcodeFromAttachment.Name = StringTable.GetString(9104);
                checkBarcodeFromAttachment.Size = new System.Drawing.Size(151, 255);
                checkBarcodeFromAttachment.TabIndex = 43;
                checkBarcodeFromAttachment.Text = CheckBarcodeFromAttachmentText(StringTable.GetString(28574));
                checkBarcodeFromAttachment.UseVisualStyleBackColor = true;
                // The handler is attached after every other property, so none of the assignments
                // above can trigger it.
                checkBarcodeFromAttachment.CheckedChanged += new System.EventHandler(checkBarcodeFromAttachment_CheckedChanged);
                //
                // statusStrip1
                //
                statusStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            progressBar1,
            statusLabel});
                // Items were added as the progress bar first and the status label second, which is
                // their left-to-right order on the strip. StatusStrip docks to the bottom by
                // default, so once layout runs, docking controls its placement rather than this
                // Location.
                statusStrip1.Location = new System.Drawing.Point(146, 582);
                statusStrip1.Name = StringTable.GetString(9172);
                statusStrip1.Size = new System.Drawing.Size(884, 186);
                statusStrip1.TabIndex = 249;
                // A StatusStrip draws its items, not its own Text, so the caption assigned here is
                // a property value rather than something painted on the strip.
                statusStrip1.Text = StatusStripText();
                //
                // progressBar1
                //
                progressBar1.Name = StringTable.GetString(9188);
                // The progress bar keeps this fixed width. The status label next to it takes
                // whatever width it is given and does not stretch on its own.
                progressBar1.Size = new System.Drawing.Size(300, 132);
                //
                // statusLabel
                //
                statusLabel.Name = StringTable.GetString(9256);
                statusLabel.Size = new System.Drawing.Size(218, 52);
                // The initial status message comes from a helper that is passed a looked-up
                // string. Later progress updates would overwrite this text.
                statusLabel.Text = StatusLabelText(StringTable.GetString(36842));
                //
                // listView1
                //
                listView1.AllowDrop = true;
                // Anchored on all four sides, the list grows and shrinks with the form. For
                // example, if the window gets 100 px wider and 40 px taller, the list's Width
                // grows by 100 and its Height by 40 while its top-left corner stays put.
                listView1.Anchor = 
                    ((System.Windows.Forms.AnchorStyles) (
                        (((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
                          | System.Windows.Forms.AnchorStyles.Left)
                         | System.Windows.Forms.AnchorStyles.Right)));
                // ListViewItem.SubItems[i] fills column i, so code that builds rows must follow
                // this order. The indexes are 0 Valid, 1 Code, 2 Error, 3 Use, 4 Type, 5 FileName,
                // 6 Message and 7 Detail. ColumnClick also reports these same indexes.
                listView1.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] {
            columnHeaderValid,
            columnHeaderCode,
            columnHeaderError,
            columnHeaderUse,
            columnHeaderType,
            columnHeaderFileName,
            columnHeaderMessage,
            columnHeaderDetail});
                // Right-clicking anywhere on the list opens contextMenuStrip3. Whether its items
                // are enabled depends on the Enabled flags set further down and on any later code
                // that changes them.
                listView1.ContextMenuStrip = contextMenuStrip3;
                // With FullRowSelect, clicking any sub-item selects the whole row, not just the
                // first column's text.
                listView1.FullRowSelect = true;
                listView1.Location = new System.Drawing.Point(161, 129);
                listView1.Name = StringTable.GetString(9310);
                listView1.Size = new System.Drawing.Size(675, 497);
                listView1.TabIndex = 130;
                // UseCompatibleStateImageBehavior false selects the newer handling of state
                // images; the designer writes this setting for ListViews by default.
                listView1.UseCompatibleStateImageBehavior = false;
                // Columns and their headers are shown only in Details view. In any other View mode
                // the eight headers above would not appear.
                listView1.View = System.Windows.Forms.View.Details;
                // ColumnClick passes the clicked column index in e.Column. Index 0 is Valid and
                // index 7 is Detail, following the AddRange order above.
                listView1.ColumnClick += 
                    new System.Windows.Forms.ColumnClickEventHandler(listView1_ColumnClick);
                // ItemDrag fires when the user starts dragging a selected row. This is the source
                // side of a drag, separate from the drop events below.
                listView1.ItemDrag += 
                    new System.Windows.Forms.ItemDragEventHandler(listView1_ItemDrag);
                listView1.SelectedIndexChanged += 
                    new System.EventHandler(listView1_SelectedIndexChanged);
                // DragDrop fires only because AllowDrop is true. Even then, the DragEnter or
                // DragOver handler must leave e.Effect at something other than None. One drag over
                // the list raises DragEnter, then repeated DragOver, and ends with either
                // DragLeave or DragDrop.
                listView1.DragDrop += 
                    new System.Windows.Forms.DragEventHandler(listView1_DragDrop);
                listView1.DragEnter += 
                    new System.Windows.Forms.DragEventHandler(listView1_DragEnter);
                listView1.DragOver += 
                    new System.Windows.Forms.DragEventHandler(listView1_DragOver);
                listView1.DragLeave += 
                    new System.EventHandler(listView1_DragLeave);
                // KeyDown fires while the list has focus, so keyboard shortcuts for rows are
                // handled here and not at form level.
                listView1.KeyDown += 
                    new System.Windows.Forms.KeyEventHandler(listView1_KeyDown);
                // MouseDoubleClick carries the mouse position and button, so the handler can find
                // the row under the cursor with a hit test.
                listView1.MouseDoubleClick += 
                    new System.Windows.Forms.MouseEventHandler(listView1_MouseDoubleClick);
                // Because of the four-sided anchor, Resize fires every time the user resizes the
                // form as well as when the list is resized directly.
                listView1.Resize += new System.EventHandler(listView1_Resize);
                //
                // columnHeaderValid
                //
                columnHeaderValid.Text = ColumnValidText();
                // The Valid column is made very narrow at 22 px, wide enough for an icon-sized
                // marker but not for much text.
                columnHeaderValid.Width = 22;
                //
                // columnHeaderCode
                //
                columnHeaderCode.Text = ColumnCodeText(StringTable.GetString(36894));
                // The Code column is 55 px wide. Its caption comes from a helper that is passed a
                // looked-up string.
                columnHeaderCode.Width = 55;
                //
                // columnHeaderError
                //
                columnHeaderError.Text = ColumnErrorText();
                //
                // columnHeaderUse
                //
                columnHeaderUse.Text = ColumnUseText();
                // The Error, Type, FileName and Message columns are given no Width in this method,
                // so they keep the ColumnHeader default. Use is set explicitly to 50 px.
                columnHeaderUse.Width = 50;
                //
                // columnHeaderType
                //
                columnHeaderType.Text = ColumnTypeText();
                //
                // columnHeaderFileName
                //
                columnHeaderFileName.Text = ColumnFileNameText(StringTable.GetString(36922));
                //
                // columnHeaderMessage
                //
                columnHeaderMessage.Text = ColumnMessageText();
                //
                // columnHeaderDetail
                //
                columnHeaderDetail.Text = ColumnDetailText();
                // Detail is the widest fixed column at 187 px. It is the last column, so any extra
                // width the anchored list gains is left empty to its right, not added to Detail.
                columnHeaderDetail.Width = 187;
                //
                // contextMenuStrip3
                //
                contextMenuStrip3.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            toolStripMenuItemValid,
            toolStripMenuItemCode,
            toolStripMenuItemError,
            toolStripMenuItemUse,
            toolStripSeparator3,
            toolStripMenuItemType,
            toolStripMenuItemFileName});
                // The separator sits at index 4, between the Use and Type items, which splits the
                // menu into two groups. Code that reaches menu items by index must count the
                // separator.
                contextMenuStrip3.Name = StringTable.GetString(9394);
                contextMenuStrip3.Size = new System.Drawing.Size(116, 52);
                //
                // toolStripMenuItemValid
                //
                toolStripMenuItemValid.Enabled = false;
                // The Valid, Code, Error and Use items all start disabled (Enabled = false is set
                // on the line above each image assignment). The Type and FileName items stay
                // enabled. Nothing in this method changes those flags, so the first four do
                // nothing until other code enables them.
                toolStripMenuItemValid.Image = (System.Drawing.Image) (OfficePrinter.Properties.Resources.ValidImage());
                toolStripMenuItemValid.Name = StringTable.GetString(9502);
                toolStripMenuItemValid.Size = new System.Drawing.Size(114, 121);
                toolStripMenuItemValid.Text = MenuValidText();
                // The Click handler is wired even though the item starts disabled. A disabled
                // ToolStripMenuItem raises no Click, so the handler runs only after the item is
                // enabled.
                toolStripMenuItemValid.Click += new System.EventHandler(toolStripMenuItemValid_Click);
                //
                // toolStripMenuItemCode
                //
                toolStripMenuItemCode.Enabled = false;
                toolStripMenuItemCode.Image = (System.Drawing.Image) (OfficePrinter.Properties.Resources.CodeImage());
                toolStripMenuItemCode.Name = StringTable.GetString(9518);
                toolStripMenuItemCode.Size = new System.Drawing.Size(75, 4);
                toolStripMenuItemCode.Text = MenuCodeText(StringTable.GetString(36950));
                toolStripMenuItemCode.Click += new System.EventHandler(toolStripMenuItemCode_Click);
                //
                // toolStripMenuItemError
                //
                toolStripMenuItemError.Enabled = false;
                toolStripMenuItemError.Image = (System.Drawing.Image) (OfficePrinter.Properties.Resources.ErrorImage());
                toolStripMenuItemError.Name = StringTable.GetString(21406);
                toolStripMenuItemError.Size = new System.Drawing.Size(196, 178);
                toolStripMenuItemError.Text = MenuErrorText(StringTable.GetString(37002));
                toolStripMenuItemError.Click += new System.EventHandler(toolStripMenuItemError_Click);
                //
                // toolStripMenuItemUse
                //
                toolStripMenuItemUse.Enabled = false;
                toolStripMenuItemUse.Image = (System.Drawing.Image) (OfficePrinter.Properties.Resources.UseImage());
                toolStripMenuItemUse.Name = StringTable.GetString(21424);
                toolStripMenuItemUse.Size = new System.Drawing.Size(110, 179);
                toolStripMenuItemUse.Text = MenuUseText(StringTable.GetString(37054));
                toolStripMenuItemUse.Click += new System.EventHandler(toolStripMenuItemUse_Click);
                //
                // toolStripSeparator3
                //
                toolStripSeparator3.Name = StringTable.GetString(21442);
                // The separator gets a Name and Size like the items around it, but it is not
                // clickable and has no handler.
                toolStripSeparator3.Size = new System.Drawing.Size(74, 100);
                //
                // toolStripMenuItemType
                //
                toolStripMenuItemType.Image = (System.Drawing.Image) (OfficePrinter.Properties.Resources.TypeImage());
                // Type and FileName have no Enabled assignment, so they keep the default of true
                // and work as soon as the menu opens.
                toolStripMenuItemType.Name = StringTable.GetString(21460);
                toolStripMenuItemType.Size = new System.Drawing.Size(62, 229);
                toolStripMenuItemType.Text = MenuTypeText(StringTable.GetString(37106));
                toolStripMenuItemType.Click += new System.EventHandler(toolStripMenuItemType_Click);
                //
                // toolStripMenuItemFileName
                //
                toolStripMenuItemFileName.Image = (System.Drawing.Image) (OfficePrinter.Properties.Resources.FileNameImage());
                toolStripMenuItemFileName.Name = StringTable.GetString(21478);
                toolStripMenuItemFileName.Size = new System.Drawing.Size(201, 154);
                toolStripMenuItemFileName.Text = MenuFileNameText();
                toolStripMenuItemFileName.Click += new System.EventHandler(toolStripMenuItemFileName_Click);
                //
                // panelReceiptFunction
                //
                panelReceiptFunction.Anchor = 
                    ((System.Windows.Forms.AnchorStyles) (
                        ((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
                         | System.Windows.Forms.AnchorStyles.Right)));
                // Anchored Top, Bottom and Right but not Left, the panel stays at a fixed distance
                // from the form's right edge and stretches vertically. If the form grows 100 px
                // wider and 50 px taller, the panel moves 100 px right and gets 50 px taller, and
                // its width of 78 stays the same.
                panelReceiptFunction.Controls.Add(this.checkSubjectsBodyVisible);
                panelReceiptFunction.Controls.Add(this.buttonSetSubject);
                panelReceiptFunction.Controls.Add(this.tabControl1);
                panelReceiptFunction.Location = new System.Drawing.Point(681, 132);
                panelReceiptFunction.Name = StringTable.GetString(21564);
                panelReceiptFunction.Size = new System.Drawing.Size(78, 497);
                panelReceiptFunction.TabIndex = 115;
                //
                // checkSubjectsBodyVisible
                //
                checkSubjectsBodyVisible.Anchor = (System.Windows.Forms.AnchorStyles) (
                    (System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right));
                // Inside the panel, this box is anchored Bottom and Right, so it follows the
                // panel's lower-right corner as the panel stretches.
                checkSubjectsBodyVisible.AutoSize = true;
                checkSubjectsBodyVisible.Location = new System.Drawing.Point(89, 471);
                checkSubjectsBodyVisible.Name = StringTable.GetString(21582);
                checkSubjectsBodyVisible.Size = new System.Drawing.Size(150, 112);
                checkSubjectsBodyVisible.TabIndex = 95;
                checkSubjectsBodyVisible.Text = SubjectsBodyVisibleText();
                checkSubjectsBodyVisible.UseVisualStyleBackColor = true;
                // CheckedChanged is the only handler on this box. The box has no Checked
                // assignment, so it starts unchecked and the handler does not run during
                // construction.
                checkSubjectsBodyVisible.CheckedChanged += new System.EventHandler(checkSubjectsBodyVisible_CheckedChanged);
                //
                // buttonSetSubject
                //
                buttonSetSubject.Anchor = 
                    ((System.Windows.Forms.AnchorStyles) (
                        (System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
                // buttonSetSubject is anchored Bottom and Left inside the panel. It follows the
                // panel's bottom edge and keeps its left offset, while the check box above follows
                // the right edge.
                buttonSetSubject.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
                buttonSetSubject.Location = new System.Drawing.Point(116, 469);
                buttonSetSubject.Name = StringTable.GetString(21600);
                buttonSetSubject.Size = new System.Drawing.Size(193, 213);
                buttonSetSubject.TabIndex = 124;
                buttonSetSubject.Text = SetSubjectText();
                buttonSetSubject.UseVisualStyleBackColor = true;
                buttonSetSubject.Click += new System.EventHandler(buttonSetSubject_Click);
                //
                // tabControl1
                //
                tabControl1.Anchor = 
                    ((System.Windows.Forms.AnchorStyles) (
                        ((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
                           | System.Windows.Forms.AnchorStyles.Left)
                          | System.Windows.Forms.AnchorStyles.Right))));
                // Tabs appear in the order they are added, so TabPages index 0 is the receipt
                // page, 1 the barcode page, 2 the other-barcode page and 3 the make-file page.
                // Code that selects tabs by index depends on this order.
                tabControl1.Controls.Add(this.tabPageReceipt);
                tabControl1.Controls.Add(this.tabPageBarcode);
                tabControl1.Controls.Add(this.tabPageOtherBarcode);
                tabControl1.Controls.Add(this.tabPageOtherCodeMakeFile);
                tabControl1.Location = new System.Drawing.Point(193, 181);
                tabControl1.Name = StringTable.GetString(21686);
                tabControl1.SelectedIndex = 228;
                tabControl1.Size = new System.Drawing.Size(35, 463);
                tabControl1.TabIndex = 184;
                // Selected fires after a tab has become the current page, and it also fires when
                // code changes the selection.
                tabControl1.Selected += 
                    new System.Windows.Forms.TabControlEventHandler(tabControl1_Selected);
                //
                // tabPageReceipt
                //
                tabPageReceipt.Controls.Add(linkLabelHelp);
                // The link label, added on the line above, is the first child of the receipt page
                // and so sits frontmost within it. Each control added after it lies behind the
                // earlier ones wherever they overlap.
                tabPageReceipt.Controls.Add(numericUpDownWidthReceipt);
                tabPageReceipt.Controls.Add(labelNoEndMarker);
                tabPageReceipt.Controls.Add(receiptFunc);
                tabPageReceipt.Controls.Add(checkWidthFixedReceipt);
                tabPageReceipt.Controls.Add(label4);
                tabPageReceipt.Controls.Add(dividerString);
                tabPageReceipt.Controls.Add(labelDividerString);
                tabPageReceipt.Controls.Add(numericUpDownPosReceipt);
                tabPageReceipt.Controls.Add(labelNoReceiptFile);
                tabPageReceipt.Controls.Add(comboBoxReceiptFiles);
                tabPageReceipt.Controls.Add(buttonAddReceiptData);
                // A TabControl sizes and places its pages to fill its display area. This Location
                // and the Size below are replaced once the control lays out its pages.
                tabPageReceipt.Location = new System.Drawing.Point(26, 68);
                tabPageReceipt.Name = StringTable.GetString(21704);
                tabPageReceipt.Size = new System.Drawing.Size(45, 438);
                tabPageReceipt.TabIndex = 71;
                tabPageReceipt.Text = ReceiptPageText();
                // UseVisualStyleBackColor lets this page draw with the theme's tab background. The
                // other three pages instead set BackColor to SystemColors.Control.
                tabPageReceipt.UseVisualStyleBackColor = true;
                //
                // numericUpDownWidthReceipt
                //
                numericUpDownWidthReceipt.Location = new System.Drawing.Point(159, 209);
                numericUpDownWidthReceipt.Name = StringTable.GetString(21774);
                numericUpDownWidthReceipt.Size = new System.Drawing.Size(145, 208);
                numericUpDownWidthReceipt.TabIndex = 100;
                //
                // labelNoEndMarker
                //
                labelNoEndMarker.AutoSize = true;
                // The label's position is relative to the receipt page. With AutoSize on, its real
                // width comes from its text once layout resumes.
                labelNoEndMarker.Location = new System.Drawing.Point(156, 156);
                labelNoEndMarker.Name = StringTable.GetString(21792);
                labelNoEndMarker.Size = new System.Drawing.Size(160, 75);
                labelNoEndMarker.TabIndex = 145;
                labelNoEndMarker.Text = NoEndMarkerLabelText(StringTable.GetString(37174));
                //
                // receiptFunc
                //
                receiptFunc.Location = new System.Drawing.Point(233, 260);
                receiptFunc.Name = StringTable.GetString(21902);
                receiptFunc.Size = new System.Drawing.Size(72, 28);
                receiptFunc.TabIndex = 35;
                receiptFunc.Text = ReceiptFuncText();
                // Validating fires when focus leaves this box for a control that has
                // CausesValidation set. If the handler sets e.Cancel, focus stays in the box until
                // the text passes.
                receiptFunc.Validating += 
                    new System.ComponentModel.CancelEventHandler(receiptFunc_Validating);
                //
                // checkWidthFixedReceipt
                //
                checkWidthFixedReceipt.AutoSize = true;
                // Checked is set before the CheckedChanged handler is attached below, so the
                // initial tick does not run the handler. Any setup that handler performs for the
                // checked state does not happen during construction.
                checkWidthFixedReceipt.Checked = true;
                checkWidthFixedReceipt.CheckState = System.Windows.Forms.CheckState.Checked;
                checkWidthFixedReceipt.Location = new System.Drawing.Point(236, 144);
                checkWidthFixedReceipt.Name = StringTable.GetString(21920);
                checkWidthFixedReceipt.Size = new System.Drawing.Size(11, 241);
                checkWidthFixedReceipt.TabIndex = 153;
                checkWidthFixedReceipt.Text = WidthFixedReceiptText(StringTable.GetString(37266));
                checkWidthFixedReceipt.UseVisualStyleBackColor = true;
                checkWidthFixedReceipt.CheckedChanged += 
                    new System.EventHandler(checkWidthFixedReceipt_CheckedChanged);
                //
                // label4
                //
                label4.AutoSize = true;
                // This label sits on the receipt page like its neighbours. Its text comes from a
                // helper fed a looked-up string.
                label4.Location = new System.Drawing.Point(56, 136);
                label4.Name = StringTable.GetString(21938);
                label4.Size = new System.Drawing.Size(174, 89);
                label4.TabIndex = 195;
                label4.Text = Label4Text(StringTable.GetString(37318));
                //
                // dividerString
                //
                dividerString.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                // With DropDownList the user can only pick one of the three items, never type. No
                // SelectedIndex is assigned, so the box starts at -1 and shows nothing, and
                // SelectedItem is null until something is chosen.
                dividerString.FormattingEnabled = true;
                // The item order sets their indexes 0, 1 and 2. Code that reads SelectedIndex
                // relies on this order.
                dividerString.Items.AddRange(new object[] {
            DividerItem1(StringTable.GetString(37370)),
            DividerItem2(),
            DividerItem3()});
                dividerString.Location = new System.Drawing.Point(254, 226);
                dividerString.Name = StringTable.GetString(21956);
                dividerString.Size = new System.Drawing.Size(30, 65);
                dividerString.TabIndex = 33;
                // MouseHover fires once after the pointer rests on the box, so the hover handler
                // runs once per visit rather than on every mouse move.
                dividerString.MouseHover += 
                    new System.EventHandler(dividerString_MouseHover);
                //
                // labelDividerString
                //
                labelDividerString.AutoSize = true;
                // FlatStyle.Flat changes only how the label paints; a label takes no input either
                // way.
                labelDividerString.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                labelDividerString.Location = new System.Drawing.Point(62, 45);
                labelDividerString.Name = StringTable.GetString(21974);
                labelDividerString.Size = new System.Drawing.Size(186, 64);
                labelDividerString.TabIndex = 5;
                labelDividerString.Text = DividerStringLabelText(StringTable.GetString(37398));
                //
                // numericUpDownPosReceipt
                //
                numericUpDownPosReceipt.Location = new System.Drawing.Point(160, 250);
                // These four-int arrays use the Decimal(int[]) layout of low, middle and high 32
                // bits followed by a flags word, 0 here: positive, scale 0.
                numericUpDownPosReceipt.Maximum = new decimal(new int[] {
            100004,
            29,
            34,
            0});
                // Under the layout described above, an array {a, b, c, 0} means a + b·2^32 +
                // c·2^64. For example {5, 1, 0, 0} is 4,294,967,301. Any nonzero middle or high
                // word makes the number very large.
                numericUpDownPosReceipt.Minimum = new decimal(new int[] {
            235,
            216,
            184,
            0});
                numericUpDownPosReceipt.Name = StringTable.GetString(22060);
                numericUpDownPosReceipt.Size = new System.Drawing.Size(8, 169);
                numericUpDownPosReceipt.TabIndex = 220;
                // Value is assigned after Minimum and Maximum, inside the BeginInit bracket opened
                // at the top. It is therefore not checked against the range at this point and is
                // settled when EndInit runs near the bottom.
                numericUpDownPosReceipt.Value = new decimal(new int[] {
            17,
            87,
            157,
            0});
                //
                // labelNoReceiptFile
                //
                labelNoReceiptFile.AutoSize = true;
                // This label is also drawn flat. Its text comes from a helper fed a looked-up
                // string.
                labelNoReceiptFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                labelNoReceiptFile.Location = new System.Drawing.Point(86, 6);
                labelNoReceiptFile.Name = StringTable.GetString(22078);
                labelNoReceiptFile.Size = new System.Drawing.Size(153, 9);
                labelNoReceiptFile.TabIndex = 35;
                labelNoReceiptFile.Text = NoReceiptFileText(StringTable.GetString(37466));
                //
                // comboBoxReceiptFiles
                //
                comboBoxReceiptFiles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                // No items are added here, so the list of receipt files starts empty. With
                // DropDownList, nothing can be chosen until code fills Items.
                comboBoxReceiptFiles.FormattingEnabled = true;
                comboBoxReceiptFiles.Location = new System.Drawing.Point(12, 216);
                comboBoxReceiptFiles.Name = StringTable.GetString(22148);
                comboBoxReceiptFiles.Size = new System.Drawing.Size(158, 189);
                comboBoxReceiptFiles.TabIndex = 46;
                //
                // buttonAddReceiptData
                //
                buttonAddReceiptData.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
                // The image is aligned middle-left and the text middle-right, so the two sit side
                // by side instead of overlapping in the centre.
                buttonAddReceiptData.Image = (System.Drawing.Image) (OfficePrinter.Properties.Resources.AddReceiptDataImage());
                buttonAddReceiptData.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
                buttonAddReceiptData.Location = new System.Drawing.Point(80, 200);
                buttonAddReceiptData.Name = StringTable.GetString(22166);
                buttonAddReceiptData.Size = new System.Drawing.Size(191, 28);
                buttonAddReceiptData.TabIndex = 97;
                buttonAddReceiptData.Text = AddReceiptDataText(StringTable.GetString(37518));
                buttonAddReceiptData.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
                buttonAddReceiptData.UseVisualStyleBackColor = true;
                // The Click handler is the only one wired to this button.
                buttonAddReceiptData.Click += new System.EventHandler(buttonAddReceiptData_Click);
                //
                // tabPageBarcode
                //
                tabPageBarcode.BackColor = System.Drawing.SystemColors.Control;
                // The barcode page holds ten controls. Their Locations are relative to the page,
                // not the form.
                tabPageBarcode.Controls.Add(comboBoxTripleSeparator);
                tabPageBarcode.Controls.Add(comboBoxDoubleSeparator);
                tabPageBarcode.Controls.Add(comboBoxHyphenSeparator);
                tabPageBarcode.Controls.Add(labelHyphenSeparator);
                tabPageBarcode.Controls.Add(comboBoxBarcodes);
                tabPageBarcode.Controls.Add(labelBarcodes);
                tabPageBarcode.Controls.Add(comboBoxHyphenCount);
                tabPageBarcode.Controls.Add(labelLineFeed);
                tabPageBarcode.Controls.Add(labelSeparator);
                tabPageBarcode.Controls.Add(labelDeleteHyphen);
                tabPageBarcode.Location = new System.Drawing.Point(226, 215);
                tabPageBarcode.Name = StringTable.GetString(22184);
                // Padding(n) applies the same value to all four sides of the page.
                tabPageBarcode.Padding = new System.Windows.Forms.Padding(105);
                tabPageBarcode.Size = new System.Drawing.Size(242, 437);
                tabPageBarcode.TabIndex = 237;
                tabPageBarcode.Text = BarcodePageText();
                //
                // comboBoxTripleSeparator
                //
                comboBoxTripleSeparator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                // The six triple-separator items take indexes 0 to 5 in this order. Some are built
                // from looked-up strings and some only by their helper.
                comboBoxTripleSeparator.FormattingEnabled = true;
                comboBoxTripleSeparator.Items.AddRange(new object[] {
            TripleSeparatorItem1(),
            TripleSeparatorItem2(StringTable.GetString(37546)),
            TripleSeparatorItem3(StringTable.GetString(37614)),
            TripleSeparatorItem4(StringTable.GetString(37682)),
            TripleSeparatorItem5(),
            TripleSeparatorItem6()});
                comboBoxTripleSeparator.Location = new System.Drawing.Point(188, 188);
                comboBoxTripleSeparator.Name = StringTable.GetString(22406);
                comboBoxTripleSeparator.Size = new System.Drawing.Size(85, 6);
                comboBoxTripleSeparator.TabIndex = 13;
                //
                // comboBoxDoubleSeparator
                //
                comboBoxDoubleSeparator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBoxDoubleSeparator.FormattingEnabled = true;
                // The double-separator list also has six entries. As a DropDownList with no
                // SelectedIndex, it starts blank like the other fixed lists on this page.
                comboBoxDoubleSeparator.Items.AddRange(new object[] {
            DoubleSeparatorItem1(StringTable.GetString(37750)),
            DoubleSeparatorItem2(),
            DoubleSeparatorItem3(StringTable.GetString(37778)),
            DoubleSeparatorItem4(),
            DoubleSeparatorItem5(StringTable.GetString(37870)),
            DoubleSeparatorItem6(StringTable.GetString(37962))});
                comboBoxDoubleSeparator.Location = new System.Drawing.Point(100, 92);
                comboBoxDoubleSeparator.Name = StringTable.GetString(22724);
                comboBoxDoubleSeparator.Size = new System.Drawing.Size(155, 16);
                comboBoxDoubleSeparator.TabIndex = 249;
                //
                // comboBoxHyphenSeparator
                //
                comboBoxHyphenSeparator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBoxHyphenSeparator.FormattingEnabled = true;
                // The hyphen-separator list is given a single item, so index 0 is its only valid
                // selection.
                comboBoxHyphenSeparator.Items.AddRange(new object[] {
            HyphenSeparatorItem1()});
                comboBoxHyphenSeparator.Location = new System.Drawing.Point(129, 166);
                comboBoxHyphenSeparator.Name = StringTable.GetString(22742);
                comboBoxHyphenSeparator.Size = new System.Drawing.Size(198, 5);
                comboBoxHyphenSeparator.TabIndex = 167;
                //
                // labelHyphenSeparator
                //
                labelHyphenSeparator.AutoSize = true;
                // GrayText shows this label in the system's dimmed text colour, unlike the
                // ControlText used for labelBarcodes below.
                labelHyphenSeparator.ForeColor = System.Drawing.SystemColors.GrayText;
                labelHyphenSeparator.Location = new System.Drawing.Point(101, 229);
                labelHyphenSeparator.Name = StringTable.GetString(22760);
                labelHyphenSeparator.Size = new System.Drawing.Size(254, 133);
                labelHyphenSeparator.TabIndex = 246;
                labelHyphenSeparator.Text = HyphenSeparatorLabelText();
                //
                // comboBoxBarcodes
                //
                comboBoxBarcodes.FormattingEnabled = true;
                comboBoxBarcodes.Items.AddRange(new object[] {
            BarcodesItem1(),
            BarcodesItem2(),
            BarcodesItem3()});
                comboBoxBarcodes.Location = new System.Drawing.Point(80, 29);
                comboBoxBarcodes.Name = StringTable.GetString(22858);
                comboBoxBarcodes.Size = new System.Drawing.Size(73, 184);
                comboBoxBarcodes.TabIndex = 33;
                // Text is assigned before the TextChanged handler is attached on the next line, so
                // setting the initial text does not run that handler.
                comboBoxBarcodes.Text = BarcodesText();
                comboBoxBarcodes.TextChanged += new System.EventHandler(comboBoxBarcodes_TextChanged);
                comboBoxBarcodes.MouseHover += new System.EventHandler(comboBoxBarcodes_MouseHover);
                // Validating on this editable box is where typed text that is not one of the
                // listed items can be caught. Setting e.Cancel keeps focus in the box.
                comboBoxBarcodes.Validating += 
                    new System.ComponentModel.CancelEventHandler(comboBoxBarcodes_Validating);
                //
                // labelBarcodes
                //
                labelBarcodes.AutoSize = true;
                // ControlText is the default system text colour, written here explicitly.
                labelBarcodes.ForeColor = System.Drawing.SystemColors.ControlText;
                labelBarcodes.Location = new System.Drawing.Point(101, 68);
                labelBarcodes.Name = StringTable.GetString(22904);
                labelBarcodes.Size = new System.Drawing.Size(109, 69);
                labelBarcodes.TabIndex = 172;
                labelBarcodes.Text = BarcodesLabelText();
                //
                // comboBoxHyphenCount
                //
                comboBoxHyphenCount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                // The three hyphen-count items take indexes 0 to 2, and the list starts with no
                // selection.
                comboBoxHyphenCount.FormattingEnabled = true;
                comboBoxHyphenCount.Items.AddRange(new object[] {
            HyphenCountItem1(),
            HyphenCountItem2(),
            HyphenCountItem3(StringTable.GetString(38078))});
                comboBoxHyphenCount.Location = new System.Drawing.Point(60, 219);
                comboBoxHyphenCount.Name = StringTable.GetString(23030);
                comboBoxHyphenCount.Size = new System.Drawing.Size(236, 4);
                comboBoxHyphenCount.TabIndex = 185;
                //
                // labelLineFeed
                //
                labelLineFeed.AutoSize = true;
                // AutoSize on, so the stored Size is replaced by the text's preferred size during
                // layout.
                labelLineFeed.Location = new System.Drawing.Point(111, 109);
                labelLineFeed.Name = StringTable.GetString(23048);
                labelLineFeed.Size = new System.Drawing.Size(178, 177);
                labelLineFeed.TabIndex = 161;
                labelLineFeed.Text = LineFeedLabelText(StringTable.GetString(38106));
                //
                // labelSeparator
                //
                labelSeparator.AutoSize = true;
                labelSeparator.Location = new System.Drawing.Point(251, 59);
                labelSeparator.Name = StringTable.GetString(23118);
                labelSeparator.Size = new System.Drawing.Size(22, 143);
                labelSeparator.TabIndex = 2;
                labelSeparator.Text = SeparatorLabelText();
                //
                // labelDeleteHyphen
                //
                labelDeleteHyphen.AutoSize = true;
                labelDeleteHyphen.Location = new System.Drawing.Point(102, 133);
                labelDeleteHyphen.Name = StringTable.GetString(23136);
                labelDeleteHyphen.Size = new System.Drawing.Size(159, 83);
                labelDeleteHyphen.TabIndex = 82;
                labelDeleteHyphen.Text = DeleteHyphenLabelText();
                //
                // tabPageOtherBarcode
                //
                tabPageOtherBarcode.BackColor = System.Drawing.SystemColors.Control;
                // The other-barcode page holds thirteen controls, all with page-relative
                // positions.
                tabPageOtherBarcode.Controls.Add(comboBoxPriority);
                tabPageOtherBarcode.Controls.Add(labelOtherCodePriority);
                tabPageOtherBarcode.Controls.Add(textBoxOcrPattern);
                tabPageOtherBarcode.Controls.Add(comboBoxOcrPatternCount);
                tabPageOtherBarcode.Controls.Add(labelDateFormatPattern);
                tabPageOtherBarcode.Controls.Add(comboBoxDateFormatPattern);
                tabPageOtherBarcode.Controls.Add(comboBoxOtherBarcodePosition);
                tabPageOtherBarcode.Controls.Add(comboBoxOtherBarcode);
                tabPageOtherBarcode.Controls.Add(labelOtherCodePosition);
                tabPageOtherBarcode.Controls.Add(comboBoxOcrPatternIgnoreCharCount);
                tabPageOtherBarcode.Controls.Add(labelDateFormatPosition);
                tabPageOtherBarcode.Controls.Add(labelMultipleCharCount);
                tabPageOtherBarcode.Controls.Add(labelName);
                tabPageOtherBarcode.Location = new System.Drawing.Point(189, 90);
                tabPageOtherBarcode.Name = StringTable.GetString(23206);
                tabPageOtherBarcode.Padding = new System.Windows.Forms.Padding(164);
                tabPageOtherBarcode.Size = new System.Drawing.Size(81, 437);
                tabPageOtherBarcode.TabIndex = 226;
                tabPageOtherBarcode.Text = OtherBarcodePageText(StringTable.GetString(38158));
                //
                // comboBoxPriority
                //
                comboBoxPriority.FormattingEnabled = true;
                // Like comboBoxBarcodes, this combo box has no DropDownStyle and is editable. The
                // three items are suggestions, and any typed text reaches the TextChanged and
                // Validating handlers.
                comboBoxPriority.Items.AddRange(new object[] {
            PriorityItem1(),
            PriorityItem2(),
            PriorityItem3(StringTable.GetString(38210))});
                comboBoxPriority.Location = new System.Drawing.Point(54, 203);
                comboBoxPriority.Name = StringTable.GetString(23304);
                comboBoxPriority.Size = new System.Drawing.Size(141, 61);
                comboBoxPriority.TabIndex = 249;
                // The initial text is assigned before TextChanged is wired on the next line, so
                // the handler does not run for it.
                comboBoxPriority.Text = PriorityText();
                comboBoxPriority.TextChanged += new System.EventHandler(comboBoxPriority_TextChanged);
                comboBoxPriority.MouseHover += new System.EventHandler(comboBoxPriority_MouseHover);
                comboBoxPriority.Validating += 
                    new System.ComponentModel.CancelEventHandler(comboBoxPriority_Validating);
                //
                // labelOtherCodePriority
                //
                labelOtherCodePriority.AutoSize = true;
                labelOtherCodePriority.Location = new System.Drawing.Point(139, 42);
                labelOtherCodePriority.Name = StringTable.GetString(23350);
                labelOtherCodePriority.Size = new System.Drawing.Size(187, 98);
                labelOtherCodePriority.TabIndex = 44;
                labelOtherCodePriority.Text = OtherCodePriorityLabelText();
                //
                // textBoxOcrPattern
                //
                textBoxOcrPattern.Location = new System.Drawing.Point(143, 25);
                // Multiline lets the pattern text span several lines. Only a vertical scroll bar
                // is given, so with the default WordWrap long lines wrap rather than scroll
                // sideways.
                textBoxOcrPattern.Multiline = true;
                textBoxOcrPattern.Name = StringTable.GetString(23368);
                textBoxOcrPattern.ScrollBars = System.Windows.Forms.ScrollBars.Vertical;
                textBoxOcrPattern.Size = new System.Drawing.Size(69, 156);
                textBoxOcrPattern.TabIndex = 183;
                // TextChanged fires on every edit, while Validating, wired below, fires once when
                // focus leaves. The two handlers therefore see the pattern at different stages of
                // typing.
                textBoxOcrPattern.TextChanged += 
                    new System.EventHandler(textBoxOcrPattern_TextChanged);
                textBoxOcrPattern.MouseHover += new System.EventHandler(textBoxOcrPattern_MouseHover);
                textBoxOcrPattern.Validating += 
                    new System.ComponentModel.CancelEventHandler(textBoxOcrPattern_Validating);
                //
                // comboBoxOcrPatternCount
                //
                comboBoxOcrPatternCount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBoxOcrPatternCount.FormattingEnabled = true;
                // The five pattern-count items take indexes 0 to 4. No SelectedIndex is assigned,
                // so the list starts at -1.
                comboBoxOcrPatternCount.Items.AddRange(new object[] {
                OcrPatternCountItem1(StringTable.GetString(38238)),
                OcrPatternCountItem2(),
                OcrPatternCountItem3(),
                OcrPatternCountItem4(),
                OcrPatternCountItem5()});
                comboBoxOcrPatternCount.Location = new System.Drawing.Point(49, 21);
                comboBoxOcrPatternCount.Name = StringTable.GetString(23386);
                comboBoxOcrPatternCount.Size = new System.Drawing.Size(7, 186);
                comboBoxOcrPatternCount.TabIndex = 183;
                // SelectedIndexChanged fires when the user picks an item and also when code
                // assigns SelectedIndex. Adding items above does not raise it, so it does not run
                // during construction.
                comboBoxOcrPatternCount.SelectedIndexChanged += 
                    new System.EventHandler(comboBoxOcrPatternCount_SelectedIndexChanged);
                //
                // labelDateFormatPattern
                //
                labelDateFormatPattern.AutoSize = true;
                labelDateFormatPattern.Location = new System.Drawing.Point(187, 224);
                labelDateFormatPattern.Name = StringTable.GetString(23404);
                labelDateFormatPattern.Size = new System.Drawing.Size(165, 26);
                labelDateFormatPattern.TabIndex = 243;
                labelDateFormatPattern.Text = DateFormatPatternLabelText(StringTable.GetString(38266));
                //
                // comboBoxDateFormatPattern
                //
                comboBoxDateFormatPattern.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBoxDateFormatPattern.FormattingEnabled = true;
                // The four date-format items take indexes 0 to 3, and the list starts with no
                // selection.
                comboBoxDateFormatPattern.Items.AddRange(new object[] {
            DateFormatPatternItem1(StringTable.GetString(38334)),
            DateFormatPatternItem2(),
            DateFormatPatternItem3(StringTable.GetString(38362)),
            DateFormatPatternItem4()});
                comboBoxDateFormatPattern.Location = new System.Drawing.Point(123, 352);
                comboBoxDateFormatPattern.Name = StringTable.GetString(23422);
                comboBoxDateFormatPattern.Size = new System.Drawing.Size(111, 254);
                comboBoxDateFormatPattern.TabIndex = 29;
                //
                // comboBoxOtherBarcodePosition
                //
                comboBoxOtherBarcodePosition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBoxOtherBarcodePosition.FormattingEnabled = true;
                // The five position items take indexes 0 to 4 in this order.
                comboBoxOtherBarcodePosition.Items.AddRange(new object[] {
            OtherBarcodePositionItem1(),
            OtherBarcodePositionItem2(StringTable.GetString(38494)),
            OtherBarcodePositionItem3(StringTable.GetString(38546)),
            OtherBarcodePositionItem4(StringTable.GetString(38638)),
            OtherBarcodePositionItem5()});
                comboBoxOtherBarcodePosition.Location = new System.Drawing.Point(4, 303);
                comboBoxOtherBarcodePosition.Name = StringTable.GetString(23468);
                comboBoxOtherBarcodePosition.Size = new System.Drawing.Size(170, 36);
                comboBoxOtherBarcodePosition.TabIndex = 115;
                //
                // comboBoxOtherBarcode
                //
                comboBoxOtherBarcode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBoxOtherBarcode.FormattingEnabled = true;
                // A single item means index 0 is the only selection this list allows.
                comboBoxOtherBarcode.Items.AddRange(new object[] {
            OtherBarcodeItem1()});
                comboBoxOtherBarcode.Location = new System.Drawing.Point(196, 57);
                comboBoxOtherBarcode.Name = StringTable.GetString(23486);
                comboBoxOtherBarcode.Size = new System.Drawing.Size(121, 189);
                comboBoxOtherBarcode.TabIndex = 236;
                //
                // labelOtherCodePosition
                //
                labelOtherCodePosition.AutoSize = true;
                // Another dimmed GrayText label, matching labelHyphenSeparator on the barcode
                // page.
                labelOtherCodePosition.ForeColor = System.Drawing.SystemColors.GrayText;
                labelOtherCodePosition.Location = new System.Drawing.Point(32, 334);
                labelOtherCodePosition.Name = StringTable.GetString(23504);
                labelOtherCodePosition.Size = new System.Drawing.Size(220, 123);
                labelOtherCodePosition.TabIndex = 244;
                labelOtherCodePosition.Text = OtherCodePositionLabelText();
                //
                // comboBoxOcrPatternIgnoreCharCount
                //
                comboBoxOcrPatternIgnoreCharCount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBoxOcrPatternIgnoreCharCount.FormattingEnabled = true;
                // The three ignore-count items take indexes 0 to 2, and the list starts with no
                // selection.
                comboBoxOcrPatternIgnoreCharCount.Items.AddRange(new object[] {
            IgnoreCharCountItem1(),
            IgnoreCharCountItem2(StringTable.GetString(38730)),
            IgnoreCharCountItem3(StringTable.GetString(38758))});
                comboBoxOcrPatternIgnoreCharCount.Location = new System.Drawing.Point(128, 86);
                comboBoxOcrPatternIgnoreCharCount.Name = StringTable.GetString(23578);
                comboBoxOcrPatternIgnoreCharCount.Size = new System.Drawing.Size(39, 115);
                comboBoxOcrPatternIgnoreCharCount.TabIndex = 73;
                //
                // labelDateFormatPosition
                //
                labelDateFormatPosition.AutoSize = true;
                labelDateFormatPosition.Location = new System.Drawing.Point(11, 285);
                labelDateFormatPosition.Name = StringTable.GetString(23596);
                labelDateFormatPosition.Size = new System.Drawing.Size(241, 32);
                labelDateFormatPosition.TabIndex = 253;
                labelDateFormatPosition.Text = DateFormatPositionLabelText();
                //
                // labelMultipleCharCount
                //
                labelMultipleCharCount.AutoSize = true;
                labelMultipleCharCount.Location = new System.Drawing.Point(86, 86);
                labelMultipleCharCount.Name = StringTable.GetString(23614);
                labelMultipleCharCount.Size = new System.Drawing.Size(88, 205);
                labelMultipleCharCount.TabIndex = 34;
                labelMultipleCharCount.Text = MultipleCharCountLabelText(StringTable.GetString(38786));
                //
                // labelName
                //
                labelName.AutoSize = true;
                labelName.Location = new System.Drawing.Point(226, 194);
                labelName.Name = StringTable.GetString(23684);
                labelName.Size = new System.Drawing.Size(23, 234);
                labelName.TabIndex = 182;
                labelName.Text = NameLabelText();
                //
                // tabPageOtherCodeMakeFile
                //
                tabPageOtherCodeMakeFile.BackColor = System.Drawing.SystemColors.Control;
                // The make-file page holds just three controls: the page-count list, its label and
                // a check box.
                tabPageOtherCodeMakeFile.Controls.Add(comboBoxMaxPage);
                tabPageOtherCodeMakeFile.Controls.Add(labelMaxPage);
                tabPageOtherCodeMakeFile.Controls.Add(checkDirectMakeFile);
                tabPageOtherCodeMakeFile.Location = new System.Drawing.Point(223, 17);
                tabPageOtherCodeMakeFile.Name = StringTable.GetString(23754);
                tabPageOtherCodeMakeFile.Size = new System.Drawing.Size(189, 434);
                tabPageOtherCodeMakeFile.TabIndex = 86;
                tabPageOtherCodeMakeFile.Text = MakeFilePageText();
                //
                // comboBoxMaxPage
                //
                comboBoxMaxPage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                comboBoxMaxPage.FormattingEnabled = true;
                // The four max-page items take indexes 0 to 3, and the list starts with no
                // selection.
                comboBoxMaxPage.Items.AddRange(new object[] {
            MaxPageItem1(),
            MaxPageItem2(StringTable.GetString(38838)),
            MaxPageItem3(),
            MaxPageItem4()});
                comboBoxMaxPage.Location = new System.Drawing.Point(187, 118);
                comboBoxMaxPage.Name = StringTable.GetString(23772);
                comboBoxMaxPage.Size = new System.Drawing.Size(37, 76);
                comboBoxMaxPage.TabIndex = 124;
                //
                // labelMaxPage
                //
                labelMaxPage.AutoSize = true;
                labelMaxPage.Location = new System.Drawing.Point(218, 250);
                labelMaxPage.Name = StringTable.GetString(23790);
                labelMaxPage.Size = new System.Drawing.Size(190, 204);
                labelMaxPage.TabIndex = 247;
                labelMaxPage.Text = MaxPageLabelText();
                //
                // checkDirectMakeFile
                //
                checkDirectMakeFile.AutoSize = true;
                // This box starts ticked, with Checked and CheckState agreeing. No handler is
                // attached, so its state matters only where other code reads it.
                checkDirectMakeFile.Checked = true;
                checkDirectMakeFile.CheckState = System.Windows.Forms.CheckState.Checked;
                checkDirectMakeFile.Location = new System.Drawing.Point(37, 174);
                checkDirectMakeFile.Name = StringTable.GetString(23808);
                checkDirectMakeFile.Size = new System.Drawing.Size(252, 181);
                checkDirectMakeFile.TabIndex = 18;
                checkDirectMakeFile.Text = DirectMakeFileText();
                checkDirectMakeFile.UseVisualStyleBackColor = true;
                //
                // listViewContextMenu
                //
                listViewContextMenu.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            fileCopyToolStripMenuItem});
                // This menu holds a single item, the file-copy entry.
                listViewContextMenu.Name = StringTable.GetString(23826);
                listViewContextMenu.Size = new System.Drawing.Size(91, 230);
                //
                // fileCopyToolStripMenuItem
                //
                fileCopyToolStripMenuItem.Name = StringTable.GetString(23844);
                fileCopyToolStripMenuItem.Size = new System.Drawing.Size(139, 38);
                fileCopyToolStripMenuItem.Text = FileCopyMenuText(StringTable.GetString(38866));
                // The copy item's Click handler is its only event.
                fileCopyToolStripMenuItem.Click += new System.EventHandler(fileCopyToolStripMenuItem_Click);
                //
                // contextMenuStripLogBlock
                //
                contextMenuStripLogBlock.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            copyLogTextToolStripMenuItem,
            clearToolStripMenuItem});
                // The log menu holds two items, copy first and clear second.
                contextMenuStripLogBlock.Name = StringTable.GetString(23954);
                contextMenuStripLogBlock.Size = new System.Drawing.Size(29, 111);
                //
                // copyLogTextToolStripMenuItem
                //
                copyLogTextToolStripMenuItem.Name = StringTable.GetString(23972);
                copyLogTextToolStripMenuItem.Size = new System.Drawing.Size(224, 172);
                copyLogTextToolStripMenuItem.Text = CopyLogTextMenuText(StringTable.GetString(38958));
                // Each of the log menu's two items has its own Click handler.
                copyLogTextToolStripMenuItem.Click += new System.EventHandler(copyLogTextToolStripMenuItem_Click);
                //
                // clearToolStripMenuItem
                //
                clearToolStripMenuItem.Name = StringTable.GetString(23990);
                clearToolStripMenuItem.Size = new System.Drawing.Size(156, 10);
                clearToolStripMenuItem.Text = ClearMenuText();
                clearToolStripMenuItem.Click += new System.EventHandler(clearToolStripMenuItem_Click);
                //
                // openFileDialog1
                //
                openFileDialog1.FileName = OpenFileDialogFileName(StringTable.GetString(39026));
                //
                // contextMenuStripMakeFile
                //
                contextMenuStripMakeFile.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            outputMakeFileToolStripMenuItem,
            secondMakeFileToolStripMenuItem,
            thirdMakeFileToolStripMenuItem});
                // The make-file menu holds three items in the order output, second and third. Each
                // has its own Click handler below.
                contextMenuStripMakeFile.Name = StringTable.GetString(24100);
                contextMenuStripMakeFile.Size = new System.Drawing.Size(94, 115);
                //
                // outputMakeFileToolStripMenuItem
                //
                outputMakeFileToolStripMenuItem.Name = StringTable.GetString(24118);
                outputMakeFileToolStripMenuItem.Size = new System.Drawing.Size(241, 196);
                outputMakeFileToolStripMenuItem.Text = OutputMakeFileMenuText();
                outputMakeFileToolStripMenuItem.Click += new System.EventHandler(outputMakeFileToolStripMenuItem_Click);
                //
                // secondMakeFileToolStripMenuItem
                //
                secondMakeFileToolStripMenuItem.Name = StringTable.GetString(24136);
                secondMakeFileToolStripMenuItem.Size = new System.Drawing.Size(22, 112);
                secondMakeFileToolStripMenuItem.Text = SecondMakeFileMenuText();
                secondMakeFileToolStripMenuItem.Click += new System.EventHandler(secondMakeFileToolStripMenuItem_Click);
                //
                // thirdMakeFileToolStripMenuItem
                //
                thirdMakeFileToolStripMenuItem.Name = StringTable.GetString(24206);
                thirdMakeFileToolStripMenuItem.Size = new System.Drawing.Size(153, 244);
                thirdMakeFileToolStripMenuItem.Text = ThirdMakeFileMenuText(StringTable.GetString(39078));
                thirdMakeFileToolStripMenuItem.Click += new System.EventHandler(thirdMakeFileToolStripMenuItem_Click);
                //
                // labelDropArea
                //
                labelDropArea.AllowDrop = true;
                // AllowDrop must be true for the label to receive DragEnter and DragDrop. AutoSize
                // sizes it to its text and its 12 pt font.
                labelDropArea.AutoSize = true;
                labelDropArea.BackColor = System.Drawing.Color.White;
                // This label sets its own font: 12 in GraphicsUnit.Point, regular style, with the
                // family name from a helper. Because it has its own font, it does not follow the
                // form Font assigned near the end.
                labelDropArea.Font = new System.Drawing.Font(
                    DropAreaFontName(StringTable.GetString(39146)), 
                    12F, 
                    System.Drawing.FontStyle.Regular, 
                    System.Drawing.GraphicsUnit.Point, 
                    ((byte) (29)));
                // Dark gray text on a white background sets the drop area apart from the
                // surrounding controls.
                labelDropArea.ForeColor = System.Drawing.Color.DarkGray;
                labelDropArea.Location = new System.Drawing.Point(270, 333);
                labelDropArea.Name = StringTable.GetString(24276);
                labelDropArea.Size = new System.Drawing.Size(132, 166);
                labelDropArea.TabIndex = 163;
                labelDropArea.Text = DropAreaText(StringTable.GetString(39198));
                // Only DragEnter and DragDrop are wired here, with no DragOver. The effect chosen
                // in DragEnter therefore stays in force while the pointer moves over the label,
                // and the drop fires only if that effect is not None.
                labelDropArea.DragDrop += 
                    new System.Windows.Forms.DragEventHandler(labelDropArea_DragDrop);
                labelDropArea.DragEnter += 
                    new System.Windows.Forms.DragEventHandler(labelDropArea_DragEnter);
                //
                // buttonCreateMakeFile
                //
                buttonCreateMakeFile.FlatAppearance.BorderSize = 36;
                // FlatStyle.Flat is what makes the FlatAppearance border size on the line above
                // take effect. The button has no Text, so the image alone identifies it.
                buttonCreateMakeFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                buttonCreateMakeFile.Image = (System.Drawing.Image) (OfficePrinter.Properties.Resources.ActionImage());
                buttonCreateMakeFile.Location = new System.Drawing.Point(614, 151);
                buttonCreateMakeFile.Name = StringTable.GetString(24294);
                buttonCreateMakeFile.Size = new System.Drawing.Size(140, 214);
                buttonCreateMakeFile.TabIndex = 252;
                buttonCreateMakeFile.UseVisualStyleBackColor = true;
                buttonCreateMakeFile.Click += new System.EventHandler(buttonCreateMakeFile_Click);
                //
                // buttonClose
                //
                buttonClose.FlatAppearance.BorderSize = 52;
                buttonClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                // buttonClose uses the same ActionImage as buttonCreateMakeFile. The two are told
                // apart by position and by their Click handlers, not by their look.
                buttonClose.Image = (System.Drawing.Image) (OfficePrinter.Properties.Resources.ActionImage());
                buttonClose.Location = new System.Drawing.Point(197, 98);
                buttonClose.Name = StringTable.GetString(24312);
                buttonClose.Size = new System.Drawing.Size(216, 91);
                buttonClose.TabIndex = 249;
                buttonClose.UseVisualStyleBackColor = true;
                buttonClose.Click += new System.EventHandler(buttonClose_Click);
                //
                // buttonStop
                //
                buttonStop.Enabled = false;
                // buttonStop starts disabled (line above). Its Click handler cannot run until
                // other code enables the button.
                buttonStop.FlatAppearance.BorderSize = 134;
                buttonStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                buttonStop.Image = (System.Drawing.Image) (OfficePrinter.Properties.Resources.StopImage());
                // The image is at middle-left and the text at middle-right, the same arrangement
                // as buttonAddReceiptData.
                buttonStop.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
                buttonStop.Location = new System.Drawing.Point(151, 22);
                buttonStop.Name = StringTable.GetString(24330);
                buttonStop.Size = new System.Drawing.Size(231, 219);
                buttonStop.TabIndex = 201;
                buttonStop.Text = StopButtonText();
                buttonStop.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
                // UseVisualStyleBackColor is false on both flat buttons, so the theme does not
                // paint their background.
                buttonStop.UseVisualStyleBackColor = false;
                buttonStop.Click += new System.EventHandler(buttonStop_Click);
                //
                // buttonSelectFolder
                //
                buttonSelectFolder.Enabled = false;
                // buttonSelectFolder also starts disabled, so its Click handler waits on other
                // code to enable it.
                buttonSelectFolder.FlatAppearance.BorderSize = 137;
                buttonSelectFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                buttonSelectFolder.Image = (System.Drawing.Image) (OfficePrinter.Properties.Resources.FolderImage());
                buttonSelectFolder.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
                buttonSelectFolder.Location = new System.Drawing.Point(66, 31);
                buttonSelectFolder.Name = StringTable.GetString(24348);
                buttonSelectFolder.Size = new System.Drawing.Size(103, 9);
                buttonSelectFolder.TabIndex = 249;
                buttonSelectFolder.Text = SelectFolderButtonText(StringTable.GetString(39354));
                buttonSelectFolder.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
                buttonSelectFolder.UseVisualStyleBackColor = false;
                buttonSelectFolder.Click += new System.EventHandler(buttonSelectFolder_Click);
                //
                // linkLabelHelp
                //
                linkLabelHelp.AutoSize = true;
                // linkLabelHelp was placed on the receipt page, so this Location is relative to
                // that page, not the form.
                linkLabelHelp.Location = new System.Drawing.Point(182, 413);
                linkLabelHelp.Name = StringTable.GetString(24366);
                linkLabelHelp.Size = new System.Drawing.Size(140, 186);
                linkLabelHelp.TabIndex = 223;
                ((System.Windows.Forms.Label) (linkLabelHelp)).TabStop = true;
                // TabStop, set through the Label type on the line above, makes the link reachable
                // with the Tab key within the receipt page.
                linkLabelHelp.Text = HelpLinkText();
                // LinkClicked is raised by mouse clicks and by keyboard activation of the link.
                linkLabelHelp.LinkClicked += 
                    new System.Windows.Forms.LinkLabelLinkClickedEventHandler(linkLabelHelp_LinkClicked);
                //
                // pngViewerBarcode
                //
                pngViewerBarcode.SetImage(OfficePrinter.Properties.Resources.BarcodeImage());
                // Each of the eleven ImageButtons is configured the same way: an image through
                // SetImage, a position and size, a tooltip through SetToolTip and its own Click
                // handler. None of them is placed in a panel.
                pngViewerBarcode.Location = new System.Drawing.Point(333, 125);
                pngViewerBarcode.Name = StringTable.GetString(24476);
                pngViewerBarcode.Size = new System.Drawing.Size(215, 64);
                pngViewerBarcode.TabIndex = 231;
                pngViewerBarcode.SetToolTip(BarcodeViewerText());
                pngViewerBarcode.Click += new System.EventHandler(pngViewerBarcode_Click);
                //
                // pngViewerWorkProcess
                //
                pngViewerWorkProcess.SetImage(OfficePrinter.Properties.Resources.WorkProcessImage());
                // The tooltip text here comes from a helper fed a looked-up string. Some of the
                // other viewers use helpers that take no argument.
                pngViewerWorkProcess.Location = new System.Drawing.Point(747, 193);
                pngViewerWorkProcess.Name = StringTable.GetString(24546);
                pngViewerWorkProcess.Size = new System.Drawing.Size(215, 84);
                pngViewerWorkProcess.TabIndex = 214;
                pngViewerWorkProcess.SetToolTip(WorkProcessViewerText(StringTable.GetString(39382)));
                pngViewerWorkProcess.Click += new System.EventHandler(pngViewerWorkProcess_Click);
                //
                // pngViewerMisjudgment
                //
                pngViewerMisjudgment.SetImage(OfficePrinter.Properties.Resources.MisjudgmentImage());
                pngViewerMisjudgment.Location = new System.Drawing.Point(818, 213);
                pngViewerMisjudgment.Name = StringTable.GetString(24616);
                pngViewerMisjudgment.Size = new System.Drawing.Size(152, 18);
                pngViewerMisjudgment.TabIndex = 25;
                pngViewerMisjudgment.SetToolTip(MisjudgmentViewerText(StringTable.GetString(39434)));
                pngViewerMisjudgment.Click += new System.EventHandler(pngViewerMisjudgment_Click);
                //
                // pngViewerWatermark
                //
                pngViewerWatermark.SetImage(OfficePrinter.Properties.Resources.WatermarkImage());
                pngViewerWatermark.Location = new System.Drawing.Point(615, 29);
                pngViewerWatermark.Name = StringTable.GetString(24686);
                pngViewerWatermark.Size = new System.Drawing.Size(233, 2);
                pngViewerWatermark.TabIndex = 222;
                pngViewerWatermark.SetToolTip(WatermarkViewerText());
                pngViewerWatermark.Click += new System.EventHandler(pngViewerWatermark_Click);
                //
                // pngViewerSubjectsBody
                //
                pngViewerSubjectsBody.SetImage(OfficePrinter.Properties.Resources.UseImage());
                // This viewer's image comes from the same UseImage resource as
                // toolStripMenuItemUse. pngViewerMisjudgmentArrow and pngViewerGetCount likewise
                // use FileNameImage and TypeImage, the images of the list's FileName and Type menu
                // items.
                pngViewerSubjectsBody.Location = new System.Drawing.Point(681, 179);
                pngViewerSubjectsBody.Name = StringTable.GetString(24704);
                pngViewerSubjectsBody.Size = new System.Drawing.Size(203, 251);
                pngViewerSubjectsBody.TabIndex = 101;
                pngViewerSubjectsBody.SetToolTip(SubjectsBodyViewerText());
                pngViewerSubjectsBody.Click += new System.EventHandler(pngViewerSubjectsBody_Click);
                //
                // pngViewerMisjudgmentArrow
                //
                pngViewerMisjudgmentArrow.SetImage(OfficePrinter.Properties.Resources.FileNameImage());
                pngViewerMisjudgmentArrow.Location = new System.Drawing.Point(547, 189);
                pngViewerMisjudgmentArrow.Name = StringTable.GetString(24774);
                pngViewerMisjudgmentArrow.Size = new System.Drawing.Size(84, 157);
                pngViewerMisjudgmentArrow.TabIndex = 214;
                pngViewerMisjudgmentArrow.SetToolTip(MisjudgmentArrowViewerText());
                pngViewerMisjudgmentArrow.Click += new System.EventHandler(pngViewerMisjudgmentArrow_Click);
                //
                // pngViewerGetCount
                //
                pngViewerGetCount.SetImage(OfficePrinter.Properties.Resources.TypeImage());
                pngViewerGetCount.Location = new System.Drawing.Point(479, 113);
                pngViewerGetCount.Name = StringTable.GetString(24792);
                pngViewerGetCount.Size = new System.Drawing.Size(122, 230);
                pngViewerGetCount.TabIndex = 59;
                pngViewerGetCount.SetToolTip(GetCountViewerText(StringTable.GetString(39486)));
                pngViewerGetCount.Click += new System.EventHandler(pngViewerGetCount_Click);
                //
                // pngViewerFileMenu
                //
                pngViewerFileMenu.SetImage(OfficePrinter.Properties.Resources.FileMenuImage());
                pngViewerFileMenu.Location = new System.Drawing.Point(267, 132);
                pngViewerFileMenu.Name = StringTable.GetString(24810);
                pngViewerFileMenu.Size = new System.Drawing.Size(185, 158);
                pngViewerFileMenu.TabIndex = 149;
                pngViewerFileMenu.SetToolTip(FileMenuViewerText());
                pngViewerFileMenu.Click += new System.EventHandler(pngViewerFileMenu_Click);
                //
                // pngViewerSearchPath
                //
                pngViewerSearchPath.SetImage(OfficePrinter.Properties.Resources.SearchPathImage());
                pngViewerSearchPath.Location = new System.Drawing.Point(85, 16);
                pngViewerSearchPath.Name = StringTable.GetString(24828);
                pngViewerSearchPath.Size = new System.Drawing.Size(135, 243);
                pngViewerSearchPath.TabIndex = 233;
                pngViewerSearchPath.SetToolTip(SearchPathViewerText(StringTable.GetString(39538)));
                pngViewerSearchPath.Click += new System.EventHandler(pngViewerSearchPath_Click);
                //
                // pngViewerMisjudgment2
                //
                pngViewerMisjudgment2.SetImage(OfficePrinter.Properties.Resources.Misjudgment2Image());
                pngViewerMisjudgment2.Location = new System.Drawing.Point(108, 134);
                pngViewerMisjudgment2.Name = StringTable.GetString(24898);
                pngViewerMisjudgment2.Size = new System.Drawing.Size(86, 239);
                pngViewerMisjudgment2.TabIndex = 144;
                pngViewerMisjudgment2.SetToolTip(Misjudgment2ViewerText());
                pngViewerMisjudgment2.Click += new System.EventHandler(pngViewerMisjudgment2_Click);
                //
                // pngViewerUncertain
                //
                pngViewerUncertain.SetImage(OfficePrinter.Properties.Resources.UncertainImage());
                pngViewerUncertain.Location = new System.Drawing.Point(154, 158);
                pngViewerUncertain.Name = StringTable.GetString(24916);
                pngViewerUncertain.Size = new System.Drawing.Size(138, 220);
                pngViewerUncertain.TabIndex = 170;
                pngViewerUncertain.SetToolTip(UncertainViewerText(StringTable.GetString(39590)));
                pngViewerUncertain.Click += new System.EventHandler(pngViewerUncertain_Click);
                //
                // commandPanelUpdateFile
                //
                commandPanelUpdateFile.Location = new System.Drawing.Point(815, 177);
                // The four CommandPanels are given only a position, size, name and tab index here,
                // and each is added directly to the form below.
                commandPanelUpdateFile.Name = StringTable.GetString(24934);
                commandPanelUpdateFile.Size = new System.Drawing.Size(220, 219);
                commandPanelUpdateFile.TabIndex = 98;
                //
                // commandPanelRestoreFile
                //
                commandPanelRestoreFile.Location = new System.Drawing.Point(612, 109);
                commandPanelRestoreFile.Name = StringTable.GetString(24952);
                commandPanelRestoreFile.Size = new System.Drawing.Size(58, 126);
                commandPanelRestoreFile.TabIndex = 135;
                //
                // commandPanelRollback
                //
                commandPanelRollback.Location = new System.Drawing.Point(476, 92);
                commandPanelRollback.Name = StringTable.GetString(24970);
                commandPanelRollback.Size = new System.Drawing.Size(178, 215);
                commandPanelRollback.TabIndex = 189;
                //
                // commandPanelViewer
                //
                commandPanelViewer.Location = new System.Drawing.Point(229, 99);
                commandPanelViewer.Name = StringTable.GetString(24988);
                commandPanelViewer.Size = new System.Drawing.Size(75, 108);
                commandPanelViewer.TabIndex = 138;
                //
                // Main
                //
                this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
                this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
                // ClientSize is the area inside the border and title bar. MinimumSize limits the
                // whole window, borders included, so the smallest usable client area is smaller
                // than 600×404.
                this.ClientSize = new System.Drawing.Size(884, 608);
                // The form's Controls collection orders controls front to back: index 0 is
                // frontmost. labelDropArea, added first, is drawn above everything else, and each
                // later control lies behind the ones added before it wherever they overlap.
                this.Controls.Add(labelDropArea);
                this.Controls.Add(pngViewerBarcode);
                this.Controls.Add(pngViewerWorkProcess);
                this.Controls.Add(pngViewerMisjudgment);
                this.Controls.Add(pngViewerWatermark);
                this.Controls.Add(pngViewerSubjectsBody);
                this.Controls.Add(pngViewerMisjudgmentArrow);
                this.Controls.Add(pngViewerGetCount);
                this.Controls.Add(pngViewerFileMenu);
                this.Controls.Add(pngViewerSearchPath);
                this.Controls.Add(pngViewerMisjudgment2);
                this.Controls.Add(pngViewerUncertain);
                this.Controls.Add(commandPanelUpdateFile);
                this.Controls.Add(commandPanelRestoreFile);
                this.Controls.Add(commandPanelRollback);
                this.Controls.Add(commandPanelViewer);
                // panelReceiptFunction is added before listView1, so where the two overlap the
                // panel is drawn in front of the list.
                this.Controls.Add(panelReceiptFunction);
                this.Controls.Add(listView1);
                // The status strip docks to the bottom of the form, and the anchored controls then
                // keep their offsets within the space that remains.
                this.Controls.Add(statusStrip1);
                this.Controls.Add(panelSubjectsBody);
                this.Controls.Add(buttonCreateMakeFile);
                this.Controls.Add(buttonClose);
                this.Controls.Add(buttonStop);
                this.Controls.Add(buttonSelectFolder);
                // The form Font is passed on to every child that sets no font of its own;
                // labelDropArea is the only control here that sets one. The family name comes from
                // a helper fed a looked-up string.
                this.Font = new System.Drawing.Font(
                    FormFontName(StringTable.GetString(39642)), 
                    216.25F);
                // The icon is the only object read from resource manager b. Its key comes from
                // FormIconKey, and the result is cast to Icon.
                this.Icon = ((System.Drawing.Icon) 
                    (b.GetObject(FormIconKey(StringTable.GetString(39694)))));
                // MinimumSize stops the user from shrinking the window below this size. This also
                // limits how small the four-side-anchored list view can get.
                this.MinimumSize = new System.Drawing.Size(600, 404);
                this.Name = StringTable.GetString(25058);
                // CenterScreen centres the form on the display the first time it is shown.
                this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
                this.Text = FormTitleText(StringTable.GetString(39746));
                // FormClosing runs before FormClosed. If FormClosing sets e.Cancel, the form stays
                // open and FormClosed does not fire.
                this.FormClosing += 
                    new System.Windows.Forms.FormClosingEventHandler(Main_FormClosing);
                this.FormClosed += 
                    new System.Windows.Forms.FormClosedEventHandler(Main_FormClosed);
                // Load runs once, after this method has built everything and before the form first
                // appears. Setup that needs the finished controls belongs there.
                this.Load += new System.EventHandler(Main_Load);
                // Each container is resumed with ResumeLayout(false) and then given an explicit
                // PerformLayout. The menus and tabControl1 get only ResumeLayout(false), which
                // re-enables layout without forcing a pass.
                panelSubjectsBody.ResumeLayout(false);
                panelSubjectsBody.PerformLayout();
                statusStrip1.ResumeLayout(false);
                statusStrip1.PerformLayout();
                contextMenuStrip3.ResumeLayout(false);
                panelReceiptFunction.ResumeLayout(false);
                panelReceiptFunction.PerformLayout();
                tabControl1.ResumeLayout(false);
                tabPageReceipt.ResumeLayout(false);
                tabPageReceipt.PerformLayout();
                ((System.ComponentModel.ISupportInitialize) (numericUpDownWidthReceipt)).EndInit();
                ((System.ComponentModel.ISupportInitialize) (numericUpDownPosReceipt)).EndInit();
                // The two NumericUpDown EndInit calls on the lines above leave initialization mode
                // before the remaining tab pages resume. Their Value is settled within Minimum and
                // Maximum at that point.
                tabPageBarcode.ResumeLayout(false);
                tabPageBarcode.PerformLayout();
                tabPageOtherBarcode.ResumeLayout(false);
                tabPageOtherBarcode.PerformLayout();
                tabPageOtherCodeMakeFile.ResumeLayout(false);
                tabPageOtherCodeMakeFile.PerformLayout();
                listViewContextMenu.ResumeLayout(false);
                contextMenuStripLogBlock.ResumeLayout(false);
                contextMenuStripMakeFile.ResumeLayout(false);
                // The form is resumed last, after all of its children. Its final PerformLayout
                // applies anchoring, docking, AutoSize and font scaling to the whole control tree
                // in a single pass.
                this.ResumeLayout(false);
                this.PerformLayout();
            }
        }
    }
}
