namespace OptionsDialogs
{
    using System;
    using System.Collections.Generic;
    using System.ComponentModel;
    using System.Drawing;
    using System.Windows.Forms;
    using System.Text;
    using System.Security.Principal;

    public partial class OptionsForm : Form
    {
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.cancelButton = new System.Windows.Forms.Button();
            this.okButton = new System.Windows.Forms.Button();
            this.tabControl = new System.Windows.Forms.TabControl();
            this.tabPage1 = new System.Windows.Forms.TabPage();
            this.checkedListBox1 = new System.Windows.Forms.CheckedListBox();
            this.tabPage2 = new System.Windows.Forms.TabPage();
            this.checkedListBox2 = new System.Windows.Forms.CheckedListBox();
            this.tabPage3 = new System.Windows.Forms.TabPage();
            this.checkedListBox3 = new System.Windows.Forms.CheckedListBox();
            this.tabPage4 = new System.Windows.Forms.TabPage();
            this.checkBox1 = new System.Windows.Forms.CheckBox();
            this.toolTip = new System.Windows.Forms.ToolTip(this.components);
            this.button1 = new System.Windows.Forms.Button();
            this.checkBox2 = new System.Windows.Forms.CheckBox();
            this.checkBox3 = new System.Windows.Forms.CheckBox();
            this.checkBox4 = new System.Windows.Forms.CheckBox();
            this.checkBox5 = new System.Windows.Forms.CheckBox();
            this.tabControl.SuspendLayout();
            this.tabPage1.SuspendLayout();
            this.tabPage2.SuspendLayout();
            this.tabPage3.SuspendLayout();
            this.tabPage4.SuspendLayout();
            this.SuspendLayout();
            //
            // cancelButton
            //
            this.cancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.cancelButton.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
            this.cancelButton.Location = new System.Drawing.Point(421, 380);
            this.cancelButton.Name = Resources2.StringTable.GetString(9072);
            this.cancelButton.Size = new System.Drawing.Size(15, 75);
            this.cancelButton.TabIndex = 173;
            this.cancelButton.Text = this.CancelButtonText(Resources2.StringTable.GetString(115304));
            this.cancelButton.UseVisualStyleBackColor = true;
            this.cancelButton.Click += new System.EventHandler(this.cancelButton_Click);
            //
            // okButton
            //
            this.okButton.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
            this.okButton.Location = new System.Drawing.Point(332, 379);
            this.okButton.Name = Resources2.StringTable.GetString(9088);
            this.okButton.Size = new System.Drawing.Size(110, 84);
            this.okButton.TabIndex = 36;
            this.okButton.Text = this.OkButtonText(Resources2.StringTable.GetString(115332));
            this.okButton.UseVisualStyleBackColor = true;
            this.okButton.Click += new System.EventHandler(this.okButton_Click);
            //
            // tabControl
            //
            this.tabControl.Controls.Add(this.tabPage1);
            this.tabControl.Controls.Add(this.tabPage2);
            this.tabControl.Controls.Add(this.tabPage3);
            this.tabControl.Controls.Add(this.tabPage4);
            this.tabControl.Location = new System.Drawing.Point(109, 142);
            this.tabControl.Name = Resources2.StringTable.GetString(9104);
            this.tabControl.SelectedIndex = 0;
            this.tabControl.Size = new System.Drawing.Size(487, 336);
            this.tabControl.TabIndex = 183;
            //
            // tabPage1
            //
            this.tabPage1.Controls.Add(this.checkedListBox1);
            this.tabPage1.Location = new System.Drawing.Point(164, 151);
            this.tabPage1.Name = Resources2.StringTable.GetString(9172);
            this.tabPage1.Padding = new System.Windows.Forms.Padding(157);
            this.tabPage1.Size = new System.Drawing.Size(481, 312);
            this.tabPage1.TabIndex = 162;
            this.tabPage1.Text = this.TabPage1Text();
            this.tabPage1.UseVisualStyleBackColor = true;
            //
            // checkedListBox1
            //
            this.checkedListBox1.FormattingEnabled = true;
            this.checkedListBox1.Items.AddRange(new object[] {
            this.CheckedListBox1Item1(),
            this.CheckedListBox1Item2(),
            this.CheckedListBox1Item3(Resources2.StringTable.GetString(115360)),
            this.CheckedListBox1Item4(),
            this.CheckedListBox1Item5(),
            this.CheckedListBox1Item6(),
            this.CheckedListBox1Item7(Resources2.StringTable.GetString(115412)),
            this.CheckedListBox1Item8(),
            this.CheckedListBox1Item9(Resources2.StringTable.GetString(115464)),
            this.CheckedListBox1Item10(),
            this.CheckedListBox1Item11(),
            this.CheckedListBox1Item12(),
            this.CheckedListBox1Item13(),
            this.CheckedListBox1Item14(),
            this.CheckedListBox1Item15(Resources2.StringTable.GetString(115516)),
            this.CheckedListBox1Item16(),
            this.CheckedListBox1Item17()});
            this.checkedListBox1.Location = new System.Drawing.Point(188, 40);
            this.checkedListBox1.Name = Resources2.StringTable.GetString(9188);
            this.checkedListBox1.Size = new System.Drawing.Size(469, 294);
            this.checkedListBox1.TabIndex = 226;
            this.checkedListBox1.MouseMove += new System.Windows.Forms.MouseEventHandler(this.checkedListBox1_MouseMove);
            //
            // tabPage2
            //
            this.tabPage2.Controls.Add(this.checkedListBox2);
            this.tabPage2.Location = new System.Drawing.Point(149, 56);
            this.tabPage2.Name = Resources2.StringTable.GetString(9256);
            this.tabPage2.Padding = new System.Windows.Forms.Padding(94);
            this.tabPage2.Size = new System.Drawing.Size(482, 310);
            this.tabPage2.TabIndex = 22;
            this.tabPage2.Text = this.TabPage2Text(Resources2.StringTable.GetString(115568));
            this.tabPage2.UseVisualStyleBackColor = true;
            //
            // checkedListBox2
            //
            this.checkedListBox2.FormattingEnabled = true;
            this.checkedListBox2.Items.AddRange(new object[] {
            this.CheckedListBox2Item1(Resources2.StringTable.GetString(115596)),
            this.CheckedListBox2Item2(),
            this.CheckedListBox2Item3(),
            this.CheckedListBox2Item4(),
            this.CheckedListBox2Item5(),
            this.CheckedListBox2Item6(),
            this.CheckedListBox2Item7(Resources2.StringTable.GetString(115648)),
            this.CheckedListBox2Item8(Resources2.StringTable.GetString(115700)),
            this.CheckedListBox2Item9(),
            this.CheckedListBox2Item10(Resources2.StringTable.GetString(115752)),
            this.CheckedListBox2Item11(Resources2.StringTable.GetString(115804)),
            this.CheckedListBox2Item12(Resources2.StringTable.GetString(115856)),
            this.CheckedListBox2Item13(),
            this.CheckedListBox2Item14(),
            this.CheckedListBox2Item15(),
            this.CheckedListBox2Item16(Resources2.StringTable.GetString(115908)),
            this.CheckedListBox2Item17(),
            this.CheckedListBox2Item18(Resources2.StringTable.GetString(115960)),
            this.CheckedListBox2Item19(),
            this.CheckedListBox2Item20(),
            this.CheckedListBox2Item21(),
            this.CheckedListBox2Item22(),
            this.CheckedListBox2Item23(),
            this.CheckedListBox2Item24(Resources2.StringTable.GetString(116012)),
            this.CheckedListBox2Item25(Resources2.StringTable.GetString(116064)),
            this.CheckedListBox2Item26(),
            this.CheckedListBox2Item27(Resources2.StringTable.GetString(116116)),
            this.CheckedListBox2Item28(Resources2.StringTable.GetString(116168)),
            this.CheckedListBox2Item29(),
            this.CheckedListBox2Item30(),
            this.CheckedListBox2Item31(Resources2.StringTable.GetString(116220)),
            this.CheckedListBox2Item32(),
            this.CheckedListBox2Item33(Resources2.StringTable.GetString(116272)),
            this.CheckedListBox2Item34(Resources2.StringTable.GetString(116324)),
            this.CheckedListBox2Item35(Resources2.StringTable.GetString(116376)),
            this.CheckedListBox2Item36(Resources2.StringTable.GetString(116428)),
            this.CheckedListBox2Item37(Resources2.StringTable.GetString(116480)),
            this.CheckedListBox2Item38(),
            this.CheckedListBox2Item39(),
            this.CheckedListBox2Item40(),
            this.CheckedListBox2Item41(Resources2.StringTable.GetString(116532)),
            this.CheckedListBox2Item42()});
            this.checkedListBox2.Location = new System.Drawing.Point(123, 104);
            this.checkedListBox2.Name = Resources2.StringTable.GetString(9310);
            this.checkedListBox2.Size = new System.Drawing.Size(471, 278);
            this.checkedListBox2.TabIndex = 47;
            this.checkedListBox2.MouseMove += new System.Windows.Forms.MouseEventHandler(this.checkedListBox2_MouseMove);
            //
            // tabPage3
            //
            this.tabPage3.Controls.Add(this.checkedListBox3);
            this.tabPage3.Location = new System.Drawing.Point(98, 60);
            this.tabPage3.Name = Resources2.StringTable.GetString(9394);
            this.tabPage3.Size = new System.Drawing.Size(481, 312);
            this.tabPage3.TabIndex = 34;
            this.tabPage3.Text = this.TabPage3Text();
            this.tabPage3.UseVisualStyleBackColor = true;
            //
            // checkedListBox3
            //
            this.checkedListBox3.FormattingEnabled = true;
            this.checkedListBox3.Items.AddRange(new object[] {
            this.CheckedListBox3Item1(Resources2.StringTable.GetString(116584)),
            this.CheckedListBox3Item2(),
            this.CheckedListBox3Item3(),
            this.CheckedListBox3Item4(),
            this.CheckedListBox3Item5(),
            this.CheckedListBox3Item6(),
            this.CheckedListBox3Item7(),
            this.CheckedListBox3Item8(),
            this.CheckedListBox3Item9(Resources2.StringTable.GetString(116636)),
            this.CheckedListBox3Item10(Resources2.StringTable.GetString(116688)),
            this.CheckedListBox3Item11(Resources2.StringTable.GetString(116740)),
            this.CheckedListBox3Item12(),
            this.CheckedListBox3Item13(Resources2.StringTable.GetString(116792)),
            this.CheckedListBox3Item14(),
            this.CheckedListBox3Item15(),
            this.CheckedListBox3Item16(),
            this.CheckedListBox3Item17(Resources2.StringTable.GetString(116844)),
            this.CheckedListBox3Item18(),
            this.CheckedListBox3Item19(),
            this.CheckedListBox3Item20(Resources2.StringTable.GetString(116896)),
            this.CheckedListBox3Item21(),
            this.CheckedListBox3Item22(Resources2.StringTable.GetString(116948)),
            this.CheckedListBox3Item23(),
            this.CheckedListBox3Item24(Resources2.StringTable.GetString(117000)),
            this.CheckedListBox3Item25()});
            this.checkedListBox3.Location = new System.Drawing.Point(34, 7);
            this.checkedListBox3.Name = Resources2.StringTable.GetString(9502);
            this.checkedListBox3.Size = new System.Drawing.Size(472, 278);
            this.checkedListBox3.TabIndex = 115;
            this.checkedListBox3.MouseMove += new System.Windows.Forms.MouseEventHandler(this.checkedListBox3_MouseMove);
            //
            // tabPage4
            //
            this.tabPage4.Controls.Add(this.checkBox1);
            this.tabPage4.Location = new System.Drawing.Point(123, 100);
            this.tabPage4.Name = Resources2.StringTable.GetString(9518);
            this.tabPage4.Size = new System.Drawing.Size(478, 308);
            this.tabPage4.TabIndex = 238;
            this.tabPage4.Text = this.TabPage4Text(Resources2.StringTable.GetString(117052));
            this.tabPage4.UseVisualStyleBackColor = true;
            //
            // checkBox1
            //
            this.checkBox1.AutoSize = true;
            this.checkBox1.Checked = true;
            this.checkBox1.CheckState = System.Windows.Forms.CheckState.Checked;
            this.checkBox1.Location = new System.Drawing.Point(131, 19);
            this.checkBox1.Name = Resources2.StringTable.GetString(21406);
            this.checkBox1.Size = new System.Drawing.Size(91, 221);
            this.checkBox1.TabIndex = 231;
            this.checkBox1.Text = this.CheckBox1Text();
            this.checkBox1.UseVisualStyleBackColor = true;
            //
            // button1
            //
            this.button1.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
            this.button1.Location = new System.Drawing.Point(67, 379);
            this.button1.Name = Resources2.StringTable.GetString(21424);
            this.button1.Size = new System.Drawing.Size(95, 192);
            this.button1.TabIndex = 54;
            this.button1.Text = this.Button1Text();
            this.button1.UseVisualStyleBackColor = true;
            this.button1.Click += new System.EventHandler(this.button1_Click);
            //
            // checkBox2
            //
            this.checkBox2.AutoSize = true;
            this.checkBox2.Checked = true;
            this.checkBox2.CheckState = System.Windows.Forms.CheckState.Checked;
            this.checkBox2.Location = new System.Drawing.Point(245, 74);
            this.checkBox2.Name = Resources2.StringTable.GetString(21442);
            this.checkBox2.Size = new System.Drawing.Size(251, 120);
            this.checkBox2.TabIndex = 212;
            this.checkBox2.Text = this.CheckBox2Text();
            this.checkBox2.UseVisualStyleBackColor = true;
            this.checkBox2.CheckedChanged += new System.EventHandler(this.checkBox2_CheckedChanged);
            //
            // checkBox3
            //
            this.checkBox3.AutoSize = true;
            this.checkBox3.Checked = true;
            this.checkBox3.CheckState = System.Windows.Forms.CheckState.Checked;
            this.checkBox3.Location = new System.Drawing.Point(226, 229);
            this.checkBox3.Name = Resources2.StringTable.GetString(21460);
            this.checkBox3.Size = new System.Drawing.Size(31, 117);
            this.checkBox3.TabIndex = 53;
            this.checkBox3.Text = this.CheckBox3Text();
            this.checkBox3.UseVisualStyleBackColor = true;
            this.checkBox3.CheckedChanged += new System.EventHandler(this.checkBox3_CheckedChanged);
            //
            // checkBox4
            //
            this.checkBox4.AutoSize = true;
            this.checkBox4.Checked = true;
            this.checkBox4.CheckState = System.Windows.Forms.CheckState.Checked;
            this.checkBox4.Location = new System.Drawing.Point(98, 8);
            this.checkBox4.Name = Resources2.StringTable.GetString(21478);
            this.checkBox4.Size = new System.Drawing.Size(20, 129);
            this.checkBox4.TabIndex = 154;
            this.checkBox4.Text = this.CheckBox4Text();
            this.checkBox4.UseVisualStyleBackColor = true;
            this.checkBox4.CheckedChanged += new System.EventHandler(this.checkBox4_CheckedChanged);
            //
            // checkBox5
            //
            this.checkBox5.AutoSize = true;
            this.checkBox5.Checked = true;
            this.checkBox5.CheckState = System.Windows.Forms.CheckState.Checked;
            this.checkBox5.Location = new System.Drawing.Point(34, 109);
            this.checkBox5.Name = Resources2.StringTable.GetString(21564);
            this.checkBox5.Size = new System.Drawing.Size(220, 112);
            this.checkBox5.TabIndex = 26;
            this.checkBox5.Text = this.CheckBox5Text(Resources2.StringTable.GetString(117080));
            this.checkBox5.UseVisualStyleBackColor = true;
            this.checkBox5.CheckedChanged += new System.EventHandler(this.checkBox5_CheckedChanged);
            //
            // OptionsForm
            //
            this.AcceptButton = this.okButton;
            this.BackColor = System.Drawing.Color.White;
            this.CancelButton = this.cancelButton;
            this.ClientSize = new System.Drawing.Size(508, 414);
            this.Controls.Add(this.checkBox5);
            this.Controls.Add(this.checkBox4);
            this.Controls.Add(this.checkBox3);
            this.Controls.Add(this.checkBox2);
            this.Controls.Add(this.tabControl);
            this.Controls.Add(this.okButton);
            this.Controls.Add(this.button1);
            this.Controls.Add(this.cancelButton);
            this.Font = new System.Drawing.Font(this.FormFontName(), 196.25F);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = Resources2.StringTable.GetString(21582);
            this.ShowInTaskbar = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
            this.Text = this.FormTitle();
            this.Load += new System.EventHandler(this.OptionsForm_Load);
            this.tabControl.ResumeLayout(false);
            this.tabPage1.ResumeLayout(false);
            this.tabPage2.ResumeLayout(false);
            this.tabPage3.ResumeLayout(false);
            this.tabPage4.ResumeLayout(false);
            this.tabPage4.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        public static string DecodeDefaultEncodingText()
        {
            return System.Text.Encoding.GetEncoding(Resources2.StringTable.GetString(42)).GetString(new Byte[] { 0xbb, 0xb9, 0xd4, 0xad, 0xc4, 0xac, 0xc8, 0xcf, 0xc9, 0xe8, 0xd6, 0xc3 });
        }

