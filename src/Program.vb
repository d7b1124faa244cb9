' The VB program's start: validates the licence, then opens the print settings window.
Module Program
    <STAThread>
    Sub Main()
        Application.EnableVisualStyles()
        ' The licence's checks run on timers: their window work and the end of the run come to this thread.
        ServiceModule.ServiceHost.WindowThread = New WindowsFormsSynchronizationContext()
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
