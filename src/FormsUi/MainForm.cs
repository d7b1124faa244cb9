/*
 * Builds the whole main window in code: it creates the controls, sets their position, size, text
 * and images, wires their events, nests them into panels, tab pages and menus, and finally adds
 * the top-level pieces to the form itself. Nothing happens unless the string table reports entry
 * 2012 as available. Control names and many captions come from Resources2.StringTable ids and
 * MainForm's static text helpers, and images come from methods on
 * OfficePrinter.Properties.Resources. Layout is suspended on each container before configuration
 * and resumed in the same nesting at the end, so the window lays itself out once instead of after
 * every property change.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using System.Management;
using System.Text;
using OfficePrinter.Properties;
using System.Collections.Generic;
using System.ServiceModel;
using System.Windows.Forms.VisualStyles;
using Task = System.Threading.Tasks.Task;

namespace FormsUi
{
	public partial class MainForm : Form
	{
		/// <summary>
		/// Every control field that the form uses is assigned in this method, so code that reads
		/// those fields before it runs sees whatever they held before. The method works in three
		/// phases: construct all objects, configure each one and attach it to its parent, then
		/// resume layout from the innermost containers outward to the form.
		/// </summary>
		private void BuildLayout()
        {
            // The whole build sits behind this check. When IsAvailable returns false the method
            // creates no control, attaches no handler and leaves the form's properties as they
            // were, so any later access to these fields must allow for that outcome.
            if (Resources2.StringTable.IsAvailable(2012))
            {
                // The container is created first because the context menus and command panels
                // below receive it in their constructors. A ContextMenuStrip built with a
                // container adds itself to it, so disposing this one container later disposes
                // those components together.
                this.components = new System.ComponentModel.Container();
                // This manager reads resources embedded for the MainForm type. It is used only
                // once, near the end, to fetch the window icon by key.
                System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(MainForm));
                // Every field is instantiated before any property is set. This ordering lets later
                // steps cross-reference controls freely, for example giving lvDevices its
                // ContextMenuStrip or adding the tab pages to tabSettings, without worrying about
                // which object was declared first.
                this.chkDebugReports = new System.Windows.Forms.CheckBox();
                this.pnlDebug = new System.Windows.Forms.Panel();
                this.chkDebugging = new System.Windows.Forms.CheckBox();
                this.statusBar = new System.Windows.Forms.StatusStrip();
                this.progressBar = new System.Windows.Forms.ToolStripProgressBar();
                this.statusLabel = new System.Windows.Forms.ToolStripStatusLabel();
                this.lvDevices = new System.Windows.Forms.ListView();
                this.colSelect = new System.Windows.Forms.ColumnHeader();
                this.colModel = new System.Windows.Forms.ColumnHeader();
                this.colType = new System.Windows.Forms.ColumnHeader();
                this.colMac = new System.Windows.Forms.ColumnHeader();
                this.colIp = new System.Windows.Forms.ColumnHeader();
                this.colColor = new System.Windows.Forms.ColumnHeader();
                this.colScanner = new System.Windows.Forms.ColumnHeader();
                this.colNote = new System.Windows.Forms.ColumnHeader();
                // The three other context menus below take the same container, so their lifetime
                // is tied to the form's components in the same way as this one.
                this.ctxDevices = new System.Windows.Forms.ContextMenuStrip(this.components);
                this.miCreateUnique = new System.Windows.Forms.ToolStripMenuItem();
                this.miReleaseUnique = new System.Windows.Forms.ToolStripMenuItem();
                this.miViewFiles = new System.Windows.Forms.ToolStripMenuItem();
                this.miConnectDevices = new System.Windows.Forms.ToolStripMenuItem();
                this.miSeparator = new System.Windows.Forms.ToolStripSeparator();
                this.miDeleteData = new System.Windows.Forms.ToolStripMenuItem();
                this.miLoadFile = new System.Windows.Forms.ToolStripMenuItem();
                this.pnlSettings = new System.Windows.Forms.Panel();
                this.chkSendReport = new System.Windows.Forms.CheckBox();
                this.btnWeb = new System.Windows.Forms.Button();
                this.tabSettings = new System.Windows.Forms.TabControl();
                this.tpConnection = new System.Windows.Forms.TabPage();
                this.numRepeat = new System.Windows.Forms.NumericUpDown();
                this.lblLocalPort = new System.Windows.Forms.Label();
                this.txtUnicastPort = new System.Windows.Forms.TextBox();
                this.chkAvoidFirewall = new System.Windows.Forms.CheckBox();
                this.lblPollMode = new System.Windows.Forms.Label();
                this.cbBroadcast = new System.Windows.Forms.ComboBox();
                this.lblIps = new System.Windows.Forms.Label();
                this.numValue = new System.Windows.Forms.NumericUpDown();
                this.lblPort = new System.Windows.Forms.Label();
                this.cbRetries = new System.Windows.Forms.ComboBox();
                this.btnSnmpV3Settings = new System.Windows.Forms.Button();
                this.tpAgent = new System.Windows.Forms.TabPage();
                this.cbAgentMode = new System.Windows.Forms.ComboBox();
                this.cbSnmpObjects = new System.Windows.Forms.ComboBox();
                this.cbSnmp = new System.Windows.Forms.ComboBox();
                this.lblProtocols = new System.Windows.Forms.Label();
                this.cbIpSearch = new System.Windows.Forms.ComboBox();
                this.lblOids = new System.Windows.Forms.Label();
                this.cbScan = new System.Windows.Forms.ComboBox();
                this.lblObjects = new System.Windows.Forms.Label();
                this.lblScan = new System.Windows.Forms.Label();
                this.lblSnmpVersion = new System.Windows.Forms.Label();
                this.tpReceiptPrinters = new System.Windows.Forms.TabPage();
                this.cbJournal = new System.Windows.Forms.ComboBox();
                this.lblInterval = new System.Windows.Forms.Label();
                this.txtPath = new System.Windows.Forms.TextBox();
                this.cbPollDrivers = new System.Windows.Forms.ComboBox();
                this.lblPollDrivers = new System.Windows.Forms.Label();
                this.cbJournalMode = new System.Windows.Forms.ComboBox();
                this.cbSync = new System.Windows.Forms.ComboBox();
                this.cbRounding = new System.Windows.Forms.ComboBox();
                this.lblExpiry = new System.Windows.Forms.Label();
                this.cbDefaultValue = new System.Windows.Forms.ComboBox();
                this.lblPollDriverPrinter = new System.Windows.Forms.Label();
                this.lblSync = new System.Windows.Forms.Label();
                this.lblJournal = new System.Windows.Forms.Label();
                this.tpTerminal = new System.Windows.Forms.TabPage();
                this.cbTerminal = new System.Windows.Forms.ComboBox();
                this.lblTerminal = new System.Windows.Forms.Label();
                this.chkTerminalSend = new System.Windows.Forms.CheckBox();
                this.ctxList = new System.Windows.Forms.ContextMenuStrip(this.components);
                this.miOpenSource = new System.Windows.Forms.ToolStripMenuItem();
                this.ctxAddDevices = new System.Windows.Forms.ContextMenuStrip(this.components);
                this.miAddDevice = new System.Windows.Forms.ToolStripMenuItem();
                this.miProcedureList = new System.Windows.Forms.ToolStripMenuItem();
                // The three common dialogs do nothing until something calls ShowDialog on them. Of
                // the three, only openFileDialog gets a property in this method, an initial
                // FileName; the folder and save dialogs keep their defaults.
                this.openFileDialog = new System.Windows.Forms.OpenFileDialog();
                this.folderBrowserDialog = new System.Windows.Forms.FolderBrowserDialog();
                this.saveFileDialog = new System.Windows.Forms.SaveFileDialog();
                this.ctxHelp = new System.Windows.Forms.ContextMenuStrip(this.components);
                this.miCollectorGuide = new System.Windows.Forms.ToolStripMenuItem();
                this.miBackupServer = new System.Windows.Forms.ToolStripMenuItem();
                this.miOfflineInstall = new System.Windows.Forms.ToolStripMenuItem();
                this.lblInventory = new System.Windows.Forms.Label();
                this.btnInfo = new System.Windows.Forms.Button();
                this.btnLoader = new System.Windows.Forms.Button();
                this.btnSettings = new System.Windows.Forms.Button();
                this.btnStatus = new System.Windows.Forms.Button();
                this.lnkLocalPort = new System.Windows.Forms.LinkLabel();
                // ImageButton comes from the ImageControls library and is configured through its
                // SetImage and SetText methods further down rather than through Image and Text
                // properties.
                this.btnDecrypt = new ImageControls.ImageButton();
                this.btnGallery = new ImageControls.ImageButton();
                this.btnFile = new ImageControls.ImageButton();
                this.btnImitateStart = new ImageControls.ImageButton();
                this.btnUniquePrints = new ImageControls.ImageButton();
                this.btnSaveDevices = new ImageControls.ImageButton();
                this.btnViewCommands = new ImageControls.ImageButton();
                this.btnSetFormNumber = new ImageControls.ImageButton();
                this.btnAgent = new ImageControls.ImageButton();
                this.btnReview = new ImageControls.ImageButton();
                this.btnStart = new ImageControls.ImageButton();
                // The four command panels receive the shared container in their constructors.
                // Below they get only a location, name, size and tab index.
                this.cmdCheck = new FramedControls.CommandPanel(this.components);
                this.cmdTest = new FramedControls.CommandPanel(this.components);
                this.cmdCopy = new FramedControls.CommandPanel(this.components);
                this.cmdScanAsset = new FramedControls.CommandPanel(this.components);
                // Each container's layout is suspended before its children are added or resized,
                // so those changes queue up instead of triggering a layout pass each. Every
                // SuspendLayout here has a matching ResumeLayout in the closing block; a suspend
                // without its resume would leave that container never laying out its children.
                this.pnlDebug.SuspendLayout();
                this.statusBar.SuspendLayout();
                this.ctxDevices.SuspendLayout();
                this.pnlSettings.SuspendLayout();
                this.tabSettings.SuspendLayout();
                this.tpConnection.SuspendLayout();
                ((System.ComponentModel.ISupportInitialize)(this.numRepeat)).BeginInit();
                ((System.ComponentModel.ISupportInitialize)(this.numValue)).BeginInit();
                this.tpAgent.SuspendLayout();
                this.tpReceiptPrinters.SuspendLayout();
                this.tpTerminal.SuspendLayout();
                this.ctxList.SuspendLayout();
                this.ctxAddDevices.SuspendLayout();
                this.ctxHelp.SuspendLayout();
                // The form itself is suspended last and is resumed last, so its single layout pass
                // sees the finished state of every nested container.
                this.SuspendLayout();
                // 
                // chkDebugReports
                // 
                this.chkDebugReports.AutoSize = true;
                // Checked and CheckState are set together so the two-state box starts ticked with
                // both properties agreeing. No CheckedChanged handler is attached to this box in
                // this method.
                this.chkDebugReports.Checked = true;
                this.chkDebugReports.CheckState = System.Windows.Forms.CheckState.Checked;
                this.chkDebugReports.Location = new System.Drawing.Point(239, 229);
                // Control names come from string table entries instead of literals. Name is the
                // key used by lookups such as Controls.Find and the Controls string indexer, so
                // any code that finds a control by name depends on the entry returned here.
                this.chkDebugReports.Name = Resources2.StringTable.GetString(9072);
                this.chkDebugReports.Size = new System.Drawing.Size(183, 240);
                this.chkDebugReports.TabIndex = 179;
                // The caption comes from a static helper on MainForm; this one takes no string
                // table argument, unlike several helpers later on.
                this.chkDebugReports.Text = MainForm.DebugReportsText();
                this.chkDebugReports.UseVisualStyleBackColor = true;
                // 
                // pnlDebug
                // 
                this.pnlDebug.Controls.Add(this.chkDebugging);
                // Children of a panel are positioned relative to the panel's client area, so the
                // two check box locations are offsets inside pnlDebug, not form coordinates.
                this.pnlDebug.Controls.Add(this.chkDebugReports);
                this.pnlDebug.Location = new System.Drawing.Point(403, 220);
                this.pnlDebug.Name = Resources2.StringTable.GetString(9088);
                this.pnlDebug.Size = new System.Drawing.Size(45, 172);
                this.pnlDebug.TabIndex = 190;
                // 
                // chkDebugging
                // 
                this.chkDebugging.AutoSize = true;
                this.chkDebugging.Location = new System.Drawing.Point(164, 132);
                this.chkDebugging.Name = Resources2.StringTable.GetString(9104);
                this.chkDebugging.Size = new System.Drawing.Size(225, 178);
                this.chkDebugging.TabIndex = 165;
                this.chkDebugging.Text = MainForm.DebuggingText();
                this.chkDebugging.UseVisualStyleBackColor = true;
                // Checked is left at its default for this box, so it starts unticked, and the
                // handler is attached after all other properties, so nothing raises CheckedChanged
                // while the window is being built.
                this.chkDebugging.CheckedChanged += new System.EventHandler(this.chkDebugging_CheckedChanged);
                // 
                // statusBar
                // 
                this.statusBar.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.progressBar,
            this.statusLabel});
                // A StatusStrip docks to the bottom of its parent by default, so once docking
                // applies, its width and position follow the form's bottom edge rather than the
                // values set here.
                this.statusBar.Location = new System.Drawing.Point(50, 582);
                this.statusBar.Name = Resources2.StringTable.GetString(9172);
                this.statusBar.Size = new System.Drawing.Size(884, 139);
                this.statusBar.TabIndex = 236;
                // Status bar text is built by a helper that receives a string table entry as its
                // input, the same pattern used for many captions below.
                this.statusBar.Text = MainForm.StatusBarText(Resources2.StringTable.GetString(40480));
                // 
                // progressBar
                // 
                this.progressBar.Name = Resources2.StringTable.GetString(9188);
                this.progressBar.Size = new System.Drawing.Size(302, 246);
                // 
                // statusLabel
                // 
                this.statusLabel.Name = Resources2.StringTable.GetString(9256);
                this.statusLabel.Size = new System.Drawing.Size(249, 248);
                // The label sits after the progress bar in the AddRange above; strip items are
                // laid out left to right in collection order, so the progress bar comes first.
                this.statusLabel.Text = MainForm.StatusLabelText(Resources2.StringTable.GetString(40532));
                // 
                // lvDevices
                // 
                this.lvDevices.AllowDrop = true;
                // Anchoring to all four sides keeps the list's distance to every edge of the form
                // constant. For example, if the form grows 100 pixels wider and 50 taller, the
                // list grows by the same 100 and 50 pixels.
                this.lvDevices.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
                    | System.Windows.Forms.AnchorStyles.Left)
                    | System.Windows.Forms.AnchorStyles.Right)));
                // Column order sets the subitem order: subitem 0 of each row shows under
                // colSelect, subitem 1 under colModel, and so on through colNote at index 7.
                // Reordering this array changes which value appears under which heading.
                this.lvDevices.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] {
            this.colSelect,
            this.colModel,
            this.colType,
            this.colMac,
            this.colIp,
            this.colColor,
            this.colScanner,
            this.colNote});
                // Right-clicking the list opens ctxDevices, so the menu items configured below act
                // on whatever the list has selected at that moment.
                this.lvDevices.ContextMenuStrip = this.ctxDevices;
                // With FullRowSelect a click anywhere in a row selects the whole item, not only
                // its first column.
                this.lvDevices.FullRowSelect = true;
                this.lvDevices.Location = new System.Drawing.Point(57, 148);
                this.lvDevices.Name = Resources2.StringTable.GetString(9310);
                this.lvDevices.Size = new System.Drawing.Size(678, 497);
                this.lvDevices.TabIndex = 64;
                this.lvDevices.UseCompatibleStateImageBehavior = false;
                // Column headers and subitems are shown only in Details view; in the other views
                // the Columns collection above would not be displayed.
                this.lvDevices.View = System.Windows.Forms.View.Details;
                // ColumnClick fires when a header is clicked and reports the column index, which
                // matches the order in the Columns array above.
                this.lvDevices.ColumnClick += new System.Windows.Forms.ColumnClickEventHandler(this.lvDevices_ColumnClick);
                // ItemDrag fires when the user starts dragging an item out of the list; DragEnter
                // and DragOver must set the event's Effect to something other than None, or the
                // control will not raise DragDrop.
                this.lvDevices.ItemDrag += new System.Windows.Forms.ItemDragEventHandler(this.lvDevices_ItemDrag);
                this.lvDevices.SelectedIndexChanged += new System.EventHandler(this.lvDevices_SelectedIndexChanged);
                this.lvDevices.DragDrop += new System.Windows.Forms.DragEventHandler(this.lvDevices_DragDrop);
                this.lvDevices.DragEnter += new System.Windows.Forms.DragEventHandler(this.lvDevices_DragEnter);
                this.lvDevices.DragOver += new System.Windows.Forms.DragEventHandler(this.lvDevices_DragOver);
                this.lvDevices.DragLeave += new System.EventHandler(this.lvDevices_DragLeave);
                // KeyDown and MouseDoubleClick give keyboard and double-click access; the Resize
                // handler runs whenever anchoring changes the list's size.
                this.lvDevices.KeyDown += new System.Windows.Forms.KeyEventHandler(this.lvDevices_KeyDown);
                this.lvDevices.MouseDoubleClick += new System.Windows.Forms.MouseEventHandler(this.lvDevices_MouseDoubleClick);
                this.lvDevices.Resize += new System.EventHandler(this.lvDevices_Resize);
                // 
                // colSelect
                // 
                this.colSelect.Text = MainForm.ColumnSelectText(Resources2.StringTable.GetString(40584));
                // Column widths are in pixels. Columns that get no width here (colType, colIp,
                // colColor and colScanner) keep ColumnHeader's default width of 60.
                this.colSelect.Width = 99;
                // 
                // colModel
                // 
                this.colModel.Text = MainForm.ColumnModelText(Resources2.StringTable.GetString(40636));
                this.colModel.Width = 250;
                // 
                // colType
                // 
                this.colType.Text = MainForm.ColumnTypeText(Resources2.StringTable.GetString(40664));
                // 
                // colMac
                // 
                this.colMac.Text = MainForm.ColumnMacText(Resources2.StringTable.GetString(40692));
                this.colMac.Width = 219;
                // 
                // colIp
                // 
                this.colIp.Text = MainForm.ColumnIpText();
                // 
                // colColor
                // 
                this.colColor.Text = MainForm.ColumnColorText();
                // 
                // colScanner
                // 
                this.colScanner.Text = MainForm.ColumnScannerText();
                // 
                // colNote
                // 
                this.colNote.Text = MainForm.ColumnNoteText();
                this.colNote.Width = 222;
                // 
                // ctxDevices
                // 
                this.ctxDevices.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.miCreateUnique,
            this.miReleaseUnique,
            this.miViewFiles,
            this.miConnectDevices,
            this.miSeparator,
            this.miDeleteData,
            this.miLoadFile});
                // Items appear top to bottom in the order of the AddRange array, with the
                // separator dividing the first four entries from the delete and load entries.
                this.ctxDevices.Name = Resources2.StringTable.GetString(9394);
                this.ctxDevices.Size = new System.Drawing.Size(155, 251);
                // 
                // miCreateUnique
                // 
                this.miCreateUnique.Enabled = false;
                // The first four entries start disabled, while miDeleteData and miLoadFile keep
                // the default Enabled state, so only those two are clickable until something
                // enables the others.
                this.miCreateUnique.Image = ((System.Drawing.Image)(OfficePrinter.Properties.Resources.ImageCreateUnique()));
                this.miCreateUnique.Name = Resources2.StringTable.GetString(9502);
                this.miCreateUnique.Size = new System.Drawing.Size(204, 210);
                this.miCreateUnique.Text = MainForm.CreateUniqueText();
                this.miCreateUnique.Click += new System.EventHandler(this.miCreateUnique_Click);
                // 
                // miReleaseUnique
                // 
                this.miReleaseUnique.Enabled = false;
                this.miReleaseUnique.Image = ((System.Drawing.Image)(OfficePrinter.Properties.Resources.ImageReleaseUnique()));
                this.miReleaseUnique.Name = Resources2.StringTable.GetString(9518);
                this.miReleaseUnique.Size = new System.Drawing.Size(169, 25);
                this.miReleaseUnique.Text = MainForm.ReleaseUniqueText();
                this.miReleaseUnique.Click += new System.EventHandler(this.miReleaseUnique_Click);
                // 
                // miViewFiles
                // 
                this.miViewFiles.Enabled = false;
                this.miViewFiles.Image = ((System.Drawing.Image)(OfficePrinter.Properties.Resources.ImageViewFiles()));
                this.miViewFiles.Name = Resources2.StringTable.GetString(21406);
                this.miViewFiles.Size = new System.Drawing.Size(89, 95);
                this.miViewFiles.Text = MainForm.ViewFilesText();
                this.miViewFiles.Click += new System.EventHandler(this.miViewFiles_Click);
                // 
                // miConnectDevices
                // 
                this.miConnectDevices.Enabled = false;
                // The global:: prefix resolves the same Resources class from the root namespace;
                // it returns the same kind of Image as the unprefixed calls above.
                this.miConnectDevices.Image = global::OfficePrinter.Properties.Resources.ImageConnectDevices();
                this.miConnectDevices.Name = Resources2.StringTable.GetString(21424);
                this.miConnectDevices.Size = new System.Drawing.Size(13, 111);
                this.miConnectDevices.Text = MainForm.ConnectDevicesText(Resources2.StringTable.GetString(40744));
                this.miConnectDevices.Click += new System.EventHandler(this.miConnectDevices_Click);
                // 
                // miSeparator
                // 
                this.miSeparator.Name = Resources2.StringTable.GetString(21442);
                // The separator has no Click handler; it only draws a divider line between item
                // groups.
                this.miSeparator.Size = new System.Drawing.Size(145, 71);
                // 
                // miDeleteData
                // 
                this.miDeleteData.Image = ((System.Drawing.Image)(OfficePrinter.Properties.Resources.ImageDelete()));
                // The delete entry gets an image and a handler but no Enabled assignment, so it is
                // active from the start.
                this.miDeleteData.Name = Resources2.StringTable.GetString(21460);
                this.miDeleteData.Size = new System.Drawing.Size(11, 33);
                this.miDeleteData.Text = MainForm.DeleteDataText(Resources2.StringTable.GetString(40796));
                this.miDeleteData.Click += new System.EventHandler(this.miDeleteData_Click);
                // 
                // miLoadFile
                // 
                this.miLoadFile.Image = global::OfficePrinter.Properties.Resources.ImageLoadFile();
                this.miLoadFile.Name = Resources2.StringTable.GetString(21478);
                this.miLoadFile.Size = new System.Drawing.Size(243, 59);
                this.miLoadFile.Text = MainForm.LoadFileText(Resources2.StringTable.GetString(40864));
                this.miLoadFile.Click += new System.EventHandler(this.miLoadFile_Click);
                // 
                // pnlSettings
                // 
                this.pnlSettings.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
                    | System.Windows.Forms.AnchorStyles.Right)));
                // The settings panel holds the report check box, the web button and the tab
                // control; their locations below are relative to the panel.
                this.pnlSettings.Controls.Add(this.chkSendReport);
                this.pnlSettings.Controls.Add(this.btnWeb);
                this.pnlSettings.Controls.Add(this.tabSettings);
                // Anchored top, bottom and right but not left, the panel keeps its width, stays
                // glued to the form's right edge and stretches vertically when the form is
                // resized.
                this.pnlSettings.Location = new System.Drawing.Point(682, 197);
                this.pnlSettings.Name = Resources2.StringTable.GetString(21564);
                this.pnlSettings.Size = new System.Drawing.Size(140, 497);
                this.pnlSettings.TabIndex = 247;
                // 
                // chkSendReport
                // 
                this.chkSendReport.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
                // Anchored bottom and right inside the panel, the check box stays in the panel's
                // lower-right corner as the panel stretches taller.
                this.chkSendReport.AutoSize = true;
                this.chkSendReport.Location = new System.Drawing.Point(154, 475);
                this.chkSendReport.Name = Resources2.StringTable.GetString(21582);
                this.chkSendReport.Size = new System.Drawing.Size(235, 191);
                this.chkSendReport.TabIndex = 183;
                this.chkSendReport.Text = MainForm.SendReportText(Resources2.StringTable.GetString(40932));
                this.chkSendReport.UseVisualStyleBackColor = true;
                // Checked is left at its default here and the handler is attached last, so
                // building the form does not raise CheckedChanged.
                this.chkSendReport.CheckedChanged += new System.EventHandler(this.chkSendReport_CheckedChanged);
                // 
                // btnWeb
                // 
                this.btnWeb.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
                this.btnWeb.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
                // Anchored bottom and left, the button stays in the panel's lower-left corner
                // while the tab control above it stretches.
                this.btnWeb.Location = new System.Drawing.Point(32, 469);
                this.btnWeb.Name = Resources2.StringTable.GetString(21600);
                this.btnWeb.Size = new System.Drawing.Size(149, 237);
                this.btnWeb.TabIndex = 74;
                this.btnWeb.Text = MainForm.WebButtonText();
                this.btnWeb.UseVisualStyleBackColor = true;
                this.btnWeb.Click += new System.EventHandler(this.btnWeb_Click);
                // 
                // tabSettings
                // 
                this.tabSettings.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
                    | System.Windows.Forms.AnchorStyles.Left)
                    | System.Windows.Forms.AnchorStyles.Right)));
                // Pages appear as tabs in the order they are added: connection, agent, receipt
                // printers, then terminal.
                this.tabSettings.Controls.Add(this.tpConnection);
                this.tabSettings.Controls.Add(this.tpAgent);
                this.tabSettings.Controls.Add(this.tpReceiptPrinters);
                this.tabSettings.Controls.Add(this.tpTerminal);
                this.tabSettings.Location = new System.Drawing.Point(195, 200);
                this.tabSettings.Name = Resources2.StringTable.GetString(21686);
                this.tabSettings.SelectedIndex = 165;
                this.tabSettings.Size = new System.Drawing.Size(70, 463);
                this.tabSettings.TabIndex = 217;
                // The Selected handler is attached after SelectedIndex is assigned, so that
                // initial assignment cannot raise it during construction.
                this.tabSettings.Selected += new System.Windows.Forms.TabControlEventHandler(this.tabSettings_Selected);
                // 
                // tpConnection
                // 
                this.tpConnection.Controls.Add(this.lnkLocalPort);
                this.tpConnection.Controls.Add(this.numRepeat);
                this.tpConnection.Controls.Add(this.lblLocalPort);
                this.tpConnection.Controls.Add(this.txtUnicastPort);
                this.tpConnection.Controls.Add(this.chkAvoidFirewall);
                this.tpConnection.Controls.Add(this.lblPollMode);
                this.tpConnection.Controls.Add(this.cbBroadcast);
                this.tpConnection.Controls.Add(this.lblIps);
                this.tpConnection.Controls.Add(this.numValue);
                this.tpConnection.Controls.Add(this.lblPort);
                this.tpConnection.Controls.Add(this.cbRetries);
                this.tpConnection.Controls.Add(this.btnSnmpV3Settings);
                this.tpConnection.Location = new System.Drawing.Point(95, 194);
                this.tpConnection.Name = Resources2.StringTable.GetString(21704);
                this.tpConnection.Size = new System.Drawing.Size(17, 434);
                this.tpConnection.TabIndex = 141;
                this.tpConnection.Text = MainForm.ConnectionTabText();
                this.tpConnection.UseVisualStyleBackColor = true;
                // 
                // numRepeat
                // 
                this.numRepeat.Location = new System.Drawing.Point(125, 136);
                this.numRepeat.Name = Resources2.StringTable.GetString(21774);
                this.numRepeat.Size = new System.Drawing.Size(105, 177);
                this.numRepeat.TabIndex = 47;
                // 
                // lblLocalPort
                // 
                this.lblLocalPort.AutoSize = true;
                this.lblLocalPort.Location = new System.Drawing.Point(115, 247);
                this.lblLocalPort.Name = Resources2.StringTable.GetString(21792);
                this.lblLocalPort.Size = new System.Drawing.Size(13, 215);
                this.lblLocalPort.TabIndex = 157;
                this.lblLocalPort.Text = MainForm.LocalPortLabelText(Resources2.StringTable.GetString(40984));
                // 
                // txtUnicastPort
                // 
                this.txtUnicastPort.Location = new System.Drawing.Point(110, 259);
                this.txtUnicastPort.Name = Resources2.StringTable.GetString(21902);
                // A single-line TextBox sizes its height from its font, so only the width given
                // here takes effect for this box.
                this.txtUnicastPort.Size = new System.Drawing.Size(230, 2);
                this.txtUnicastPort.TabIndex = 4;
                this.txtUnicastPort.Text = MainForm.UnicastPortText();
                // Validating is raised when focus leaves the box; a handler that sets the event's
                // Cancel to true keeps focus in the box until its text is accepted.
                this.txtUnicastPort.Validating += new System.ComponentModel.CancelEventHandler(this.txtUnicastPort_Validating);
                // 
                // chkAvoidFirewall
                // 
                this.chkAvoidFirewall.AutoSize = true;
                // The box is set to checked before its CheckedChanged handler is attached, so the
                // initial tick does not fire the handler.
                this.chkAvoidFirewall.Checked = true;
                this.chkAvoidFirewall.CheckState = System.Windows.Forms.CheckState.Checked;
                this.chkAvoidFirewall.Location = new System.Drawing.Point(241, 248);
                this.chkAvoidFirewall.Name = Resources2.StringTable.GetString(21920);
                this.chkAvoidFirewall.Size = new System.Drawing.Size(161, 202);
                this.chkAvoidFirewall.TabIndex = 32;
                this.chkAvoidFirewall.Text = MainForm.AvoidFirewallText();
                this.chkAvoidFirewall.UseVisualStyleBackColor = true;
                this.chkAvoidFirewall.CheckedChanged += new System.EventHandler(this.chkAvoidFirewall_CheckedChanged);
                // 
                // lblPollMode
                // 
                this.lblPollMode.AutoSize = true;
                this.lblPollMode.Location = new System.Drawing.Point(37, 205);
                this.lblPollMode.Name = Resources2.StringTable.GetString(21938);
                this.lblPollMode.Size = new System.Drawing.Size(126, 101);
                this.lblPollMode.TabIndex = 219;
                this.lblPollMode.Text = MainForm.PollModeLabelText();
                // 
                // cbBroadcast
                // 
                this.cbBroadcast.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                // DropDownList restricts the box to the listed entries, with no typing. No
                // SelectedIndex is assigned here, so it shows nothing selected until code picks an
                // entry.
                this.cbBroadcast.FormattingEnabled = true;
                // Entry order fixes SelectedIndex: the first helper's text is index 0, the second
                // 1, the third 2.
                this.cbBroadcast.Items.AddRange(new object[] {
            MainForm.BroadcastItem1(),
            MainForm.BroadcastItem2(),
            MainForm.BroadcastItem3(Resources2.StringTable.GetString(41076))});
                this.cbBroadcast.Location = new System.Drawing.Point(61, 98);
                this.cbBroadcast.Name = Resources2.StringTable.GetString(21956);
                this.cbBroadcast.Size = new System.Drawing.Size(11, 3);
                this.cbBroadcast.TabIndex = 124;
                // MouseHover fires after the pointer rests over the box; it is the only event
                // wired for this combo box.
                this.cbBroadcast.MouseHover += new System.EventHandler(this.cbBroadcast_MouseHover);
                // 
                // lblIps
                // 
                this.lblIps.AutoSize = true;
                // Flat style draws the label without the system visual style.
                this.lblIps.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                this.lblIps.Location = new System.Drawing.Point(14, 107);
                this.lblIps.Name = Resources2.StringTable.GetString(21974);
                this.lblIps.Size = new System.Drawing.Size(29, 113);
                this.lblIps.TabIndex = 131;
                this.lblIps.Text = MainForm.IpsLabelText();
                // 
                // numValue
                // 
                this.numValue.Location = new System.Drawing.Point(14, 137);
                // The decimal constructor takes four ints: the low, middle and high 32 bits of a
                // 96-bit integer, then a flags word holding sign and scale. A flags value of 0
                // means a positive whole number, so {5,0,0,0} is 5 and {1,1,0,0} is 4294967297.
                this.numValue.Maximum = new decimal(new int[] {
            100003,
            192,
            136,
            0});
                // Minimum uses the same four-int layout. Because BeginInit is in effect, Minimum
                // and Maximum can be assigned in either order without the control raising a range
                // error part way through.
                this.numValue.Minimum = new decimal(new int[] {
            172,
            86,
            45,
            0});
                this.numValue.Name = Resources2.StringTable.GetString(22060);
                this.numValue.Size = new System.Drawing.Size(68, 179);
                this.numValue.TabIndex = 248;
                // While BeginInit is in effect, Value is stored without range checking; EndInit
                // near the end then brings Value within Minimum through Maximum. For example, a
                // stored 150 with a Maximum of 100 would end as 100.
                this.numValue.Value = new decimal(new int[] {
            76,
            209,
            24,
            0});
                // 
                // lblPort
                // 
                this.lblPort.AutoSize = true;
                this.lblPort.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                this.lblPort.Location = new System.Drawing.Point(195, 93);
                this.lblPort.Name = Resources2.StringTable.GetString(22078);
                this.lblPort.Size = new System.Drawing.Size(99, 155);
                this.lblPort.TabIndex = 52;
                // The port label's text is built from a string table entry through its helper,
                // like the local port label above.
                this.lblPort.Text = MainForm.PortLabelText(Resources2.StringTable.GetString(41128));
                // 
                // cbRetries
                // 
                this.cbRetries.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                // The retry box is a pick-only list, but no items are added to it in this method,
                // so it is empty when the build finishes.
                this.cbRetries.FormattingEnabled = true;
                this.cbRetries.Location = new System.Drawing.Point(201, 152);
                this.cbRetries.Name = Resources2.StringTable.GetString(22148);
                this.cbRetries.Size = new System.Drawing.Size(186, 171);
                this.cbRetries.TabIndex = 204;
                // 
                // btnSnmpV3Settings
                // 
                this.btnSnmpV3Settings.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
                // With the image aligned middle-left and the text middle-right, the picture and
                // caption sit at opposite ends of the button instead of overlapping in the centre.
                this.btnSnmpV3Settings.Image = ((System.Drawing.Image)(OfficePrinter.Properties.Resources.ImageSnmpSettings()));
                this.btnSnmpV3Settings.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
                this.btnSnmpV3Settings.Location = new System.Drawing.Point(155, 242);
                this.btnSnmpV3Settings.Name = Resources2.StringTable.GetString(22166);
                this.btnSnmpV3Settings.Size = new System.Drawing.Size(143, 124);
                this.btnSnmpV3Settings.TabIndex = 228;
                this.btnSnmpV3Settings.Text = MainForm.SnmpV3ButtonText();
                this.btnSnmpV3Settings.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
                this.btnSnmpV3Settings.UseVisualStyleBackColor = true;
                // The SNMP v3 button is always enabled here, unlike btnSettings and btnStatus
                // further down.
                this.btnSnmpV3Settings.Click += new System.EventHandler(this.btnSnmpV3Settings_Click);
                // 
                // tpAgent
                // 
                this.tpAgent.BackColor = System.Drawing.SystemColors.Control;
                // Ten controls go on the agent page; their locations below are relative to
                // tpAgent.
                this.tpAgent.Controls.Add(this.cbAgentMode);
                this.tpAgent.Controls.Add(this.cbSnmpObjects);
                this.tpAgent.Controls.Add(this.cbSnmp);
                this.tpAgent.Controls.Add(this.lblProtocols);
                this.tpAgent.Controls.Add(this.cbIpSearch);
                this.tpAgent.Controls.Add(this.lblOids);
                this.tpAgent.Controls.Add(this.cbScan);
                this.tpAgent.Controls.Add(this.lblObjects);
                this.tpAgent.Controls.Add(this.lblScan);
                this.tpAgent.Controls.Add(this.lblSnmpVersion);
                this.tpAgent.Location = new System.Drawing.Point(147, 94);
                this.tpAgent.Name = Resources2.StringTable.GetString(22184);
                // Padding insets the page's client area for docked or auto-laid children; it does
                // not move children that are placed by Location alone.
                this.tpAgent.Padding = new System.Windows.Forms.Padding(6);
                this.tpAgent.Size = new System.Drawing.Size(104, 435);
                this.tpAgent.TabIndex = 225;
                this.tpAgent.Text = MainForm.AgentTabText();
                // 
                // cbAgentMode
                // 
                this.cbAgentMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.cbAgentMode.FormattingEnabled = true;
                // Six entries, index 0 to 5 in this order; only the fifth takes a string table
                // entry.
                this.cbAgentMode.Items.AddRange(new object[] {
            MainForm.AgentModeItem1(),
            MainForm.AgentModeItem2(),
            MainForm.AgentModeItem3(),
            MainForm.AgentModeItem4(),
            MainForm.AgentModeItem5(Resources2.StringTable.GetString(41180)),
            MainForm.AgentModeItem6()});
                this.cbAgentMode.Location = new System.Drawing.Point(166, 151);
                this.cbAgentMode.Name = Resources2.StringTable.GetString(22406);
                this.cbAgentMode.Size = new System.Drawing.Size(138, 106);
                this.cbAgentMode.TabIndex = 190;
                // 
                // cbSnmpObjects
                // 
                this.cbSnmpObjects.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.cbSnmpObjects.FormattingEnabled = true;
                // Six entries in fixed order; any selection by index refers to this order, first
                // entry at 0.
                this.cbSnmpObjects.Items.AddRange(new object[] {
            MainForm.SnmpObjectsItem1(Resources2.StringTable.GetString(41248)),
            MainForm.SnmpObjectsItem2(Resources2.StringTable.GetString(41276)),
            MainForm.SnmpObjectsItem3(Resources2.StringTable.GetString(41368)),
            MainForm.SnmpObjectsItem4(),
            MainForm.SnmpObjectsItem5(Resources2.StringTable.GetString(41460)),
            MainForm.SnmpObjectsItem6(Resources2.StringTable.GetString(41552))});
                this.cbSnmpObjects.Location = new System.Drawing.Point(221, 74);
                this.cbSnmpObjects.Name = Resources2.StringTable.GetString(22724);
                this.cbSnmpObjects.Size = new System.Drawing.Size(18, 99);
                this.cbSnmpObjects.TabIndex = 158;
                // 
                // cbSnmp
                // 
                this.cbSnmp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.cbSnmp.FormattingEnabled = true;
                // The box holds a single entry, so index 0 is its only valid selection.
                this.cbSnmp.Items.AddRange(new object[] {
            MainForm.SnmpItem1()});
                this.cbSnmp.Location = new System.Drawing.Point(67, 95);
                this.cbSnmp.Name = Resources2.StringTable.GetString(22742);
                this.cbSnmp.Size = new System.Drawing.Size(33, 155);
                this.cbSnmp.TabIndex = 70;
                // 
                // lblProtocols
                // 
                this.lblProtocols.AutoSize = true;
                // GrayText gives this label the system's dimmed text colour, setting it apart from
                // ordinary captions such as lblOids, which uses ControlText.
                this.lblProtocols.ForeColor = System.Drawing.SystemColors.GrayText;
                this.lblProtocols.Location = new System.Drawing.Point(105, 203);
                this.lblProtocols.Name = Resources2.StringTable.GetString(22760);
                this.lblProtocols.Size = new System.Drawing.Size(175, 130);
                this.lblProtocols.TabIndex = 83;
                this.lblProtocols.Text = MainForm.ProtocolsLabelText(Resources2.StringTable.GetString(41668));
                // 
                // cbIpSearch
                // 
                this.cbIpSearch.FormattingEnabled = true;
                // No DropDownStyle is set, so this box keeps the default DropDown style and the
                // user may type any text as well as pick one of the three entries; the TextChanged
                // and Validating handlers see that free text.
                this.cbIpSearch.Items.AddRange(new object[] {
            MainForm.IpSearchItem1(Resources2.StringTable.GetString(41720)),
            MainForm.IpSearchItem2(),
            MainForm.IpSearchItem3()});
                this.cbIpSearch.Location = new System.Drawing.Point(36, 1);
                this.cbIpSearch.Name = Resources2.StringTable.GetString(22858);
                this.cbIpSearch.Size = new System.Drawing.Size(49, 65);
                this.cbIpSearch.TabIndex = 15;
                // Text is assigned before TextChanged is attached, so the starting text does not
                // raise the handler.
                this.cbIpSearch.Text = MainForm.IpSearchText();
                this.cbIpSearch.TextChanged += new System.EventHandler(this.cbIpSearch_TextChanged);
                this.cbIpSearch.MouseHover += new System.EventHandler(this.cbIpSearch_MouseHover);
                // Validating can cancel leaving the box, holding focus here until the typed search
                // text passes the handler.
                this.cbIpSearch.Validating += new System.ComponentModel.CancelEventHandler(this.cbIpSearch_Validating);
                // 
                // lblOids
                // 
                this.lblOids.AutoSize = true;
                this.lblOids.ForeColor = System.Drawing.SystemColors.ControlText;
                this.lblOids.Location = new System.Drawing.Point(105, 142);
                this.lblOids.Name = Resources2.StringTable.GetString(22904);
                this.lblOids.Size = new System.Drawing.Size(18, 212);
                this.lblOids.TabIndex = 37;
                this.lblOids.Text = MainForm.OidsLabelText();
                // 
                // cbScan
                // 
                this.cbScan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.cbScan.FormattingEnabled = true;
                // Three entries, pick-only, with nothing preselected in this method.
                this.cbScan.Items.AddRange(new object[] {
            MainForm.ScanItem1(Resources2.StringTable.GetString(41748)),
            MainForm.ScanItem2(),
            MainForm.ScanItem3(Resources2.StringTable.GetString(41776))});
                this.cbScan.Location = new System.Drawing.Point(133, 118);
                this.cbScan.Name = Resources2.StringTable.GetString(23030);
                this.cbScan.Size = new System.Drawing.Size(43, 168);
                this.cbScan.TabIndex = 57;
                // 
                // lblObjects
                // 
                this.lblObjects.AutoSize = true;
                this.lblObjects.Location = new System.Drawing.Point(220, 100);
                this.lblObjects.Name = Resources2.StringTable.GetString(23048);
                this.lblObjects.Size = new System.Drawing.Size(192, 103);
                this.lblObjects.TabIndex = 20;
                // The objects label text is built from a string table entry passed into its
                // helper.
                this.lblObjects.Text = MainForm.ObjectsLabelText(Resources2.StringTable.GetString(41804));
                // 
                // lblScan
                // 
                this.lblScan.AutoSize = true;
                this.lblScan.Location = new System.Drawing.Point(179, 99);
                this.lblScan.Name = Resources2.StringTable.GetString(23118);
                this.lblScan.Size = new System.Drawing.Size(57, 105);
                this.lblScan.TabIndex = 207;
                this.lblScan.Text = MainForm.ScanLabelText();
                // 
                // lblSnmpVersion
                // 
                this.lblSnmpVersion.AutoSize = true;
                this.lblSnmpVersion.Location = new System.Drawing.Point(120, 201);
                this.lblSnmpVersion.Name = Resources2.StringTable.GetString(23136);
                this.lblSnmpVersion.Size = new System.Drawing.Size(153, 206);
                this.lblSnmpVersion.TabIndex = 38;
                this.lblSnmpVersion.Text = MainForm.SnmpVersionLabelText();
                // 
                // tpReceiptPrinters
                // 
                this.tpReceiptPrinters.BackColor = System.Drawing.SystemColors.Control;
                // Thirteen controls go on the receipt printer page, added in this order, which
                // also sets their stacking order on the page.
                this.tpReceiptPrinters.Controls.Add(this.cbJournal);
                this.tpReceiptPrinters.Controls.Add(this.lblInterval);
                this.tpReceiptPrinters.Controls.Add(this.txtPath);
                this.tpReceiptPrinters.Controls.Add(this.cbPollDrivers);
                this.tpReceiptPrinters.Controls.Add(this.lblPollDrivers);
                this.tpReceiptPrinters.Controls.Add(this.cbJournalMode);
                this.tpReceiptPrinters.Controls.Add(this.cbSync);
                this.tpReceiptPrinters.Controls.Add(this.cbRounding);
                this.tpReceiptPrinters.Controls.Add(this.lblExpiry);
                this.tpReceiptPrinters.Controls.Add(this.cbDefaultValue);
                this.tpReceiptPrinters.Controls.Add(this.lblPollDriverPrinter);
                this.tpReceiptPrinters.Controls.Add(this.lblSync);
                this.tpReceiptPrinters.Controls.Add(this.lblJournal);
                this.tpReceiptPrinters.Location = new System.Drawing.Point(109, 35);
                this.tpReceiptPrinters.Name = Resources2.StringTable.GetString(23206);
                this.tpReceiptPrinters.Padding = new System.Windows.Forms.Padding(195);
                this.tpReceiptPrinters.Size = new System.Drawing.Size(248, 437);
                this.tpReceiptPrinters.TabIndex = 19;
                this.tpReceiptPrinters.Text = MainForm.ReceiptPrintersTabText(Resources2.StringTable.GetString(41856));
                // 
                // cbJournal
                // 
                this.cbJournal.FormattingEnabled = true;
                // Like cbIpSearch, this box keeps the editable DropDown style, so typed text
                // reaches the TextChanged and Validating handlers alongside the three listed
                // entries.
                this.cbJournal.Items.AddRange(new object[] {
            MainForm.JournalItem1(),
            MainForm.JournalItem2(Resources2.StringTable.GetString(41908)),
            MainForm.JournalItem3(Resources2.StringTable.GetString(41936))});
                this.cbJournal.Location = new System.Drawing.Point(169, 213);
                this.cbJournal.Name = Resources2.StringTable.GetString(23304);
                this.cbJournal.Size = new System.Drawing.Size(140, 110);
                this.cbJournal.TabIndex = 58;
                // The initial text is set before the handlers below are attached, so neither
                // TextChanged nor Validating runs for it during the build.
                this.cbJournal.Text = MainForm.JournalText();
                this.cbJournal.TextChanged += new System.EventHandler(this.cbJournal_TextChanged);
                this.cbJournal.MouseHover += new System.EventHandler(this.cbJournal_MouseHover);
                this.cbJournal.Validating += new System.ComponentModel.CancelEventHandler(this.cbJournal_Validating);
                // 
                // lblInterval
                // 
                this.lblInterval.AutoSize = true;
                this.lblInterval.Location = new System.Drawing.Point(156, 37);
                this.lblInterval.Name = Resources2.StringTable.GetString(23350);
                this.lblInterval.Size = new System.Drawing.Size(28, 192);
                this.lblInterval.TabIndex = 146;
                this.lblInterval.Text = MainForm.IntervalLabelText();
                // 
                // txtPath
                // 
                this.txtPath.Location = new System.Drawing.Point(211, 30);
                // Multiline lets the path text span several lines with a vertical scroll bar, and
                // unlike the single-line port box, a multiline TextBox honours the full height
                // given by Size.
                this.txtPath.Multiline = true;
                this.txtPath.Name = Resources2.StringTable.GetString(23368);
                this.txtPath.ScrollBars = System.Windows.Forms.ScrollBars.Vertical;
                this.txtPath.Size = new System.Drawing.Size(147, 132);
                this.txtPath.TabIndex = 17;
                this.txtPath.TextChanged += new System.EventHandler(this.txtPath_TextChanged);
                this.txtPath.MouseHover += new System.EventHandler(this.txtPath_MouseHover);
                // Validating on the path box works like the one on cbJournal: a handler can cancel
                // to keep focus until the path is accepted.
                this.txtPath.Validating += new System.ComponentModel.CancelEventHandler(this.txtPath_Validating);
                // 
                // cbPollDrivers
                // 
                this.cbPollDrivers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.cbPollDrivers.FormattingEnabled = true;
                // Five entries, index 0 to 4 in this order; four of the five take string table
                // entries.
                this.cbPollDrivers.Items.AddRange(new object[] {
            MainForm.PollDriversItem1(),
            MainForm.PollDriversItem2(Resources2.StringTable.GetString(41964)),
            MainForm.PollDriversItem3(Resources2.StringTable.GetString(42032)),
            MainForm.PollDriversItem4(Resources2.StringTable.GetString(42084)),
            MainForm.PollDriversItem5(Resources2.StringTable.GetString(42152))});
                this.cbPollDrivers.Location = new System.Drawing.Point(47, 192);
                this.cbPollDrivers.Name = Resources2.StringTable.GetString(23386);
                this.cbPollDrivers.Size = new System.Drawing.Size(200, 200);
                this.cbPollDrivers.TabIndex = 114;
                // SelectedIndexChanged fires whenever the selection changes from the user or from
                // code; no selection is made in this method, so it does not fire during the build.
                this.cbPollDrivers.SelectedIndexChanged += new System.EventHandler(this.cbPollDrivers_SelectedIndexChanged);
                // 
                // lblPollDrivers
                // 
                this.lblPollDrivers.AutoSize = true;
                this.lblPollDrivers.Location = new System.Drawing.Point(150, 160);
                this.lblPollDrivers.Name = Resources2.StringTable.GetString(23404);
                this.lblPollDrivers.Size = new System.Drawing.Size(245, 68);
                this.lblPollDrivers.TabIndex = 175;
                this.lblPollDrivers.Text = MainForm.PollDriversLabelText();
                // 
                // cbJournalMode
                // 
                this.cbJournalMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.cbJournalMode.FormattingEnabled = true;
                // Four pick-only entries in fixed order, with no selection made here.
                this.cbJournalMode.Items.AddRange(new object[] {
            MainForm.JournalModeItem1(),
            MainForm.JournalModeItem2(Resources2.StringTable.GetString(42220)),
            MainForm.JournalModeItem3(),
            MainForm.JournalModeItem4(Resources2.StringTable.GetString(42352))});
                this.cbJournalMode.Location = new System.Drawing.Point(189, 349);
                this.cbJournalMode.Name = Resources2.StringTable.GetString(23422);
                this.cbJournalMode.Size = new System.Drawing.Size(40, 244);
                this.cbJournalMode.TabIndex = 254;
                // 
                // cbSync
                // 
                this.cbSync.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.cbSync.FormattingEnabled = true;
                // Five pick-only entries; the first two helpers take no argument, the last three
                // take string table entries.
                this.cbSync.Items.AddRange(new object[] {
            MainForm.SyncItem1(),
            MainForm.SyncItem2(),
            MainForm.SyncItem3(Resources2.StringTable.GetString(42468)),
            MainForm.SyncItem4(Resources2.StringTable.GetString(42560)),
            MainForm.SyncItem5(Resources2.StringTable.GetString(42652))});
                this.cbSync.Location = new System.Drawing.Point(205, 302);
                this.cbSync.Name = Resources2.StringTable.GetString(23468);
                this.cbSync.Size = new System.Drawing.Size(93, 9);
                this.cbSync.TabIndex = 8;
                // 
                // cbRounding
                // 
                this.cbRounding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.cbRounding.FormattingEnabled = true;
                // A single entry, so the only valid selection is index 0.
                this.cbRounding.Items.AddRange(new object[] {
            MainForm.RoundingItem1(Resources2.StringTable.GetString(42744))});
                this.cbRounding.Location = new System.Drawing.Point(251, 9);
                this.cbRounding.Name = Resources2.StringTable.GetString(23486);
                this.cbRounding.Size = new System.Drawing.Size(218, 159);
                this.cbRounding.TabIndex = 179;
                // 
                // lblExpiry
                // 
                this.lblExpiry.AutoSize = true;
                // Dimmed text, as on lblProtocols, set apart from the regular captions on this
                // page.
                this.lblExpiry.ForeColor = System.Drawing.SystemColors.GrayText;
                this.lblExpiry.Location = new System.Drawing.Point(201, 336);
                this.lblExpiry.Name = Resources2.StringTable.GetString(23504);
                this.lblExpiry.Size = new System.Drawing.Size(75, 12);
                this.lblExpiry.TabIndex = 43;
                this.lblExpiry.Text = MainForm.ExpiryLabelText(Resources2.StringTable.GetString(42772));
                // 
                // cbDefaultValue
                // 
                this.cbDefaultValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.cbDefaultValue.FormattingEnabled = true;
                // Three pick-only entries in fixed order with no selection.
                this.cbDefaultValue.Items.AddRange(new object[] {
            MainForm.DefaultValueItem1(),
            MainForm.DefaultValueItem2(Resources2.StringTable.GetString(42824)),
            MainForm.DefaultValueItem3(Resources2.StringTable.GetString(42852))});
                this.cbDefaultValue.Location = new System.Drawing.Point(165, 9);
                this.cbDefaultValue.Name = Resources2.StringTable.GetString(23578);
                this.cbDefaultValue.Size = new System.Drawing.Size(224, 73);
                this.cbDefaultValue.TabIndex = 191;
                // 
                // lblPollDriverPrinter
                // 
                this.lblPollDriverPrinter.AutoSize = true;
                this.lblPollDriverPrinter.Location = new System.Drawing.Point(130, 283);
                this.lblPollDriverPrinter.Name = Resources2.StringTable.GetString(23596);
                this.lblPollDriverPrinter.Size = new System.Drawing.Size(114, 232);
                this.lblPollDriverPrinter.TabIndex = 180;
                this.lblPollDriverPrinter.Text = MainForm.PollDriverPrinterLabelText(Resources2.StringTable.GetString(42880));
                // 
                // lblSync
                // 
                this.lblSync.AutoSize = true;
                this.lblSync.Location = new System.Drawing.Point(107, 203);
                this.lblSync.Name = Resources2.StringTable.GetString(23614);
                this.lblSync.Size = new System.Drawing.Size(86, 14);
                this.lblSync.TabIndex = 198;
                this.lblSync.Text = MainForm.SyncLabelText();
                // 
                // lblJournal
                // 
                this.lblJournal.AutoSize = true;
                this.lblJournal.Location = new System.Drawing.Point(209, 8);
                this.lblJournal.Name = Resources2.StringTable.GetString(23684);
                this.lblJournal.Size = new System.Drawing.Size(203, 201);
                this.lblJournal.TabIndex = 251;
                this.lblJournal.Text = MainForm.JournalLabelText();
                // 
                // tpTerminal
                // 
                this.tpTerminal.BackColor = System.Drawing.SystemColors.Control;
                // The terminal page holds only the terminal combo box, its label and the send
                // check box.
                this.tpTerminal.Controls.Add(this.cbTerminal);
                this.tpTerminal.Controls.Add(this.lblTerminal);
                this.tpTerminal.Controls.Add(this.chkTerminalSend);
                this.tpTerminal.Location = new System.Drawing.Point(199, 57);
                this.tpTerminal.Name = Resources2.StringTable.GetString(23754);
                this.tpTerminal.Size = new System.Drawing.Size(151, 438);
                this.tpTerminal.TabIndex = 73;
                this.tpTerminal.Text = MainForm.TerminalTabText();
                // 
                // cbTerminal
                // 
                this.cbTerminal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
                this.cbTerminal.FormattingEnabled = true;
                // Four pick-only entries in fixed order, three built from string table entries.
                this.cbTerminal.Items.AddRange(new object[] {
            MainForm.TerminalItem1(Resources2.StringTable.GetString(42932)),
            MainForm.TerminalItem2(),
            MainForm.TerminalItem3(Resources2.StringTable.GetString(42960)),
            MainForm.TerminalItem4(Resources2.StringTable.GetString(43028))});
                this.cbTerminal.Location = new System.Drawing.Point(166, 221);
                this.cbTerminal.Name = Resources2.StringTable.GetString(23772);
                this.cbTerminal.Size = new System.Drawing.Size(195, 255);
                this.cbTerminal.TabIndex = 106;
                // 
                // lblTerminal
                // 
                this.lblTerminal.AutoSize = true;
                this.lblTerminal.Location = new System.Drawing.Point(48, 220);
                this.lblTerminal.Name = Resources2.StringTable.GetString(23790);
                this.lblTerminal.Size = new System.Drawing.Size(251, 157);
                this.lblTerminal.TabIndex = 224;
                this.lblTerminal.Text = MainForm.TerminalLabelText();
                // 
                // chkTerminalSend
                // 
                this.chkTerminalSend.AutoSize = true;
                // The box starts ticked, and no CheckedChanged handler is attached to it in this
                // method.
                this.chkTerminalSend.Checked = true;
                this.chkTerminalSend.CheckState = System.Windows.Forms.CheckState.Checked;
                this.chkTerminalSend.Location = new System.Drawing.Point(181, 95);
                this.chkTerminalSend.Name = Resources2.StringTable.GetString(23808);
                this.chkTerminalSend.Size = new System.Drawing.Size(223, 54);
                this.chkTerminalSend.TabIndex = 125;
                this.chkTerminalSend.Text = MainForm.TerminalSendText();
                this.chkTerminalSend.UseVisualStyleBackColor = true;
                // 
                // ctxList
                // 
                this.ctxList.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.miOpenSource});
                // This menu holds a single entry whose Click handler is wired below.
                this.ctxList.Name = Resources2.StringTable.GetString(23826);
                this.ctxList.Size = new System.Drawing.Size(147, 57);
                // 
                // miOpenSource
                // 
                this.miOpenSource.Name = Resources2.StringTable.GetString(23844);
                this.miOpenSource.Size = new System.Drawing.Size(117, 85);
                this.miOpenSource.Text = MainForm.OpenSourceText();
                // The only action in ctxList; its Click runs miOpenSource_Click.
                this.miOpenSource.Click += new System.EventHandler(this.miOpenSource_Click);
                // 
                // ctxAddDevices
                // 
                this.ctxAddDevices.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.miAddDevice,
            this.miProcedureList});
                // Two entries in this order: add a device, then the procedure list.
                this.ctxAddDevices.Name = Resources2.StringTable.GetString(23954);
                this.ctxAddDevices.Size = new System.Drawing.Size(156, 48);
                // 
                // miAddDevice
                // 
                this.miAddDevice.Name = Resources2.StringTable.GetString(23972);
                this.miAddDevice.Size = new System.Drawing.Size(179, 204);
                this.miAddDevice.Text = MainForm.AddDeviceText();
                this.miAddDevice.Click += new System.EventHandler(this.miAddDevice_Click);
                // 
                // miProcedureList
                // 
                this.miProcedureList.Name = Resources2.StringTable.GetString(23990);
                this.miProcedureList.Size = new System.Drawing.Size(216, 225);
                this.miProcedureList.Text = MainForm.ProcedureListText();
                this.miProcedureList.Click += new System.EventHandler(this.miProcedureList_Click);
                // 
                // openFileDialog
                // 
                this.openFileDialog.FileName = MainForm.OpenFileName();
                // 
                // ctxHelp
                // 
                this.ctxHelp.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.miCollectorGuide,
            this.miBackupServer,
            this.miOfflineInstall});
                // Three help entries, listed top to bottom in this order.
                this.ctxHelp.Name = Resources2.StringTable.GetString(24100);
                this.ctxHelp.Size = new System.Drawing.Size(194, 17);
                // 
                // miCollectorGuide
                // 
                this.miCollectorGuide.Name = Resources2.StringTable.GetString(24118);
                this.miCollectorGuide.Size = new System.Drawing.Size(129, 17);
                this.miCollectorGuide.Text = MainForm.CollectorGuideText();
                // Each help entry has its own Click handler; the other two take string table
                // entries for their captions.
                this.miCollectorGuide.Click += new System.EventHandler(this.miCollectorGuide_Click);
                // 
                // miBackupServer
                // 
                this.miBackupServer.Name = Resources2.StringTable.GetString(24136);
                this.miBackupServer.Size = new System.Drawing.Size(100, 108);
                this.miBackupServer.Text = MainForm.BackupServerText(Resources2.StringTable.GetString(43096));
                this.miBackupServer.Click += new System.EventHandler(this.miBackupServer_Click);
                // 
                // miOfflineInstall
                // 
                this.miOfflineInstall.Name = Resources2.StringTable.GetString(24206);
                this.miOfflineInstall.Size = new System.Drawing.Size(113, 242);
                this.miOfflineInstall.Text = MainForm.OfflineInstallText(Resources2.StringTable.GetString(43148));
                this.miOfflineInstall.Click += new System.EventHandler(this.miOfflineInstall_Click);
                // 
                // lblInventory
                // 
                this.lblInventory.AutoSize = true;
                // White background with dark gray text sets this label apart from the surrounding
                // controls.
                this.lblInventory.BackColor = System.Drawing.Color.White;
                // The font family name comes from a helper; the size is 12 in points because
                // GraphicsUnit.Point is given, and the last byte is the GDI character set. Because
                // the label sets its own Font, it does not inherit the form font assigned at the
                // end.
                this.lblInventory.Font = new System.Drawing.Font(MainForm.InventoryFontName(), 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(1)));
                this.lblInventory.ForeColor = System.Drawing.Color.DarkGray;
                this.lblInventory.Location = new System.Drawing.Point(268, 334);
                this.lblInventory.Name = Resources2.StringTable.GetString(24276);
                this.lblInventory.Size = new System.Drawing.Size(118, 114);
                this.lblInventory.TabIndex = 127;
                this.lblInventory.Text = MainForm.InventoryLabelText(Resources2.StringTable.GetString(43216));
                // Drag handlers are attached to the label as well as to the list, so drops onto
                // either control are handled separately.
                this.lblInventory.DragDrop += new System.Windows.Forms.DragEventHandler(this.lblInventory_DragDrop);
                this.lblInventory.DragEnter += new System.Windows.Forms.DragEventHandler(this.lblInventory_DragEnter);
                // 
                // btnInfo
                // 
                this.btnInfo.FlatAppearance.BorderSize = 132;
                // With FlatStyle Flat, the button draws its border from FlatAppearance, so the
                // BorderSize set just above decides the border width.
                this.btnInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                this.btnInfo.Image = ((System.Drawing.Image)(OfficePrinter.Properties.Resources.ImageInfo()));
                this.btnInfo.Location = new System.Drawing.Point(615, 207);
                this.btnInfo.Name = Resources2.StringTable.GetString(24294);
                this.btnInfo.Size = new System.Drawing.Size(185, 46);
                this.btnInfo.TabIndex = 18;
                this.btnInfo.UseVisualStyleBackColor = true;
                this.btnInfo.Click += new System.EventHandler(this.btnInfo_Click);
                // 
                // btnLoader
                // 
                this.btnLoader.FlatAppearance.BorderSize = 115;
                this.btnLoader.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                // btnLoader uses the same image as btnInfo; the two differ in position, size, tab
                // index and Click handler.
                this.btnLoader.Image = ((System.Drawing.Image)(OfficePrinter.Properties.Resources.ImageInfo()));
                this.btnLoader.Location = new System.Drawing.Point(41, 150);
                this.btnLoader.Name = Resources2.StringTable.GetString(24312);
                this.btnLoader.Size = new System.Drawing.Size(77, 104);
                this.btnLoader.TabIndex = 142;
                this.btnLoader.UseVisualStyleBackColor = true;
                this.btnLoader.Click += new System.EventHandler(this.btnLoader_Click);
                // 
                // btnSettings
                // 
                this.btnSettings.Enabled = false;
                // btnSettings starts disabled, like btnStatus below, so it cannot be clicked until
                // something sets Enabled to true.
                this.btnSettings.FlatAppearance.BorderSize = 196;
                this.btnSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                this.btnSettings.Image = ((System.Drawing.Image)(OfficePrinter.Properties.Resources.ImageSettings()));
                this.btnSettings.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
                this.btnSettings.Location = new System.Drawing.Point(67, 81);
                this.btnSettings.Name = Resources2.StringTable.GetString(24330);
                this.btnSettings.Size = new System.Drawing.Size(25, 243);
                this.btnSettings.TabIndex = 18;
                this.btnSettings.Text = MainForm.SettingsButtonText();
                this.btnSettings.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
                // With UseVisualStyleBackColor false, the button paints with its BackColor rather
                // than the visual style's background.
                this.btnSettings.UseVisualStyleBackColor = false;
                this.btnSettings.Click += new System.EventHandler(this.btnSettings_Click);
                // 
                // btnStatus
                // 
                this.btnStatus.Enabled = false;
                // The status button mirrors the settings button: disabled at start, flat, image on
                // the left and text on the right.
                this.btnStatus.FlatAppearance.BorderSize = 235;
                this.btnStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
                this.btnStatus.Image = ((System.Drawing.Image)(OfficePrinter.Properties.Resources.ImageStatus()));
                this.btnStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
                this.btnStatus.Location = new System.Drawing.Point(31, 167);
                this.btnStatus.Name = Resources2.StringTable.GetString(24348);
                this.btnStatus.Size = new System.Drawing.Size(31, 91);
                this.btnStatus.TabIndex = 235;
                this.btnStatus.Text = MainForm.StatusButtonText();
                this.btnStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
                this.btnStatus.UseVisualStyleBackColor = false;
                this.btnStatus.Click += new System.EventHandler(this.btnStatus_Click);
                // 
                // lnkLocalPort
                // 
                this.lnkLocalPort.AutoSize = true;
                this.lnkLocalPort.Location = new System.Drawing.Point(57, 413);
                this.lnkLocalPort.Name = Resources2.StringTable.GetString(24366);
                this.lnkLocalPort.Size = new System.Drawing.Size(68, 108);
                this.lnkLocalPort.TabIndex = 223;
                // TabStop true lets the keyboard Tab key land on the link so it can be activated
                // without a mouse.
                this.lnkLocalPort.TabStop = true;
                this.lnkLocalPort.Text = MainForm.LocalPortLinkText();
                // LinkClicked fires when the link text is clicked or activated from the keyboard.
                this.lnkLocalPort.LinkClicked += new System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.lnkLocalPort_LinkClicked);
                // 
                // btnDecrypt
                // 
                this.btnDecrypt.SetImage(global::OfficePrinter.Properties.Resources.ImageDecrypt());
                // Each ImageButton gets its image, location, name, size, tab index, text and Click
                // handler in the same order.
                this.btnDecrypt.Location = new System.Drawing.Point(333, 216);
                this.btnDecrypt.Name = Resources2.StringTable.GetString(24476);
                this.btnDecrypt.Size = new System.Drawing.Size(30, 198);
                this.btnDecrypt.TabIndex = 245;
                this.btnDecrypt.SetText(MainForm.DecryptButtonText());
                this.btnDecrypt.Click += new System.EventHandler(this.btnDecrypt_Click);
                // 
                // btnGallery
                // 
                this.btnGallery.SetImage(global::OfficePrinter.Properties.Resources.ImageGallery());
                this.btnGallery.Location = new System.Drawing.Point(751, 14);
                this.btnGallery.Name = Resources2.StringTable.GetString(24546);
                this.btnGallery.Size = new System.Drawing.Size(96, 250);
                this.btnGallery.TabIndex = 159;
                this.btnGallery.SetText(MainForm.GalleryButtonText());
                this.btnGallery.Click += new System.EventHandler(this.btnGallery_Click);
                // 
                // btnFile
                // 
                this.btnFile.SetImage(global::OfficePrinter.Properties.Resources.ImageFile());
                this.btnFile.Location = new System.Drawing.Point(818, 111);
                this.btnFile.Name = Resources2.StringTable.GetString(24616);
                this.btnFile.Size = new System.Drawing.Size(154, 123);
                this.btnFile.TabIndex = 52;
                this.btnFile.SetText(MainForm.FileButtonText());
                this.btnFile.Click += new System.EventHandler(this.btnFile_Click);
                // 
                // btnImitateStart
                // 
                this.btnImitateStart.SetImage(global::OfficePrinter.Properties.Resources.ImageImitateStart());
                this.btnImitateStart.Location = new System.Drawing.Point(616, 214);
                this.btnImitateStart.Name = Resources2.StringTable.GetString(24686);
                this.btnImitateStart.Size = new System.Drawing.Size(167, 47);
                this.btnImitateStart.TabIndex = 162;
                this.btnImitateStart.SetText(MainForm.ImitateStartButtonText());
                this.btnImitateStart.Click += new System.EventHandler(this.btnImitateStart_Click);
                // 
                // btnUniquePrints
                // 
                this.btnUniquePrints.SetImage(global::OfficePrinter.Properties.Resources.ImageConnectDevices());
                // This button reuses the same connect-devices image as the miConnectDevices menu
                // item.
                this.btnUniquePrints.Location = new System.Drawing.Point(684, 38);
                this.btnUniquePrints.Name = Resources2.StringTable.GetString(24704);
                this.btnUniquePrints.Size = new System.Drawing.Size(147, 139);
                this.btnUniquePrints.TabIndex = 84;
                this.btnUniquePrints.SetText(MainForm.UniquePrintsButtonText(Resources2.StringTable.GetString(43372)));
                this.btnUniquePrints.Click += new System.EventHandler(this.btnUniquePrints_Click);
                // 
                // btnSaveDevices
                // 
                this.btnSaveDevices.SetImage(global::OfficePrinter.Properties.Resources.ImageLoadFile());
                // The save button reuses the load-file image from miLoadFile, and the next button
                // reuses the delete image from miDeleteData.
                this.btnSaveDevices.Location = new System.Drawing.Point(549, 101);
                this.btnSaveDevices.Name = Resources2.StringTable.GetString(24774);
                this.btnSaveDevices.Size = new System.Drawing.Size(52, 228);
                this.btnSaveDevices.TabIndex = 128;
                this.btnSaveDevices.SetText(MainForm.SaveDevicesButtonText());
                this.btnSaveDevices.Click += new System.EventHandler(this.btnSaveDevices_Click);
                // 
                // btnViewCommands
                // 
                this.btnViewCommands.SetImage(global::OfficePrinter.Properties.Resources.ImageDelete());
                this.btnViewCommands.Location = new System.Drawing.Point(481, 206);
                this.btnViewCommands.Name = Resources2.StringTable.GetString(24792);
                this.btnViewCommands.Size = new System.Drawing.Size(7, 74);
                this.btnViewCommands.TabIndex = 122;
                this.btnViewCommands.SetText(MainForm.ViewCommandsButtonText(Resources2.StringTable.GetString(43424)));
                this.btnViewCommands.Click += new System.EventHandler(this.btnViewCommands_Click);
                // 
                // btnSetFormNumber
                // 
                this.btnSetFormNumber.SetImage(global::OfficePrinter.Properties.Resources.ImageFormNumber());
                this.btnSetFormNumber.Location = new System.Drawing.Point(268, 75);
                this.btnSetFormNumber.Name = Resources2.StringTable.GetString(24810);
                this.btnSetFormNumber.Size = new System.Drawing.Size(199, 206);
                this.btnSetFormNumber.TabIndex = 115;
                this.btnSetFormNumber.SetText(MainForm.SetFormNumberButtonText(Resources2.StringTable.GetString(43476)));
                this.btnSetFormNumber.Click += new System.EventHandler(this.btnSetFormNumber_Click);
                // 
                // btnAgent
                // 
                this.btnAgent.SetImage(global::OfficePrinter.Properties.Resources.ImageAgent());
                this.btnAgent.Location = new System.Drawing.Point(68, 184);
                this.btnAgent.Name = Resources2.StringTable.GetString(24828);
                this.btnAgent.Size = new System.Drawing.Size(249, 115);
                this.btnAgent.TabIndex = 37;
                this.btnAgent.SetText(MainForm.AgentButtonText());
                this.btnAgent.Click += new System.EventHandler(this.btnAgent_Click);
                // 
                // btnReview
                // 
                this.btnReview.SetImage(global::OfficePrinter.Properties.Resources.ImageReview());
                this.btnReview.Location = new System.Drawing.Point(175, 14);
                this.btnReview.Name = Resources2.StringTable.GetString(24898);
                this.btnReview.Size = new System.Drawing.Size(164, 39);
                this.btnReview.TabIndex = 67;
                this.btnReview.SetText(MainForm.ReviewButtonText(Resources2.StringTable.GetString(43528)));
                this.btnReview.Click += new System.EventHandler(this.btnReview_Click);
                // 
                // btnStart
                // 
                this.btnStart.SetImage(global::OfficePrinter.Properties.Resources.ImageStart());
                this.btnStart.Location = new System.Drawing.Point(99, 204);
                this.btnStart.Name = Resources2.StringTable.GetString(24916);
                this.btnStart.Size = new System.Drawing.Size(22, 202);
                this.btnStart.TabIndex = 247;
                this.btnStart.SetText(MainForm.StartButtonText());
                // btnStart is configured like the other image buttons; its Click runs
                // btnStart_Click.
                this.btnStart.Click += new System.EventHandler(this.btnStart_Click);
                // 
                // cmdCheck
                // 
                this.cmdCheck.Location = new System.Drawing.Point(817, 70);
                // The command panels get only geometry, a name and a tab index here, with no text
                // or handlers.
                this.cmdCheck.Name = Resources2.StringTable.GetString(24934);
                this.cmdCheck.Size = new System.Drawing.Size(147, 115);
                this.cmdCheck.TabIndex = 31;
                // 
                // cmdTest
                // 
                this.cmdTest.Location = new System.Drawing.Point(613, 217);
                this.cmdTest.Name = Resources2.StringTable.GetString(24952);
                this.cmdTest.Size = new System.Drawing.Size(123, 122);
                this.cmdTest.TabIndex = 229;
                // 
                // cmdCopy
                // 
                this.cmdCopy.Location = new System.Drawing.Point(480, 105);
                this.cmdCopy.Name = Resources2.StringTable.GetString(24970);
                this.cmdCopy.Size = new System.Drawing.Size(80, 2);
                this.cmdCopy.TabIndex = 191;
                // 
                // cmdScanAsset
                // 
                this.cmdScanAsset.Location = new System.Drawing.Point(94, 15);
                this.cmdScanAsset.Name = Resources2.StringTable.GetString(24988);
                this.cmdScanAsset.Size = new System.Drawing.Size(217, 187);
                this.cmdScanAsset.TabIndex = 94;
                // 
                // MainForm
                // 
                this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
                // Font scaling compares the font measure recorded in AutoScaleDimensions, 6 by 13
                // here, with the current font's measure. For example, if the current font measured
                // 12 by 26, sizes and positions would be doubled when layout resumes.
                this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
                // ClientSize is the area inside the borders and title bar, so the outer window is
                // somewhat larger than 884 by 608.
                this.ClientSize = new System.Drawing.Size(884, 608);
                // The first control added is frontmost in z-order, so lblInventory draws above
                // anything added after it where they overlap, and pnlSettings draws above
                // lvDevices.
                this.Controls.Add(this.lblInventory);
                this.Controls.Add(this.btnDecrypt);
                this.Controls.Add(this.btnGallery);
                this.Controls.Add(this.btnFile);
                this.Controls.Add(this.btnImitateStart);
                this.Controls.Add(this.btnUniquePrints);
                this.Controls.Add(this.btnSaveDevices);
                this.Controls.Add(this.btnViewCommands);
                this.Controls.Add(this.btnSetFormNumber);
                this.Controls.Add(this.btnAgent);
                this.Controls.Add(this.btnReview);
                this.Controls.Add(this.btnStart);
                this.Controls.Add(this.cmdCheck);
                this.Controls.Add(this.cmdTest);
                this.Controls.Add(this.cmdCopy);
                this.Controls.Add(this.cmdScanAsset);
                this.Controls.Add(this.pnlSettings);
                this.Controls.Add(this.lvDevices);
                // The status bar is added near the end of the collection, so during docking it is
                // placed before the controls added earlier.
                this.Controls.Add(this.statusBar);
                this.Controls.Add(this.pnlDebug);
                this.Controls.Add(this.btnInfo);
                this.Controls.Add(this.btnLoader);
                this.Controls.Add(this.btnSettings);
                this.Controls.Add(this.btnStatus);
                // The form's Font is inherited by every child that does not set its own, so this
                // one assignment sets the text size for most captions; lblInventory keeps its own
                // 12 point font.
                this.Font = new System.Drawing.Font(MainForm.FormFontName(Resources2.StringTable.GetString(43580)), 32.25F);
                // The icon is read from MainForm's embedded resources under a key returned by a
                // helper and cast to Icon.
                this.Icon = ((System.Drawing.Icon)(resources.GetObject(MainForm.IconResourceKey())));
                // MinimumSize stops the user from shrinking the window below 601 by 403, which
                // also limits how small the anchored list and settings panel can become.
                this.MinimumSize = new System.Drawing.Size(601, 403);
                this.Name = Resources2.StringTable.GetString(25058);
                // CenterScreen places the window in the middle of the screen when it is first
                // shown.
                this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
                this.Text = MainForm.FormTitleText(Resources2.StringTable.GetString(43632));
                // FormClosing is raised first and can cancel the close; FormClosed follows only
                // once the close goes ahead. Load runs once before the window is first displayed.
                this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.MainForm_FormClosing);
                this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.MainForm_FormClosed);
                this.Load += new System.EventHandler(this.MainForm_Load);
                // Each container resumes without an immediate layout, then PerformLayout forces
                // one pass. Inner containers are resumed before outer ones so each parent lays out
                // with its children already at final size.
                this.pnlDebug.ResumeLayout(false);
                this.pnlDebug.PerformLayout();
                this.statusBar.ResumeLayout(false);
                this.statusBar.PerformLayout();
                // The context menus only resume layout; they are laid out when they are shown, so
                // no PerformLayout is needed for them.
                this.ctxDevices.ResumeLayout(false);
                this.pnlSettings.ResumeLayout(false);
                this.pnlSettings.PerformLayout();
                this.tabSettings.ResumeLayout(false);
                // Resuming the tab pages before the tab control would be more usual, but here
                // tabSettings resumes first; each page still gets its own PerformLayout right
                // after.
                this.tpConnection.ResumeLayout(false);
                this.tpConnection.PerformLayout();
                ((System.ComponentModel.ISupportInitialize)(this.numRepeat)).EndInit();
                ((System.ComponentModel.ISupportInitialize)(this.numValue)).EndInit();
                // The two numeric boxes end their initialization just above, which is when any
                // stored Value is brought within its range.
                this.tpAgent.ResumeLayout(false);
                this.tpAgent.PerformLayout();
                this.tpReceiptPrinters.ResumeLayout(false);
                this.tpReceiptPrinters.PerformLayout();
                this.tpTerminal.ResumeLayout(false);
                this.tpTerminal.PerformLayout();
                this.ctxList.ResumeLayout(false);
                this.ctxAddDevices.ResumeLayout(false);
                this.ctxHelp.ResumeLayout(false);
                // The form resumes last and performs the final layout pass, applying anchoring,
                // docking and font scaling to everything built above.
                this.ResumeLayout(false);
                this.PerformLayout();
            }
        }
	}
}