        public static string DecodeUtf7Text()
        {
            return System.Text.Encoding.UTF7.GetString(new Byte[] { 0x70, 0x70, 0x73, 0x78, 0x20, 0x28, 0x2b, 0x41, 0x43, 0x6f, 0x2d, 0x2e, 0x70, 0x70, 0x73, 0x78, 0x29 });
        }

        public static string DecodeDefaultUnicodeText()
        {
            return System.Text.Encoding.GetEncoding(Resources2.StringTable.GetString(0)).GetString(new Byte[] { 0x77, 0x0, 0x70, 0x0, 0x64, 0x0, 0x20, 0x0, 0x28, 0x0, 0x2a, 0x0, 0x2e, 0x0, 0x77, 0x0, 0x70, 0x0, 0x64, 0x0, 0x29, 0x0 });
        }

        public static string DecodeUtf32Label()
        {
            return System.Text.Encoding.UTF32.GetString(new Byte[] { 0x53, 0x0, 0x0, 0x0, 0x65, 0x0, 0x0, 0x0, 0x67, 0x0, 0x0, 0x0, 0x6f, 0x0, 0x0, 0x0, 0x65, 0x0, 0x0, 0x0, 0x20, 0x0, 0x0, 0x0, 0x55, 0x0, 0x0, 0x0, 0x49, 0x0, 0x0, 0x0 });
        }

