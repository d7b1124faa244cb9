namespace FormsUi
{
    using System;
    using System.ComponentModel;
    using System.Windows.Forms;

    // The form's members that the first commit does not hold: container, constructor, Dispose,
    // the handlers InitializeComponents wires and the display helpers it calls.
    public partial class MainForm
    {
        private IContainer components;

        public MainForm()
        {
            InitializeComponents();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void AddFiles(string[] paths)
        {
            foreach (string path in paths)
            {
                fileList.Items.Add(path);
            }
        }

        // The list takes files dropped on it or on the hint label in front of it.
        private void fileList_DragEnter(object sender, DragEventArgs e)
        {
            e.Effect = e.Data.GetDataPresent(DataFormats.FileDrop) ? DragDropEffects.Copy : DragDropEffects.None;
        }

        private void fileList_DragOver(object sender, DragEventArgs e) => fileList_DragEnter(sender, e);
        private void fileList_DragDrop(object sender, DragEventArgs e) => AddFiles((string[])e.Data.GetData(DataFormats.FileDrop));
        private void dropHintLabel_DragEnter(object sender, DragEventArgs e) => fileList_DragEnter(sender, e);
        private void dropHintLabel_DragDrop(object sender, DragEventArgs e) => fileList_DragDrop(sender, e);
        private void fileList_ItemDrag(object sender, ItemDragEventArgs e) => fileList.DoDragDrop(e.Item, DragDropEffects.Move);

        // The first four list menu items start disabled and work on the selected files.
        private void fileList_SelectedIndexChanged(object sender, EventArgs e)
        {
            bool selected = fileList.SelectedItems.Count > 0;
            showItemMenuItem.Enabled = selected;
            openMenuItem.Enabled = selected;
            splitMenuItem.Enabled = selected;
            convertToMenuItem.Enabled = selected;
        }

        private void addFileButton_Click(object sender, EventArgs e)
        {
            if (openFileDialog.ShowDialog(this) == DialogResult.OK)
            {
                AddFiles(openFileDialog.FileNames);
            }
        }

        private void clearAllButton_Click(object sender, EventArgs e) => fileList.Items.Clear();
        private void clearAllMenuItem_Click(object sender, EventArgs e) => fileList.Items.Clear();

        // What these do is not in the first commit.
        private void fileList_ColumnClick(object sender, ColumnClickEventArgs e) { }
        private void fileList_DragLeave(object sender, EventArgs e) { }
        private void fileList_KeyDown(object sender, KeyEventArgs e) { }
        private void fileList_MouseDoubleClick(object sender, MouseEventArgs e) { }
        private void fileList_Resize(object sender, EventArgs e) { }
        private void showItemMenuItem_Click(object sender, EventArgs e) { }
        private void openMenuItem_Click(object sender, EventArgs e) { }
        private void splitMenuItem_Click(object sender, EventArgs e) { }
        private void convertToMenuItem_Click(object sender, EventArgs e) { }
        private void helpMenuItem_Click(object sender, EventArgs e) { }
        private void continuousCheckBox_CheckedChanged(object sender, EventArgs e) { }
        private void explodeCheckBox_CheckedChanged(object sender, EventArgs e) { }
        private void explodeCancelButton_Click(object sender, EventArgs e) { }
        private void settingsTabs_Selected(object sender, TabControlEventArgs e) { }
        private void textBox2_Validating(object sender, CancelEventArgs e) { }
        private void checkBoxId3_CheckedChanged(object sender, EventArgs e) { }
        private void comboBoxFadeType_MouseHover(object sender, EventArgs e) { }
        private void applyAudioSettingsButton_Click(object sender, EventArgs e) { }
        private void comboBoxStart_TextChanged(object sender, EventArgs e) { }
        private void comboBoxStart_MouseHover(object sender, EventArgs e) { }
        private void comboBoxStart_Validating(object sender, CancelEventArgs e) { }
        private void comboBoxCrop_TextChanged(object sender, EventArgs e) { }
        private void comboBoxCrop_MouseHover(object sender, EventArgs e) { }
        private void comboBoxCrop_Validating(object sender, CancelEventArgs e) { }
        private void textCropRotate_TextChanged(object sender, EventArgs e) { }
        private void textCropRotate_MouseHover(object sender, EventArgs e) { }
        private void textCropRotate_Validating(object sender, CancelEventArgs e) { }
        private void comboBoxRotate_SelectedIndexChanged(object sender, EventArgs e) { }
        private void defaultMenuItem_Click(object sender, EventArgs e) { }
        private void insertMenuItem_Click(object sender, EventArgs e) { }
        private void addFilesInsertMenuItem_Click(object sender, EventArgs e) { }
        private void outputSelectMenuItem_Click(object sender, EventArgs e) { }
        private void saveFileMenuItem_Click(object sender, EventArgs e) { }
        private void outputOptionMenuItem_Click(object sender, EventArgs e) { }
        private void dirDownButton_Click(object sender, EventArgs e) { }
        private void arrowDownButton_Click(object sender, EventArgs e) { }
        private void execButton_Click(object sender, EventArgs e) { }
        private void execAudioButton_Click(object sender, EventArgs e) { }
        private void linkLabel_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e) { }
        private void replaceStyleButton_Click(object sender, EventArgs e) { }
        private void replaceFilterButton_Click(object sender, EventArgs e) { }
        private void fileLevelButton_Click(object sender, EventArgs e) { }
        private void convertToButton_Click(object sender, EventArgs e) { }
        private void helpButton_Click(object sender, EventArgs e) { }
        private void cropRotateButton_Click(object sender, EventArgs e) { }
        private void clearTailButton_Click(object sender, EventArgs e) { }
        private void clearHeadButton_Click(object sender, EventArgs e) { }
        private void button1_Click(object sender, EventArgs e) { }
        private void MainForm_Load(object sender, EventArgs e) { }
        private void MainForm_FormClosing(object sender, FormClosingEventArgs e) { }
        private void MainForm_FormClosed(object sender, FormClosedEventArgs e) { }

        // Display text: each helper hands on the string-table value it is given; the others have none.
        private static string SplitCheckBoxText(string value) => value;
        private static string ContinuousCheckBoxText(string value) => value;
        private static string StatusStripText() => string.Empty;
        private static string StatusLabelText() => string.Empty;
        private static string ColumnHeader1Text() => string.Empty;
        private static string ColumnHeader2Text(string value) => value;
        private static string ColumnHeader3Text() => string.Empty;
        private static string ColumnHeader4Text() => string.Empty;
        private static string ColumnHeader5Text() => string.Empty;
        private static string ColumnHeader6Text() => string.Empty;
        private static string ColumnHeader7Text(string value) => value;
        private static string ColumnHeader8Text() => string.Empty;
        private static string ShowItemMenuItemText() => string.Empty;
        private static string OpenMenuItemText() => string.Empty;
        private static string SplitMenuItemText(string value) => value;
        private static string ConvertToMenuItemText() => string.Empty;
        private static string ClearAllMenuItemText() => string.Empty;
        private static string HelpMenuItemText() => string.Empty;
        private static string ExplodeCheckBoxText(string value) => value;
        private static string ExplodeCancelButtonText() => string.Empty;
        private static string TabPage1Text(string value) => value;
        private static string BitrateLabelText() => string.Empty;
        private static string TextBox2Text() => string.Empty;
        private static string CheckBoxId3Text() => string.Empty;
        private static string SpeedLabelText(string value) => value;
        private static string LabelFinId3Text(string value) => value;
        private static string VolumeLabelText(string value) => value;
        private static string ApplyAudioSettingsButtonText() => string.Empty;
        private static string TabPage2Text() => string.Empty;
        private static string LabelEndSilenceText() => string.Empty;
        private static string ComboBoxStartText(string value) => value;
        private static string LabelAudioOutputChannelsText() => string.Empty;
        private static string LabelOutputFormatText() => string.Empty;
        private static string LabelId3TitleText() => string.Empty;
        private static string LabelDurationText(string value) => value;
        private static string TabPage3Text() => string.Empty;
        private static string ComboBoxCropText() => string.Empty;
        private static string LabelCropDimensionsText() => string.Empty;
        private static string LabelHardSubText(string value) => value;
        private static string LabelContainerFormatText() => string.Empty;
        private static string LabelFrameRateText(string value) => value;
        private static string LabelTargetDeviceText() => string.Empty;
        private static string LabelClipInfoText(string value) => value;
        private static string TabPage4Text(string value) => value;
        private static string LabelFileText() => string.Empty;
        private static string ReplaceExtensionCheckBoxText() => string.Empty;
        private static string DefaultMenuItemText(string value) => value;
        private static string InsertMenuItemText(string value) => value;
        private static string AddFilesInsertMenuItemText() => string.Empty;
        private static string OutputSelectMenuItemText(string value) => value;
        private static string SaveFileMenuItemText() => string.Empty;
        private static string OutputOptionMenuItemText() => string.Empty;
        private static string DropHintLabelText() => string.Empty;
        private static string ExecButtonText() => string.Empty;
        private static string ExecAudioButtonText() => string.Empty;
        private static string LinkLabelText() => string.Empty;
        private static string AddFileButtonText() => string.Empty;
        private static string ReplaceStyleButtonText() => string.Empty;
        private static string ReplaceFilterButtonText() => string.Empty;
        private static string FileLevelButtonText() => string.Empty;
        private static string ConvertToButtonText(string value) => value;
        private static string HelpButtonText() => string.Empty;
        private static string ClearAllButtonText(string value) => value;
        private static string CropRotateButtonText(string value) => value;
        private static string ClearTailButtonText(string value) => value;
        private static string ClearHeadButtonText() => string.Empty;
        private static string Button1Text() => string.Empty;
        private static string FormTitle() => string.Empty;
        // Combo box items: never null, as Items.AddRange requires.
        private static object FadeTypeItem1() => string.Empty;
        private static object FadeTypeItem2() => string.Empty;
        private static object FadeTypeItem3() => string.Empty;
        private static object FadeInItem1() => string.Empty;
        private static object FadeInItem2() => string.Empty;
        private static object FadeInItem3(string value) => value;
        private static object FadeInItem4() => string.Empty;
        private static object FadeInItem5(string value) => value;
        private static object FadeInItem6() => string.Empty;
        private static object FadeEndItem1() => string.Empty;
        private static object FadeEndItem2(string value) => value;
        private static object FadeEndItem3(string value) => value;
        private static object FadeEndItem4() => string.Empty;
        private static object FadeEndItem5() => string.Empty;
        private static object FadeEndItem6() => string.Empty;
        private static object EndItem1() => string.Empty;
        private static object StartItem1(string value) => value;
        private static object StartItem2(string value) => value;
        private static object StartItem3() => string.Empty;
        private static object FormatItem1() => string.Empty;
        private static object FormatItem2() => string.Empty;
        private static object FormatItem3() => string.Empty;
        private static object CropItem1() => string.Empty;
        private static object CropItem2() => string.Empty;
        private static object CropItem3() => string.Empty;
        private static object RotateItem1() => string.Empty;
        private static object RotateItem2() => string.Empty;
        private static object RotateItem3() => string.Empty;
        private static object RotateItem4(string value) => value;
        private static object RotateItem5() => string.Empty;
        private static object ScaleItem1(string value) => value;
        private static object ScaleItem2() => string.Empty;
        private static object ScaleItem3() => string.Empty;
        private static object ScaleItem4() => string.Empty;
        private static object SubFileItem1() => string.Empty;
        private static object SubFileItem2() => string.Empty;
        private static object SubFileItem3() => string.Empty;
        private static object SubFileItem4(string value) => value;
        private static object SubFileItem5(string value) => value;
        private static object HardSubEncodingItem1() => string.Empty;
        private static object RateItem1() => string.Empty;
        private static object RateItem2(string value) => value;
        private static object RateItem3() => string.Empty;
        private static object AddToFileItem1() => string.Empty;
        private static object AddToFileItem2(string value) => value;
        private static object AddToFileItem3(string value) => value;
        private static object AddToFileItem4() => string.Empty;
        private static string OpenFileDialogFileName(string value) => value;
        // Font family names: an unknown name falls back to the default family.
        private static string FormFontName(string value) => value;
        private static string DropHintFontName() => DefaultFont.Name;
        // The form's icon key in its resources (the designer's key).
        private static string IconResourceName() => "$this.Icon";
    }
}
