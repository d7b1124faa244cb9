Namespace PrintSettings
Partial Public Class MainForm
    Inherits BaseForm

    Private components As System.ComponentModel.IContainer
    Friend ckBinA3 As CheckBox
    Friend panInA3 As Panel
    Friend ckBinChinese As CheckBox
    Friend stsMain As StatusStrip
    Friend tspMain As ToolStripProgressBar
    Friend tslMain As ToolStripStatusLabel
    Friend lsvMain As ListView
    Friend columnHeaderFile As ColumnHeader
    Friend columnHeaderParam As ColumnHeader
    Friend columnHeaderCopies As ColumnHeader
    Friend columnHeaderPrinter As ColumnHeader
    Friend columnHeaderPaper As ColumnHeader
    Friend columnHeaderSide As ColumnHeader
    Friend columnHeaderClip As ColumnHeader
    Friend cmsCtx As ContextMenuStrip
    Friend tsmiAdd As ToolStripMenuItem
    Friend tsmiRemove As ToolStripMenuItem
    Friend tsmiClear As ToolStripMenuItem
    Friend panRight As Panel
    Friend ckbWatch As CheckBox
    Friend btnWatch As Button
    Friend tabFiles As TabControl
    Friend tabPrinter As TabPage
    Friend cobColorStyle As ComboBox
    Friend cobColorType As ComboBox
    Friend cobRotate As ComboBox
    Friend lblColorStyle As Label
    Friend cobPaper As ComboBox
    Friend lblRotate As Label
    Friend txtName As ComboBox
    Friend lblColorType As Label
    Friend lblOrien As Label
    Friend lblName As Label
    Friend tabPages As TabPage
    Friend ckbCollated As CheckBox
    Friend cobTwo As ComboBox
    Friend cobClip As ComboBox
    Friend cobBox As ComboBox
    Friend lblTwo As Label
    Friend cobSide As ComboBox
    Friend lblSide As Label
    Friend lblClip As Label
    Friend lblBox As Label
    Friend tabCopy As TabPage
    Friend ckPS As CheckBox
    Friend numCopy As NumericUpDown
    Friend lblCopies As Label
    Friend lblClassify As Label
    Friend cobPrinter As ComboBox
    Friend cobParams As ComboBox
    Friend btnScan As Button
    Friend btnSend As ImageButton
    Friend btnSetup As ImageButton
    Friend btnStop As Button
    Friend btnPause As Button
    Friend btnDelete As Button
    Friend btnUp As Button
    Friend cmsPrinter As ContextMenuStrip
    Friend tsmiPrint As ToolStripMenuItem
    Friend cmsParams As ContextMenuStrip
    Friend tsmiModify As ToolStripMenuItem
    Friend tsmiDelete As ToolStripMenuItem
    Friend dlgOpen As OpenFileDialog
    Friend dlgScan As FolderBrowserDialog
    Friend dlgToSave As SaveFileDialog
    Friend panTool As Panel
    Friend divider1 As Divider
    Friend divider2 As Divider
    Friend divider3 As Divider
    Friend divider4 As Divider
    Friend btnAdd As ImageButton
    Friend btnRemove As ImageButton
    Friend btnClear As ImageButton
    Friend btnHelp As ImageButton
    Friend btnOption As ImageButton
    Friend btnPages As ImageButton
    Friend btnFileConvert As ImageButton
    Friend btnNewPrint As ImageButton
    Friend btnBox As ImageButton
    Friend cmsOutPath As ContextMenuStrip
    Friend OpenOutputPathToolStripMenuItem As ToolStripMenuItem
    Friend CopyOutputPathToolStripMenuItem As ToolStripMenuItem
    Friend lblDrag As Label

    Public Sub New()
        InitializeComponent10()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Adds each file to the list, one row per file, and brings the commands up to date.
    Private Sub AddFiles(ByVal files As String())
        For Each file As String In files
            lsvMain.Items.Add(file)
        Next
        UpdateCommands()
    End Sub

    ' The context menu and the small list buttons start disabled; the list's content and selection enable them.
    Private Sub UpdateCommands()
        Dim selected As Boolean = lsvMain.SelectedItems.Count > 0
        tsmiAdd.Enabled = True
        tsmiRemove.Enabled = selected
        btnDelete.Enabled = selected
        btnUp.Enabled = selected
        tsmiClear.Enabled = lsvMain.Items.Count > 0
    End Sub

    Private Sub ckBinChinese_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub lsvMain_ColumnClick(ByVal sender As Object, ByVal e As ColumnClickEventArgs)
    End Sub

    Private Sub lsvMain_ItemDrag(ByVal sender As Object, ByVal e As ItemDragEventArgs)
    End Sub

    Private Sub lsvMain_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        UpdateCommands()
    End Sub

    Private Sub lsvMain_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs)
        AddFiles(CType(e.Data.GetData(DataFormats.FileDrop), String()))
    End Sub

    Private Sub lsvMain_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs)
        e.Effect = If(e.Data.GetDataPresent(DataFormats.FileDrop), DragDropEffects.Copy, DragDropEffects.None)
    End Sub

    Private Sub lsvMain_DragOver(ByVal sender As Object, ByVal e As DragEventArgs)
        lsvMain_DragEnter(sender, e)
    End Sub

    Private Sub lsvMain_DragLeave(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub lsvMain_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    Private Sub lsvMain_Resize(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub tsmiAdd_Click(ByVal sender As Object, ByVal e As EventArgs)
        btnAdd_Click(sender, e)
    End Sub

    Private Sub tsmiRemove_Click(ByVal sender As Object, ByVal e As EventArgs)
        btnRemove_Click(sender, e)
    End Sub

    Private Sub tsmiClear_Click(ByVal sender As Object, ByVal e As EventArgs)
        btnClear_Click(sender, e)
    End Sub

    Private Sub ckbWatch_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub btnWatch_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub cobPaper_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub cobPaper_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    End Sub

    Private Sub cobPrinter_MouseHover(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub btnScan_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub btnSend_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub btnSetup_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub btnStop_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub btnPause_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs)
        btnRemove_Click(sender, e)
    End Sub

    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As EventArgs)
        For Each item As ListViewItem In lsvMain.SelectedItems
            Dim index As Integer = item.Index
            If index > 0 Then
                lsvMain.Items.RemoveAt(index)
                lsvMain.Items.Insert(index - 1, item)
            End If
        Next
    End Sub

    Private Sub tsmiPrint_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub tsmiModify_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub tsmiDelete_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs)
        dlgOpen.Multiselect = True
        If dlgOpen.ShowDialog(Me) = DialogResult.OK Then
            AddFiles(dlgOpen.FileNames)
        End If
    End Sub

    Private Sub btnRemove_Click(ByVal sender As Object, ByVal e As EventArgs)
        For Each item As ListViewItem In lsvMain.SelectedItems
            lsvMain.Items.Remove(item)
        Next
        UpdateCommands()
    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As EventArgs)
        lsvMain.Items.Clear()
        UpdateCommands()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub btnOption_Click(ByVal sender As Object, ByVal e As EventArgs)
        Using options As New OptionsDialogs.OptionsForm()
            options.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnPages_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub btnFileConvert_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub btnNewPrint_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub btnBox_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub OpenOutputPathToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub CopyOutputPathToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub lblDrag_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs)
        lsvMain_DragDrop(sender, e)
    End Sub

    Private Sub lblDrag_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs)
        lsvMain_DragEnter(sender, e)
    End Sub

    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub MainForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
    End Sub

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SetFormIcon(ByVal icon As System.Drawing.Icon)
        Me.Icon = If(icon, Me.Icon)
    End Sub

    Private Function IconResourceKey() As String
        Return "$this.Icon"
    End Function

    Private Function BoxItem1() As String
        Return String.Empty
    End Function

    Private Function BtnAddText(ByVal value As String) As String
        Return value
    End Function

    Private Function BtnBoxText() As String
        Return String.Empty
    End Function

    Private Function BtnClearText(ByVal value As String) As String
        Return value
    End Function

    Private Function BtnDeleteText() As String
        Return String.Empty
    End Function

    Private Function BtnFileConvertText() As String
        Return String.Empty
    End Function

    Private Function BtnHelpText() As String
        Return String.Empty
    End Function

    Private Function BtnNewPrintText() As String
        Return String.Empty
    End Function

    Private Function BtnOptionText() As String
        Return String.Empty
    End Function

    Private Function BtnPagesText(ByVal value As String) As String
        Return value
    End Function

    Private Function BtnRemoveText(ByVal value As String) As String
        Return value
    End Function

    Private Function BtnScanText(ByVal value As String) As String
        Return value
    End Function

    Private Function BtnSendText() As String
        Return String.Empty
    End Function

    Private Function BtnSetupText() As String
        Return String.Empty
    End Function

    Private Function BtnUpText() As String
        Return String.Empty
    End Function

    Private Function BtnWatchText() As String
        Return String.Empty
    End Function

    Private Function CkBinA3Text(ByVal value As String) As String
        Return value
    End Function

    Private Function CkBinChineseText() As String
        Return String.Empty
    End Function

    Private Function CkPSText(ByVal value As String) As String
        Return value
    End Function

    Private Function CkbCollatedText() As String
        Return String.Empty
    End Function

    Private Function CkbWatchText() As String
        Return String.Empty
    End Function

    Private Function ClipItem1() As String
        Return String.Empty
    End Function

    Private Function ClipItem2(ByVal value As String) As String
        Return value
    End Function

    Private Function ClipItem3(ByVal value As String) As String
        Return value
    End Function

    Private Function ClipItem4() As String
        Return String.Empty
    End Function

    Private Function ClipItem5() As String
        Return String.Empty
    End Function

    Private Function CobPaperText() As String
        Return String.Empty
    End Function

    Private Function ColorStyleItem1() As String
        Return String.Empty
    End Function

    Private Function ColorStyleItem2(ByVal value As String) As String
        Return value
    End Function

    Private Function ColorStyleItem3() As String
        Return String.Empty
    End Function

    Private Function ColorStyleItem4() As String
        Return String.Empty
    End Function

    Private Function ColorStyleItem5(ByVal value As String) As String
        Return value
    End Function

    Private Function ColorStyleItem6() As String
        Return String.Empty
    End Function

    Private Function ColorTypeItem1(ByVal value As String) As String
        Return value
    End Function

    Private Function ColumnClipText() As String
        Return String.Empty
    End Function

    Private Function ColumnCopiesText(ByVal value As String) As String
        Return value
    End Function

    Private Function ColumnFileText() As String
        Return String.Empty
    End Function

    Private Function ColumnPaperText() As String
        Return String.Empty
    End Function

    Private Function ColumnParamText(ByVal value As String) As String
        Return value
    End Function

    Private Function ColumnPrinterText(ByVal value As String) As String
        Return value
    End Function

    Private Function ColumnSideText() As String
        Return String.Empty
    End Function

    Private Function CopyOutputPathText() As String
        Return String.Empty
    End Function

    Private Function DlgOpenFileName(ByVal value As String) As String
        Return value
    End Function

    Private Function FormText() As String
        Return String.Empty
    End Function

    Private Function LblBoxText() As String
        Return String.Empty
    End Function

    Private Function LblClassifyText() As String
        Return String.Empty
    End Function

    Private Function LblClipText(ByVal value As String) As String
        Return value
    End Function

    Private Function LblColorStyleText(ByVal value As String) As String
        Return value
    End Function

    Private Function LblColorTypeText(ByVal value As String) As String
        Return value
    End Function

    Private Function LblCopiesText(ByVal value As String) As String
        Return value
    End Function

    Private Function LblDragFontName(ByVal value As String) As String
        Return value
    End Function

    Private Function LblDragText() As String
        Return String.Empty
    End Function

    Private Function LblNameText() As String
        Return String.Empty
    End Function

    Private Function LblOrienText() As String
        Return String.Empty
    End Function

    Private Function LblRotateText() As String
        Return String.Empty
    End Function

    Private Function LblSideText() As String
        Return String.Empty
    End Function

    Private Function LblTwoText() As String
        Return String.Empty
    End Function

    Private Function NameItem1() As String
        Return String.Empty
    End Function

    Private Function NameItem2(ByVal value As String) As String
        Return value
    End Function

    Private Function NameItem3(ByVal value As String) As String
        Return value
    End Function

    Private Function OpenOutputPathText() As String
        Return String.Empty
    End Function

    Private Function PaperItem1() As String
        Return String.Empty
    End Function

    Private Function PaperItem2() As String
        Return String.Empty
    End Function

    Private Function PaperItem3(ByVal value As String) As String
        Return value
    End Function

    Private Function PrinterItem1(ByVal value As String) As String
        Return value
    End Function

    Private Function PrinterItem2() As String
        Return String.Empty
    End Function

    Private Function PrinterItem3() As String
        Return String.Empty
    End Function

    Private Function RotateItem1() As String
        Return String.Empty
    End Function

    Private Function RotateItem2() As String
        Return String.Empty
    End Function

    Private Function RotateItem3(ByVal value As String) As String
        Return value
    End Function

    Private Function RotateItem4(ByVal value As String) As String
        Return value
    End Function

    Private Function RotateItem5() As String
        Return String.Empty
    End Function

    Private Function RotateItem6() As String
        Return String.Empty
    End Function

    Private Function SideItem1(ByVal value As String) As String
        Return value
    End Function

    Private Function SideItem2() As String
        Return String.Empty
    End Function

    Private Function SideItem3() As String
        Return String.Empty
    End Function

    Private Function StsMainText() As String
        Return String.Empty
    End Function

    Private Function TabCopyText(ByVal value As String) As String
        Return value
    End Function

    Private Function TabPagesText() As String
        Return String.Empty
    End Function

    Private Function TabPrinterText() As String
        Return String.Empty
    End Function

    Private Function TslMainText(ByVal value As String) As String
        Return value
    End Function

    Private Function TsmiAddText(ByVal value As String) As String
        Return value
    End Function

    Private Function TsmiClearText(ByVal value As String) As String
        Return value
    End Function

    Private Function TsmiDeleteText() As String
        Return String.Empty
    End Function

    Private Function TsmiModifyText(ByVal value As String) As String
        Return value
    End Function

    Private Function TsmiPrintText(ByVal value As String) As String
        Return value
    End Function

    Private Function TsmiRemoveText(ByVal value As String) As String
        Return value
    End Function

    Private Function TwoItem1(ByVal value As String) As String
        Return value
    End Function

    Private Function TwoItem2(ByVal value As String) As String
        Return value
    End Function

    Private Function TwoItem3() As String
        Return String.Empty
    End Function

    Private Function TwoItem4() As String
        Return String.Empty
    End Function
End Class
End Namespace