        public static string DecodeAnsiText()
        {
            return System.Text.Encoding.GetEncoding(Resources2.StringTable.GetString(42)).GetString(new Byte[] { 0x69, 0x71, 0x79, 0x20, 0x28, 0x2a, 0x2e, 0x69, 0x71, 0x79, 0x29 });
        }

        public static string DecodeUtf8Text()
        {
            return System.Text.Encoding.UTF8.GetString(new Byte[] { 0x61, 0x74, 0x6f, 0x6d, 0x20, 0x28, 0x2a, 0x2e, 0x61, 0x74, 0x6f, 0x6d, 0x29 });
        }

        public static string DecodeUtf32Bytes()
        {
            return System.Text.Encoding.UTF32.GetString(new Byte[] { 0x64, 0x0, 0x0, 0x0, 0x6f, 0x0, 0x0, 0x0, 0x63, 0x0, 0x0, 0x0, 0x78, 0x0, 0x0, 0x0, 0x20, 0x0, 0x0, 0x0, 0x28, 0x0, 0x0, 0x0, 0x2a, 0x0, 0x0, 0x0, 0x2e, 0x0, 0x0, 0x0, 0x64, 0x0, 0x0, 0x0, 0x6f, 0x0, 0x0, 0x0, 0x63, 0x0, 0x0, 0x0, 0x78, 0x0, 0x0, 0x0, 0x29, 0x0, 0x0, 0x0 });
        }
    }
}
