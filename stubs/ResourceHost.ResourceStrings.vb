' Stand-in for the obfuscator's runtime (ResourceHost.ResourceStrings) through which the licence reads its
' strings, which is not in the first commit and whose encrypted data can't be had: a string id gives an
' opaque token made from the id, never the hidden text; the tokens joined into a path without separators
' keep a path's shape (a registry key prefix ending in "\", a folder). Its cipher, hash and location
' members do their work with the framework's classes.
Imports System.Reflection
Imports System.Security.Cryptography

Namespace ResourceHost
    Friend NotInheritable Class ResourceStrings
        Public Shared Function GetString(ByVal id As Integer) As String
            Select Case id
                Case 512388, 512450
                    Return "s" & id & "\"
                Case 512500
                    Return IO.Path.DirectorySeparatorChar & "s" & id & IO.Path.DirectorySeparatorChar
            End Select
            Return "s" & id
        End Function

        Public Shared Function GetLocation(ByVal assembly As Assembly) As String
            Return assembly.Location
        End Function

        Public Shared Function CreateCipher() As SymmetricAlgorithm
            Return Rijndael.Create()
        End Function

        Public Shared Function CreateAlgorithm() As SymmetricAlgorithm
            Return Rijndael.Create()
        End Function

        Public Shared Function ComputeHash(ByVal data As Byte()) As Byte()
            Using md5 As MD5 = MD5.Create()
                Return md5.ComputeHash(data)
            End Using
        End Function
    End Class
End Namespace
