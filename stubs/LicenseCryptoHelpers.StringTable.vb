' Stand-in for the obfuscator's runtime string table (LicenseCryptoHelpers.StringTable), which is not
' in the first commit and whose encrypted data can't be had: a string id gives an opaque token made
' from the id, never the hidden text.
Namespace LicenseCryptoHelpers
    Public NotInheritable Class StringTable
        Public Shared Function GetString(ByVal id As Integer) As String
            Return "s" & id
        End Function
    End Class
End Namespace
