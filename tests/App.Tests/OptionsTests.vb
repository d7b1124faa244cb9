Public Class OptionsTests
    ' Clicks Option on the main window; once the options dialog is up, checks its four tabs and clicks OK, then
    ' (a second time) Cancel: each closes it with its result.
    <Fact>
    Public Sub OptionOpensTheOptionsDialogAndItClosesWithTheClickedResult()
        Assert.Equal(0, LicenceTests.BehindTheLicence(
            Sub()
                Using form As New PrintSettings.MainForm()
                    form.Show()
                    For Each clicked As DialogResult In {DialogResult.OK, DialogResult.Cancel}
                        Dim dialog As OptionsDialogs.OptionsForm = Nothing
                        Dim tabs As Integer
                        Dim click As EventHandler = Nothing
                        click = Sub(s, e)
                                    dialog = Application.OpenForms.OfType(Of OptionsDialogs.OptionsForm)().FirstOrDefault()
                                    If dialog Is Nothing Then Return
                                    RemoveHandler Application.Idle, click
                                    tabs = dialog.Controls.OfType(Of TabControl)().Single().TabCount
                                    CType(If(clicked = DialogResult.OK, dialog.AcceptButton, dialog.CancelButton), Button).PerformClick()
                                    If dialog.DialogResult = DialogResult.None Then dialog.Close()
                                End Sub
                        AddHandler Application.Idle, click
                        form.btnOption.PerformClick()
                        RemoveHandler Application.Idle, click
                        Assert.Equal(4, tabs)
                        Assert.Equal(clicked, dialog.DialogResult)
                    Next
                End Using
            End Sub))
    End Sub
End Class
