' The VB program's start: opens the print settings window.
Module Program
    <STAThread>
    Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New PrintSettings.MainForm())
    End Sub
End Module
