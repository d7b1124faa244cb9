Namespace PrintSettings
    ' The base of the program's windows.
    Public Class BaseForm
        Inherits Form
    End Class
End Namespace
