Public Class MainFormTests
    <Fact>
    Public Sub DroppedFilesShowInTheListAndRemoveAndClearTakeThemOut()
        Assert.Equal(0, LicenceTests.BehindTheLicence(
            Sub()
                Using form As New PrintSettings.MainForm()
                    form.Show()
                    Assert.True(form.lblDrag.AllowDrop)
                    Dim files As String() = {"a.doc", "b.xls", "c.pdf"}
                    Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, files), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
                    GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.lsvMain, {drop})
                    Assert.Equal(files, form.lsvMain.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
                    Assert.False(form.btnUp.Enabled)

                    form.lsvMain.Items(1).Selected = True
                    Assert.True(form.btnUp.Enabled)
                    form.btnUp.PerformClick()
                    Assert.Equal({"b.xls", "a.doc", "c.pdf"}, form.lsvMain.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
                    form.btnRemove.PerformClick()
                    Assert.Equal({"a.doc", "c.pdf"}, form.lsvMain.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))

                    form.btnClear.PerformClick()
                    Assert.Empty(form.lsvMain.Items)
                End Using
            End Sub))
    End Sub
End Class
