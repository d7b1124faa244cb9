' Stand-in for the obfuscator's runtime type lookups (Helpers.ResourceLookup, Helpers.FormResources), which
' are not in the first commit: the original maps its own metadata tokens to types; here each token the
' licence passes maps to the type its call needs.
Namespace Helpers
    Friend NotInheritable Class ResourceLookup
        Public Shared Function GetTypeHandle(ByVal token As Integer) As RuntimeTypeHandle
            Select Case token
                Case 33559012 ' the assembly that holds the signing key's resource
                    Return GetType(Licensing.ActivationKeyProvider).TypeHandle
                Case 33559018 ' the type validated: the one that names the licence provider
                    Return GetType(Licensing.ActivationKeyProvider.LicenseValidator).TypeHandle
            End Select
            Throw New ArgumentOutOfRangeException(NameOf(token))
        End Function
    End Class

    Friend NotInheritable Class FormResources
        Public Shared Function ResolveTypeHandle(ByVal token As Integer) As RuntimeTypeHandle
            Return ResourceLookup.GetTypeHandle(token)
        End Function
    End Class
End Namespace
