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
            this.cancelButton.Text = this.y8v4yfItVk8(Resources2.StringTable.GetString(115304));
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
            this.okButton.Text = this.AC442NRvMLf(Resources2.StringTable.GetString(115332));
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
            this.tabPage1.Text = this.cqK4WzYiiPT();
            this.tabPage1.UseVisualStyleBackColor = true;
            //
            // checkedListBox1
            //
            this.checkedListBox1.FormattingEnabled = true;
            this.checkedListBox1.Items.AddRange(new object[] {
            this.vRG4vUIhD0t(),
            this.L7c4pR1osSj(),
            this.XHs4xu7E0tu(Resources2.StringTable.GetString(115360)),
            this.NZe4ADt2jkt(),
            this.FlS4wNnPtC4(),
            this.oCe4AUWAjwQ(),
            this.HRG4EjlmSuK(Resources2.StringTable.GetString(115412)),
            this.wBB46HiFSyi(),
            this.SE84us9IX6t(Resources2.StringTable.GetString(115464)),
            this.ALi4ykihe7H(),
            this.ACH4w5oOeE1(),
            this.aAA4YHdbHbD(),
            this.cud4G1qquvq(),
            this.YXe4bow5n6U(),
            this.Sti4Epl4Zsx(Resources2.StringTable.GetString(115516)),
            this.usq4bQAWM7b(),
            this.kFo4vcsBa6w()});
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
            this.tabPage2.Text = this.t0842RBJHj2(Resources2.StringTable.GetString(115568));
            this.tabPage2.UseVisualStyleBackColor = true;
            //
            // checkedListBox2
            //
            this.checkedListBox2.FormattingEnabled = true;
            this.checkedListBox2.Items.AddRange(new object[] {
            this.muI4xICZaY6(Resources2.StringTable.GetString(115596)),
            this.lbH4vSjamrl(),
            this.yFR4Ec4QDs0(),
            this.L0R4sQYvFwd(),
            this.kjX4vOBZJPT(),
            this.c2p4pj61u0a(),
            this.TJM4xkoLjl0(Resources2.StringTable.GetString(115648)),
            this.Q3P48IpajJO(Resources2.StringTable.GetString(115700)),
            this.niV4pnUGBOM(),
            this.Rf54vryrFJW(Resources2.StringTable.GetString(115752)),
            this.ia94y5ATJBs(Resources2.StringTable.GetString(115804)),
            this.MTy4Yb5uepW(Resources2.StringTable.GetString(115856)),
            this.z604AG3f40l(),
            this.Ubt4sy92gxd(),
            this.HPi4yPYirIK(),
            this.dCv4R3IlIty(Resources2.StringTable.GetString(115908)),
            this.l1R4Ga50sPv(),
            this.UY24GNECnwd(Resources2.StringTable.GetString(115960)),
            this.hk84xKtcIVR(),
            this.O6O4pEFx3v6(),
            this.sH04bkIJDcp(),
            this.apW4v8LXEfO(),
            this.Yn64uQOteyV(),
            this.chR4YmraSpj(Resources2.StringTable.GetString(116012)),
            this.g9E4yO9TMWR(Resources2.StringTable.GetString(116064)),
            this.OZR4G8DuUiT(),
            this.q9i4EwExl92(Resources2.StringTable.GetString(116116)),
            this.orp46XxLB3d(Resources2.StringTable.GetString(116168)),
            this.KPU4p04ODEd(),
            this.dya4pHH0W5e(),
            this.IuH4sAjiiny(Resources2.StringTable.GetString(116220)),
            this.YCE4x6mmjo5(),
            this.eHW4ys2LUGU(Resources2.StringTable.GetString(116272)),
            this.Afx4XorgtNF(Resources2.StringTable.GetString(116324)),
            this.WFh4Wmg9IoB(Resources2.StringTable.GetString(116376)),
            this.hu84uDdHmYA(Resources2.StringTable.GetString(116428)),
            this.TnS4wGGIlGQ(Resources2.StringTable.GetString(116480)),
            this.ml44uS3LeuM(),
            this.lRE423abtXe(),
            this.UQY4RqoaylT(),
            this.M2Y4xpH6e6U(Resources2.StringTable.GetString(116532)),
            this.Gi14Xqrgbbf()});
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
            this.tabPage3.Text = this.dwC4yIIULuP();
            this.tabPage3.UseVisualStyleBackColor = true;
            //
            // checkedListBox3
            //
            this.checkedListBox3.FormattingEnabled = true;
            this.checkedListBox3.Items.AddRange(new object[] {
            this.lEC4W6apyZj(Resources2.StringTable.GetString(116584)),
            this.aTR4u8ejUSi(),
            this.k5N46xhACtZ(),
            this.dig4yaBoqX4(),
            this.LTB4vXUWgQH(),
            this.akI4bOIEvx2(),
            this.EIb4wCUkhSQ(),
            this.K214b7iYgBL(),
            this.YwO4xx7wWih(Resources2.StringTable.GetString(116636)),
            this.rkB4XtS4111(Resources2.StringTable.GetString(116688)),
            this.ThZ4Gic6bh5(Resources2.StringTable.GetString(116740)),
            this.chs4wLDTNUC(),
            this.qME4bHXJalv(Resources2.StringTable.GetString(116792)),
            this.u0N4sYW6bvw(),
            this.tgL4s5dBsaJ(),
            this.ATR46d33fDA(),
            this.KII4Y6MO6qX(Resources2.StringTable.GetString(116844)),
            this.slv4E3mrb4y(),
            this.YCD4yGlEBWW(),
            this.cfg4uPLtO6t(Resources2.StringTable.GetString(116896)),
            this.zQ44MgytJjV(),
            this.qoI4uKRlxHJ(Resources2.StringTable.GetString(116948)),
            this.aIL4WFgSc8A(),
            this.pJ54b5RNPIO(Resources2.StringTable.GetString(117000)),
            this.v5k4vieNm6V()});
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
            this.tabPage4.Text = this.u7e4Yziy3Ov(Resources2.StringTable.GetString(117052));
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
            this.checkBox1.Text = this.dcI4YSBy2EC();
            this.checkBox1.UseVisualStyleBackColor = true;
            //
            // button1
            //
            this.button1.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
            this.button1.Location = new System.Drawing.Point(67, 379);
            this.button1.Name = Resources2.StringTable.GetString(21424);
            this.button1.Size = new System.Drawing.Size(95, 192);
            this.button1.TabIndex = 54;
            this.button1.Text = this.ojY4wg4naaQ();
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
            this.checkBox2.Text = this.R3a4WrUbVC6();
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
            this.checkBox3.Text = this.Lsp4YVvy0Y8();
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
            this.checkBox4.Text = this.Y8N4Yh3lcK1();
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
            this.checkBox5.Text = this.Arc4wrfd9yc(Resources2.StringTable.GetString(117080));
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
            this.Font = new System.Drawing.Font(this.kaj4xeMpSNS(), 196.25F);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = Resources2.StringTable.GetString(21582);
            this.ShowInTaskbar = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
            this.Text = this.h024RE1ZIgt();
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
