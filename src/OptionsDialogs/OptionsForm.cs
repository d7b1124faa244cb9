namespace OptionsDialogs
{
    using System;
    using System.Windows.Forms;

    // The parts of the options dialog that its builder (OptionsForm.designer.cs) uses and the first
    // commit does not hold. Display helpers hand on the string-table token they are given; those
    // called without one give their own name as an opaque token (their text is not in the first commit).
    public partial class OptionsForm : Form
    {
        private System.ComponentModel.IContainer components;
        private System.Windows.Forms.Button cancelButton;
        private System.Windows.Forms.Button okButton;
        private System.Windows.Forms.TabControl tabControl;
        private System.Windows.Forms.TabPage tabPage1;
        private System.Windows.Forms.CheckedListBox checkedListBox1;
        private System.Windows.Forms.TabPage tabPage2;
        private System.Windows.Forms.CheckedListBox checkedListBox2;
        private System.Windows.Forms.TabPage tabPage3;
        private System.Windows.Forms.CheckedListBox checkedListBox3;
        private System.Windows.Forms.TabPage tabPage4;
        private System.Windows.Forms.CheckBox checkBox1;
        private System.Windows.Forms.ToolTip toolTip;
        private System.Windows.Forms.Button button1;
        private System.Windows.Forms.CheckBox checkBox2;
        private System.Windows.Forms.CheckBox checkBox3;
        private System.Windows.Forms.CheckBox checkBox4;
        private System.Windows.Forms.CheckBox checkBox5;

        public OptionsForm()
        {
            this.InitializeComponent();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && (this.components != null))
            {
                this.components.Dispose();
            }
            base.Dispose(disposing);
        }

        // Cancel: the button's own DialogResult closes the dialog.
        private void cancelButton_Click(object sender, EventArgs e)
        {
        }

        // OK, the dialog's AcceptButton, has no DialogResult of its own: it closes the dialog with OK.
        private void okButton_Click(object sender, EventArgs e)
        {
            this.DialogResult = System.Windows.Forms.DialogResult.OK;
        }

        // The three check lists show the item under the pointer in the dialog's tool tip.
        private void checkedListBox1_MouseMove(object sender, MouseEventArgs e)
        {
            this.ShowItemToolTip(this.checkedListBox1, e);
        }

        private void checkedListBox2_MouseMove(object sender, MouseEventArgs e)
        {
            this.ShowItemToolTip(this.checkedListBox2, e);
        }

        private void checkedListBox3_MouseMove(object sender, MouseEventArgs e)
        {
            this.ShowItemToolTip(this.checkedListBox3, e);
        }

        private void ShowItemToolTip(CheckedListBox list, MouseEventArgs e)
        {
            int index = list.IndexFromPoint(e.Location);
            string text = index < 0 ? string.Empty : list.GetItemText(list.Items[index]);
            if (this.toolTip.GetToolTip(list) != text)
            {
                this.toolTip.SetToolTip(list, text);
            }
        }

        private void button1_Click(object sender, EventArgs e)
        {
        }

        private void checkBox2_CheckedChanged(object sender, EventArgs e)
        {
        }

        private void checkBox3_CheckedChanged(object sender, EventArgs e)
        {
        }

        private void checkBox4_CheckedChanged(object sender, EventArgs e)
        {
        }

        private void checkBox5_CheckedChanged(object sender, EventArgs e)
        {
        }

        private void OptionsForm_Load(object sender, EventArgs e)
        {
        }

        private string y8v4yfItVk8(string value) { return value; }
        private string AC442NRvMLf(string value) { return value; }
        private string cqK4WzYiiPT() { return nameof(cqK4WzYiiPT); }
        private string vRG4vUIhD0t() { return nameof(vRG4vUIhD0t); }
        private string L7c4pR1osSj() { return nameof(L7c4pR1osSj); }
        private string XHs4xu7E0tu(string value) { return value; }
        private string NZe4ADt2jkt() { return nameof(NZe4ADt2jkt); }
        private string FlS4wNnPtC4() { return nameof(FlS4wNnPtC4); }
        private string oCe4AUWAjwQ() { return nameof(oCe4AUWAjwQ); }
        private string HRG4EjlmSuK(string value) { return value; }
        private string wBB46HiFSyi() { return nameof(wBB46HiFSyi); }
        private string SE84us9IX6t(string value) { return value; }
        private string ALi4ykihe7H() { return nameof(ALi4ykihe7H); }
        private string ACH4w5oOeE1() { return nameof(ACH4w5oOeE1); }
        private string aAA4YHdbHbD() { return nameof(aAA4YHdbHbD); }
        private string cud4G1qquvq() { return nameof(cud4G1qquvq); }
        private string YXe4bow5n6U() { return nameof(YXe4bow5n6U); }
        private string Sti4Epl4Zsx(string value) { return value; }
        private string usq4bQAWM7b() { return nameof(usq4bQAWM7b); }
        private string kFo4vcsBa6w() { return nameof(kFo4vcsBa6w); }
        private string t0842RBJHj2(string value) { return value; }
        private string muI4xICZaY6(string value) { return value; }
        private string lbH4vSjamrl() { return nameof(lbH4vSjamrl); }
        private string yFR4Ec4QDs0() { return nameof(yFR4Ec4QDs0); }
        private string L0R4sQYvFwd() { return nameof(L0R4sQYvFwd); }
        private string kjX4vOBZJPT() { return nameof(kjX4vOBZJPT); }
        private string c2p4pj61u0a() { return nameof(c2p4pj61u0a); }
        private string TJM4xkoLjl0(string value) { return value; }
        private string Q3P48IpajJO(string value) { return value; }
        private string niV4pnUGBOM() { return nameof(niV4pnUGBOM); }
        private string Rf54vryrFJW(string value) { return value; }
        private string ia94y5ATJBs(string value) { return value; }
        private string MTy4Yb5uepW(string value) { return value; }
        private string z604AG3f40l() { return nameof(z604AG3f40l); }
        private string Ubt4sy92gxd() { return nameof(Ubt4sy92gxd); }
        private string HPi4yPYirIK() { return nameof(HPi4yPYirIK); }
        private string dCv4R3IlIty(string value) { return value; }
        private string l1R4Ga50sPv() { return nameof(l1R4Ga50sPv); }
        private string UY24GNECnwd(string value) { return value; }
        private string hk84xKtcIVR() { return nameof(hk84xKtcIVR); }
        private string O6O4pEFx3v6() { return nameof(O6O4pEFx3v6); }
        private string sH04bkIJDcp() { return nameof(sH04bkIJDcp); }
        private string apW4v8LXEfO() { return nameof(apW4v8LXEfO); }
        private string Yn64uQOteyV() { return nameof(Yn64uQOteyV); }
        private string chR4YmraSpj(string value) { return value; }
        private string g9E4yO9TMWR(string value) { return value; }
        private string OZR4G8DuUiT() { return nameof(OZR4G8DuUiT); }
        private string q9i4EwExl92(string value) { return value; }
        private string orp46XxLB3d(string value) { return value; }
        private string KPU4p04ODEd() { return nameof(KPU4p04ODEd); }
        private string dya4pHH0W5e() { return nameof(dya4pHH0W5e); }
        private string IuH4sAjiiny(string value) { return value; }
        private string YCE4x6mmjo5() { return nameof(YCE4x6mmjo5); }
        private string eHW4ys2LUGU(string value) { return value; }
        private string Afx4XorgtNF(string value) { return value; }
        private string WFh4Wmg9IoB(string value) { return value; }
        private string hu84uDdHmYA(string value) { return value; }
        private string TnS4wGGIlGQ(string value) { return value; }
        private string ml44uS3LeuM() { return nameof(ml44uS3LeuM); }
        private string lRE423abtXe() { return nameof(lRE423abtXe); }
        private string UQY4RqoaylT() { return nameof(UQY4RqoaylT); }
        private string M2Y4xpH6e6U(string value) { return value; }
        private string Gi14Xqrgbbf() { return nameof(Gi14Xqrgbbf); }
        private string dwC4yIIULuP() { return nameof(dwC4yIIULuP); }
        private string lEC4W6apyZj(string value) { return value; }
        private string aTR4u8ejUSi() { return nameof(aTR4u8ejUSi); }
        private string k5N46xhACtZ() { return nameof(k5N46xhACtZ); }
        private string dig4yaBoqX4() { return nameof(dig4yaBoqX4); }
        private string LTB4vXUWgQH() { return nameof(LTB4vXUWgQH); }
        private string akI4bOIEvx2() { return nameof(akI4bOIEvx2); }
        private string EIb4wCUkhSQ() { return nameof(EIb4wCUkhSQ); }
        private string K214b7iYgBL() { return nameof(K214b7iYgBL); }
        private string YwO4xx7wWih(string value) { return value; }
        private string rkB4XtS4111(string value) { return value; }
        private string ThZ4Gic6bh5(string value) { return value; }
        private string chs4wLDTNUC() { return nameof(chs4wLDTNUC); }
        private string qME4bHXJalv(string value) { return value; }
        private string u0N4sYW6bvw() { return nameof(u0N4sYW6bvw); }
        private string tgL4s5dBsaJ() { return nameof(tgL4s5dBsaJ); }
        private string ATR46d33fDA() { return nameof(ATR46d33fDA); }
        private string KII4Y6MO6qX(string value) { return value; }
        private string slv4E3mrb4y() { return nameof(slv4E3mrb4y); }
        private string YCD4yGlEBWW() { return nameof(YCD4yGlEBWW); }
        private string cfg4uPLtO6t(string value) { return value; }
        private string zQ44MgytJjV() { return nameof(zQ44MgytJjV); }
        private string qoI4uKRlxHJ(string value) { return value; }
        private string aIL4WFgSc8A() { return nameof(aIL4WFgSc8A); }
        private string pJ54b5RNPIO(string value) { return value; }
        private string v5k4vieNm6V() { return nameof(v5k4vieNm6V); }
        private string u7e4Yziy3Ov(string value) { return value; }
        private string dcI4YSBy2EC() { return nameof(dcI4YSBy2EC); }
        private string ojY4wg4naaQ() { return nameof(ojY4wg4naaQ); }
        private string R3a4WrUbVC6() { return nameof(R3a4WrUbVC6); }
        private string Lsp4YVvy0Y8() { return nameof(Lsp4YVvy0Y8); }
        private string Y8N4Yh3lcK1() { return nameof(Y8N4Yh3lcK1); }
        private string Arc4wrfd9yc(string value) { return value; }
        private string kaj4xeMpSNS() { return nameof(kaj4xeMpSNS); }
        private string h024RE1ZIgt() { return nameof(h024RE1ZIgt); }
    }
}
