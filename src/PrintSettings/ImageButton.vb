Namespace PrintSettings
    ' A toolbar button that shows its image above its caption.
    Public Class ImageButton
        Inherits Button

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageAboveText
        End Sub

        Public Sub SetImage(ByVal image As Image)
            Me.Image = image
        End Sub

        Public Sub SetCaption(ByVal caption As String)
            Text = caption
        End Sub
    End Class
End Namespace
