Namespace PrintSettings
    ' A thin separator line between groups of toolbar buttons, owned by the form's container.
    Public Class Divider
        Inherits Control

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
            BackColor = SystemColors.ControlDark
        End Sub
    End Class
End Namespace
