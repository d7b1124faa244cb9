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
            this.dVA4tGjidb1 = new System.ComponentModel.Container();
            this.OUe4t5Hy5rV = new System.Windows.Forms.Button();
            this.SfH4tJoqiLt = new System.Windows.Forms.Button();
            this.uuh4tDeBEXU = new System.Windows.Forms.TabControl();
            this.hqy4tdJP2xn = new System.Windows.Forms.TabPage();
            this.uaZ4t3CgACv = new System.Windows.Forms.CheckedListBox();
            this.xeo4tYh6eZx = new System.Windows.Forms.TabPage();
            this.kDS4tKbng5U = new System.Windows.Forms.CheckedListBox();
            this.MjA4tFd65dH = new System.Windows.Forms.TabPage();
            this.Evp4tPSrrmv = new System.Windows.Forms.CheckedListBox();
            this.RMp4tNoK7fn = new System.Windows.Forms.TabPage();
            this.XBn4tB3clHg = new System.Windows.Forms.CheckBox();
            this.ef74tkOcJLd = new System.Windows.Forms.ToolTip(this.dVA4tGjidb1);
            this.OJU4tTrKFnQ = new System.Windows.Forms.Button();
            this.e7d4tAdX39H = new System.Windows.Forms.CheckBox();
            this.Xdm4tOh0ZyD = new System.Windows.Forms.CheckBox();
            this.Gks4tf1jMSO = new System.Windows.Forms.CheckBox();
            this.TeW4tSfpvrL = new System.Windows.Forms.CheckBox();
            this.uuh4tDeBEXU.SuspendLayout();
            this.hqy4tdJP2xn.SuspendLayout();
            this.xeo4tYh6eZx.SuspendLayout();
            this.MjA4tFd65dH.SuspendLayout();
            this.RMp4tNoK7fn.SuspendLayout();
            this.SuspendLayout();
            //
            // OUe4t5Hy5rV
            //
            this.OUe4t5Hy5rV.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.OUe4t5Hy5rV.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
            this.OUe4t5Hy5rV.Location = new System.Drawing.Point(421, 380);
            this.OUe4t5Hy5rV.Name = Resources2.StringTable.GetString(9072);
            this.OUe4t5Hy5rV.Size = new System.Drawing.Size(15, 75);
            this.OUe4t5Hy5rV.TabIndex = 173;
            this.OUe4t5Hy5rV.Text = this.y8v4yfItVk8(Resources2.StringTable.GetString(115304));
            this.OUe4t5Hy5rV.UseVisualStyleBackColor = true;
            this.OUe4t5Hy5rV.Click += new System.EventHandler(this.wwb4DvfHlIE);
            //
            // SfH4tJoqiLt
            //
            this.SfH4tJoqiLt.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
            this.SfH4tJoqiLt.Location = new System.Drawing.Point(332, 379);
            this.SfH4tJoqiLt.Name = Resources2.StringTable.GetString(9088);
            this.SfH4tJoqiLt.Size = new System.Drawing.Size(110, 84);
            this.SfH4tJoqiLt.TabIndex = 36;
            this.SfH4tJoqiLt.Text = this.AC442NRvMLf(Resources2.StringTable.GetString(115332));
            this.SfH4tJoqiLt.UseVisualStyleBackColor = true;
            this.SfH4tJoqiLt.Click += new System.EventHandler(this.sR54n545d34);
            //
            // uuh4tDeBEXU
            //
            this.uuh4tDeBEXU.Controls.Add(this.hqy4tdJP2xn);
            this.uuh4tDeBEXU.Controls.Add(this.xeo4tYh6eZx);
            this.uuh4tDeBEXU.Controls.Add(this.MjA4tFd65dH);
            this.uuh4tDeBEXU.Controls.Add(this.RMp4tNoK7fn);
            this.uuh4tDeBEXU.Location = new System.Drawing.Point(109, 142);
            this.uuh4tDeBEXU.Name = Resources2.StringTable.GetString(9104);
            this.uuh4tDeBEXU.SelectedIndex = 0;
            this.uuh4tDeBEXU.Size = new System.Drawing.Size(487, 336);
            this.uuh4tDeBEXU.TabIndex = 183;
            //
            // hqy4tdJP2xn
            //
            this.hqy4tdJP2xn.Controls.Add(this.uaZ4t3CgACv);
            this.hqy4tdJP2xn.Location = new System.Drawing.Point(164, 151);
            this.hqy4tdJP2xn.Name = Resources2.StringTable.GetString(9172);
            this.hqy4tdJP2xn.Padding = new System.Windows.Forms.Padding(157);
            this.hqy4tdJP2xn.Size = new System.Drawing.Size(481, 312);
            this.hqy4tdJP2xn.TabIndex = 162;
            this.hqy4tdJP2xn.Text = this.cqK4WzYiiPT();
            this.hqy4tdJP2xn.UseVisualStyleBackColor = true;
            //
            // uaZ4t3CgACv
            //
            this.uaZ4t3CgACv.FormattingEnabled = true;
            this.uaZ4t3CgACv.Items.AddRange(new object[] {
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
            this.uaZ4t3CgACv.Location = new System.Drawing.Point(188, 40);
            this.uaZ4t3CgACv.Name = Resources2.StringTable.GetString(9188);
            this.uaZ4t3CgACv.Size = new System.Drawing.Size(469, 294);
            this.uaZ4t3CgACv.TabIndex = 226;
            this.uaZ4t3CgACv.MouseMove += new System.Windows.Forms.MouseEventHandler(this.Qoe4k0OPmfP);
            //
            // xeo4tYh6eZx
            //
            this.xeo4tYh6eZx.Controls.Add(this.kDS4tKbng5U);
            this.xeo4tYh6eZx.Location = new System.Drawing.Point(149, 56);
            this.xeo4tYh6eZx.Name = Resources2.StringTable.GetString(9256);
            this.xeo4tYh6eZx.Padding = new System.Windows.Forms.Padding(94);
            this.xeo4tYh6eZx.Size = new System.Drawing.Size(482, 310);
            this.xeo4tYh6eZx.TabIndex = 22;
            this.xeo4tYh6eZx.Text = this.t0842RBJHj2(Resources2.StringTable.GetString(115568));
            this.xeo4tYh6eZx.UseVisualStyleBackColor = true;
            //
            // kDS4tKbng5U
            //
            this.kDS4tKbng5U.FormattingEnabled = true;
            this.kDS4tKbng5U.Items.AddRange(new object[] {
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
            this.kDS4tKbng5U.Location = new System.Drawing.Point(123, 104);
            this.kDS4tKbng5U.Name = Resources2.StringTable.GetString(9310);
            this.kDS4tKbng5U.Size = new System.Drawing.Size(471, 278);
            this.kDS4tKbng5U.TabIndex = 47;
            this.kDS4tKbng5U.MouseMove += new System.Windows.Forms.MouseEventHandler(this.qoq4BDBpNsp);
            //
            // MjA4tFd65dH
            //
            this.MjA4tFd65dH.Controls.Add(this.Evp4tPSrrmv);
            this.MjA4tFd65dH.Location = new System.Drawing.Point(98, 60);
            this.MjA4tFd65dH.Name = Resources2.StringTable.GetString(9394);
            this.MjA4tFd65dH.Size = new System.Drawing.Size(481, 312);
            this.MjA4tFd65dH.TabIndex = 34;
            this.MjA4tFd65dH.Text = this.dwC4yIIULuP();
            this.MjA4tFd65dH.UseVisualStyleBackColor = true;
            //
            // Evp4tPSrrmv
            //
            this.Evp4tPSrrmv.FormattingEnabled = true;
            this.Evp4tPSrrmv.Items.AddRange(new object[] {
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
            this.Evp4tPSrrmv.Location = new System.Drawing.Point(34, 7);
            this.Evp4tPSrrmv.Name = Resources2.StringTable.GetString(9502);
            this.Evp4tPSrrmv.Size = new System.Drawing.Size(472, 278);
            this.Evp4tPSrrmv.TabIndex = 115;
            this.Evp4tPSrrmv.MouseMove += new System.Windows.Forms.MouseEventHandler(this.tpD4KldnKZ2);
            //
            // RMp4tNoK7fn
            //
            this.RMp4tNoK7fn.Controls.Add(this.XBn4tB3clHg);
            this.RMp4tNoK7fn.Location = new System.Drawing.Point(123, 100);
            this.RMp4tNoK7fn.Name = Resources2.StringTable.GetString(9518);
            this.RMp4tNoK7fn.Size = new System.Drawing.Size(478, 308);
            this.RMp4tNoK7fn.TabIndex = 238;
            this.RMp4tNoK7fn.Text = this.u7e4Yziy3Ov(Resources2.StringTable.GetString(117052));
            this.RMp4tNoK7fn.UseVisualStyleBackColor = true;
            //
            // XBn4tB3clHg
            //
            this.XBn4tB3clHg.AutoSize = true;
            this.XBn4tB3clHg.Checked = true;
            this.XBn4tB3clHg.CheckState = System.Windows.Forms.CheckState.Checked;
            this.XBn4tB3clHg.Location = new System.Drawing.Point(131, 19);
            this.XBn4tB3clHg.Name = Resources2.StringTable.GetString(21406);
            this.XBn4tB3clHg.Size = new System.Drawing.Size(91, 221);
            this.XBn4tB3clHg.TabIndex = 231;
            this.XBn4tB3clHg.Text = this.dcI4YSBy2EC();
            this.XBn4tB3clHg.UseVisualStyleBackColor = true;
            //
            // OJU4tTrKFnQ
            //
            this.OJU4tTrKFnQ.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray;
            this.OJU4tTrKFnQ.Location = new System.Drawing.Point(67, 379);
            this.OJU4tTrKFnQ.Name = Resources2.StringTable.GetString(21424);
            this.OJU4tTrKFnQ.Size = new System.Drawing.Size(95, 192);
            this.OJU4tTrKFnQ.TabIndex = 54;
            this.OJU4tTrKFnQ.Text = this.ojY4wg4naaQ();
            this.OJU4tTrKFnQ.UseVisualStyleBackColor = true;
            this.OJU4tTrKFnQ.Click += new System.EventHandler(this.l2A45bWTUYg);
            //
            // e7d4tAdX39H
            //
            this.e7d4tAdX39H.AutoSize = true;
            this.e7d4tAdX39H.Checked = true;
            this.e7d4tAdX39H.CheckState = System.Windows.Forms.CheckState.Checked;
            this.e7d4tAdX39H.Location = new System.Drawing.Point(245, 74);
            this.e7d4tAdX39H.Name = Resources2.StringTable.GetString(21442);
            this.e7d4tAdX39H.Size = new System.Drawing.Size(251, 120);
            this.e7d4tAdX39H.TabIndex = 212;
            this.e7d4tAdX39H.Text = this.R3a4WrUbVC6();
            this.e7d4tAdX39H.UseVisualStyleBackColor = true;
            this.e7d4tAdX39H.CheckedChanged += new System.EventHandler(this.wwj4HVC9JiA);
            //
            // Xdm4tOh0ZyD
            //
            this.Xdm4tOh0ZyD.AutoSize = true;
            this.Xdm4tOh0ZyD.Checked = true;
            this.Xdm4tOh0ZyD.CheckState = System.Windows.Forms.CheckState.Checked;
            this.Xdm4tOh0ZyD.Location = new System.Drawing.Point(226, 229);
            this.Xdm4tOh0ZyD.Name = Resources2.StringTable.GetString(21460);
            this.Xdm4tOh0ZyD.Size = new System.Drawing.Size(31, 117);
            this.Xdm4tOh0ZyD.TabIndex = 53;
            this.Xdm4tOh0ZyD.Text = this.Lsp4YVvy0Y8();
            this.Xdm4tOh0ZyD.UseVisualStyleBackColor = true;
            this.Xdm4tOh0ZyD.CheckedChanged += new System.EventHandler(this.au949dS6FoC);
            //
            // Gks4tf1jMSO
            //
            this.Gks4tf1jMSO.AutoSize = true;
            this.Gks4tf1jMSO.Checked = true;
            this.Gks4tf1jMSO.CheckState = System.Windows.Forms.CheckState.Checked;
            this.Gks4tf1jMSO.Location = new System.Drawing.Point(98, 8);
            this.Gks4tf1jMSO.Name = Resources2.StringTable.GetString(21478);
            this.Gks4tf1jMSO.Size = new System.Drawing.Size(20, 129);
            this.Gks4tf1jMSO.TabIndex = 154;
            this.Gks4tf1jMSO.Text = this.Y8N4Yh3lcK1();
            this.Gks4tf1jMSO.UseVisualStyleBackColor = true;
            this.Gks4tf1jMSO.CheckedChanged += new System.EventHandler(this.Rvo4fGHhIG6);
            //
            // TeW4tSfpvrL
            //
            this.TeW4tSfpvrL.AutoSize = true;
            this.TeW4tSfpvrL.Checked = true;
            this.TeW4tSfpvrL.CheckState = System.Windows.Forms.CheckState.Checked;
            this.TeW4tSfpvrL.Location = new System.Drawing.Point(34, 109);
            this.TeW4tSfpvrL.Name = Resources2.StringTable.GetString(21564);
            this.TeW4tSfpvrL.Size = new System.Drawing.Size(220, 112);
            this.TeW4tSfpvrL.TabIndex = 26;
            this.TeW4tSfpvrL.Text = this.Arc4wrfd9yc(Resources2.StringTable.GetString(117080));
            this.TeW4tSfpvrL.UseVisualStyleBackColor = true;
            this.TeW4tSfpvrL.CheckedChanged += new System.EventHandler(this.YVk4kQgIxNc);
            //
            // OptionsForm
            //
            this.AcceptButton = this.SfH4tJoqiLt;
            this.BackColor = System.Drawing.Color.White;
            this.CancelButton = this.OUe4t5Hy5rV;
            this.ClientSize = new System.Drawing.Size(508, 414);
            this.Controls.Add(this.TeW4tSfpvrL);
            this.Controls.Add(this.Gks4tf1jMSO);
            this.Controls.Add(this.Xdm4tOh0ZyD);
            this.Controls.Add(this.e7d4tAdX39H);
            this.Controls.Add(this.uuh4tDeBEXU);
            this.Controls.Add(this.SfH4tJoqiLt);
            this.Controls.Add(this.OJU4tTrKFnQ);
            this.Controls.Add(this.OUe4t5Hy5rV);
            this.Font = new System.Drawing.Font(this.kaj4xeMpSNS(), 196.25F);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = Resources2.StringTable.GetString(21582);
            this.ShowInTaskbar = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
            this.Text = this.h024RE1ZIgt();
            this.Load += new System.EventHandler(this.wEY4fFgQw0d);
            this.uuh4tDeBEXU.ResumeLayout(false);
            this.hqy4tdJP2xn.ResumeLayout(false);
            this.xeo4tYh6eZx.ResumeLayout(false);
            this.MjA4tFd65dH.ResumeLayout(false);
            this.RMp4tNoK7fn.ResumeLayout(false);
            this.RMp4tNoK7fn.PerformLayout();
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
