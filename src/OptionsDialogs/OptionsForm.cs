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

        private string CancelButtonText(string value) { return value; }
        private string OkButtonText(string value) { return value; }
        private string TabPage1Text() { return nameof(TabPage1Text); }
        private string CheckedListBox1Item1() { return nameof(CheckedListBox1Item1); }
        private string CheckedListBox1Item2() { return nameof(CheckedListBox1Item2); }
        private string CheckedListBox1Item3(string value) { return value; }
        private string CheckedListBox1Item4() { return nameof(CheckedListBox1Item4); }
        private string CheckedListBox1Item5() { return nameof(CheckedListBox1Item5); }
        private string CheckedListBox1Item6() { return nameof(CheckedListBox1Item6); }
        private string CheckedListBox1Item7(string value) { return value; }
        private string CheckedListBox1Item8() { return nameof(CheckedListBox1Item8); }
        private string CheckedListBox1Item9(string value) { return value; }
        private string CheckedListBox1Item10() { return nameof(CheckedListBox1Item10); }
        private string CheckedListBox1Item11() { return nameof(CheckedListBox1Item11); }
        private string CheckedListBox1Item12() { return nameof(CheckedListBox1Item12); }
        private string CheckedListBox1Item13() { return nameof(CheckedListBox1Item13); }
        private string CheckedListBox1Item14() { return nameof(CheckedListBox1Item14); }
        private string CheckedListBox1Item15(string value) { return value; }
        private string CheckedListBox1Item16() { return nameof(CheckedListBox1Item16); }
        private string CheckedListBox1Item17() { return nameof(CheckedListBox1Item17); }
        private string TabPage2Text(string value) { return value; }
        private string CheckedListBox2Item1(string value) { return value; }
        private string CheckedListBox2Item2() { return nameof(CheckedListBox2Item2); }
        private string CheckedListBox2Item3() { return nameof(CheckedListBox2Item3); }
        private string CheckedListBox2Item4() { return nameof(CheckedListBox2Item4); }
        private string CheckedListBox2Item5() { return nameof(CheckedListBox2Item5); }
        private string CheckedListBox2Item6() { return nameof(CheckedListBox2Item6); }
        private string CheckedListBox2Item7(string value) { return value; }
        private string CheckedListBox2Item8(string value) { return value; }
        private string CheckedListBox2Item9() { return nameof(CheckedListBox2Item9); }
        private string CheckedListBox2Item10(string value) { return value; }
        private string CheckedListBox2Item11(string value) { return value; }
        private string CheckedListBox2Item12(string value) { return value; }
        private string CheckedListBox2Item13() { return nameof(CheckedListBox2Item13); }
        private string CheckedListBox2Item14() { return nameof(CheckedListBox2Item14); }
        private string CheckedListBox2Item15() { return nameof(CheckedListBox2Item15); }
        private string CheckedListBox2Item16(string value) { return value; }
        private string CheckedListBox2Item17() { return nameof(CheckedListBox2Item17); }
        private string CheckedListBox2Item18(string value) { return value; }
        private string CheckedListBox2Item19() { return nameof(CheckedListBox2Item19); }
        private string CheckedListBox2Item20() { return nameof(CheckedListBox2Item20); }
        private string CheckedListBox2Item21() { return nameof(CheckedListBox2Item21); }
        private string CheckedListBox2Item22() { return nameof(CheckedListBox2Item22); }
        private string CheckedListBox2Item23() { return nameof(CheckedListBox2Item23); }
        private string CheckedListBox2Item24(string value) { return value; }
        private string CheckedListBox2Item25(string value) { return value; }
        private string CheckedListBox2Item26() { return nameof(CheckedListBox2Item26); }
        private string CheckedListBox2Item27(string value) { return value; }
        private string CheckedListBox2Item28(string value) { return value; }
        private string CheckedListBox2Item29() { return nameof(CheckedListBox2Item29); }
        private string CheckedListBox2Item30() { return nameof(CheckedListBox2Item30); }
        private string CheckedListBox2Item31(string value) { return value; }
        private string CheckedListBox2Item32() { return nameof(CheckedListBox2Item32); }
        private string CheckedListBox2Item33(string value) { return value; }
        private string CheckedListBox2Item34(string value) { return value; }
        private string CheckedListBox2Item35(string value) { return value; }
        private string CheckedListBox2Item36(string value) { return value; }
        private string CheckedListBox2Item37(string value) { return value; }
        private string CheckedListBox2Item38() { return nameof(CheckedListBox2Item38); }
        private string CheckedListBox2Item39() { return nameof(CheckedListBox2Item39); }
        private string CheckedListBox2Item40() { return nameof(CheckedListBox2Item40); }
        private string CheckedListBox2Item41(string value) { return value; }
        private string CheckedListBox2Item42() { return nameof(CheckedListBox2Item42); }
        private string TabPage3Text() { return nameof(TabPage3Text); }
        private string CheckedListBox3Item1(string value) { return value; }
        private string CheckedListBox3Item2() { return nameof(CheckedListBox3Item2); }
        private string CheckedListBox3Item3() { return nameof(CheckedListBox3Item3); }
        private string CheckedListBox3Item4() { return nameof(CheckedListBox3Item4); }
        private string CheckedListBox3Item5() { return nameof(CheckedListBox3Item5); }
        private string CheckedListBox3Item6() { return nameof(CheckedListBox3Item6); }
        private string CheckedListBox3Item7() { return nameof(CheckedListBox3Item7); }
        private string CheckedListBox3Item8() { return nameof(CheckedListBox3Item8); }
        private string CheckedListBox3Item9(string value) { return value; }
        private string CheckedListBox3Item10(string value) { return value; }
        private string CheckedListBox3Item11(string value) { return value; }
        private string CheckedListBox3Item12() { return nameof(CheckedListBox3Item12); }
        private string CheckedListBox3Item13(string value) { return value; }
        private string CheckedListBox3Item14() { return nameof(CheckedListBox3Item14); }
        private string CheckedListBox3Item15() { return nameof(CheckedListBox3Item15); }
        private string CheckedListBox3Item16() { return nameof(CheckedListBox3Item16); }
        private string CheckedListBox3Item17(string value) { return value; }
        private string CheckedListBox3Item18() { return nameof(CheckedListBox3Item18); }
        private string CheckedListBox3Item19() { return nameof(CheckedListBox3Item19); }
        private string CheckedListBox3Item20(string value) { return value; }
        private string CheckedListBox3Item21() { return nameof(CheckedListBox3Item21); }
        private string CheckedListBox3Item22(string value) { return value; }
        private string CheckedListBox3Item23() { return nameof(CheckedListBox3Item23); }
        private string CheckedListBox3Item24(string value) { return value; }
        private string CheckedListBox3Item25() { return nameof(CheckedListBox3Item25); }
        private string TabPage4Text(string value) { return value; }
        private string CheckBox1Text() { return nameof(CheckBox1Text); }
        private string Button1Text() { return nameof(Button1Text); }
        private string CheckBox2Text() { return nameof(CheckBox2Text); }
        private string CheckBox3Text() { return nameof(CheckBox3Text); }
        private string CheckBox4Text() { return nameof(CheckBox4Text); }
        private string CheckBox5Text(string value) { return value; }
        private string FormFontName() { return nameof(FormFontName); }
        private string FormTitle() { return nameof(FormTitle); }
    }
}
