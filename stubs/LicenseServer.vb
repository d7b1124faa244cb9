' Stand-ins for the licence server, which can't be had: LicenseService is the service behind
' ILicenseService, which refuses every request (it renews no lease); ActivationProxy is the client that
' sends a lease request to the server at the address it is given (the LicenseServer setting, this
' machine) and hands back its reply.
Imports System.ServiceModel

Namespace Licensing
    Public Class LicenseService
        Implements ILicenseService

        Public Function Activate(ByVal request As Byte()) As Byte() Implements ILicenseService.Activate
            Return Nothing
        End Function
    End Class

    Friend Class ActivationProxy
        Private ReadOnly _address As String

        Public Sub New(ByVal address As String)
            _address = address
        End Sub

        Public Function ActivateLicense(ByVal request As Byte()) As Byte()
            Dim factory As New ChannelFactory(Of ILicenseService)(New BasicHttpBinding(), _address)
            Try
                Return factory.CreateChannel().Activate(request)
            Finally
                factory.Abort()
            End Try
        End Function
    End Class
End Namespace
