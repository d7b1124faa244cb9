' The VB program's start: validates the licence, then opens the print settings window.
Module Program
    <STAThread>
    Sub Main()
        Application.EnableVisualStyles()
        ' A refused licence shows its message and ends the run with exit code 1.
        Try
            Call New Licensing.ActivationKeyProvider.LicenseValidator().ValidateLicense()
        Catch ex As System.ComponentModel.LicenseException
            MessageBox.Show(ex.Message)
            Environment.Exit(1)
        End Try
        Application.Run(New PrintSettings.MainForm())
    End Sub
End Module
