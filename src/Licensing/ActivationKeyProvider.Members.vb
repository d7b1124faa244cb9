Imports System.ComponentModel
Imports System.IO
Imports System.Numerics
Imports System.ServiceModel
Imports System.Threading

Namespace Licensing
    Partial Friend Class ActivationKeyProvider
        Inherits LicenseProvider

        ''' <summary>
        ''' When a check ends the program, its restart timer ends it RestartDelay ms later even while
        ''' the check's message is still up.
        ''' </summary>
        Friend Shared RestartEnabled As Boolean = True
        Friend Shared RestartDelay As Integer = 30000
        Friend Shared SyncRoot As New Object

        Shared Sub New()
            ' Placeholder: the record's 32-byte key and 16-byte IV are not in the first commit. Any fixed
            ' pair lets a record written be read back.
            ProtectionKey = New Byte(31) {}
            ProtectionSalt = New Byte(15) {}
            DefaultName = GetType(ActivationKeyProvider).Assembly.GetName().Name & ".lic"
            FallbackName = DefaultName & ".bak"
        End Sub

        ''' <summary>
        ''' Loads the licence record from the registry, the file beside the assembly and the common
        ''' folder; a first start writes a new trial record. An activated record needs a valid
        ''' activation code (its OwnerName slot holds the code entered) and then keeps its lease with the
        ''' licence server; a record not activated is a trial while its days and its end date last, with
        ''' its checks running. Anything else is refused with the licence's message.
        ''' </summary>
        Public Overrides Function GetLicense(ByVal context As LicenseContext, ByVal type As Type, ByVal instance As Object, ByVal allowExceptions As Boolean) As License
            Dim settings As New LicenseSettings
            Dim record As LicenseData = Nothing
            Dim message As String
            SyncLock SyncRoot
                LoadLicense(record, Nothing, True)
                LoadFromAssemblyFolder(record, type, Nothing)
                LoadFromCommonFolders(record, Nothing, True)
                If record Is Nothing Then
                    record = New LicenseData With {.Activated = False, .StartDate = Date.Today}
                    SaveLicense(record, type, True, Nothing)
                End If
            End SyncLock
            ' The trial ends MaxAttempts days after its start, as its day count does.
            settings.NextCheck = record.StartDate.AddDays(settings.MaxAttempts)
            If record.Activated Then
                settings.ProductName = record.OwnerName
                Try
                    If IsLicenseValid(0, settings) Then
                        StartHeartbeats(record, settings, settings.CacheHours * 3600)
                        Return New TrialLicense(type, settings.ProductName)
                    End If
                Catch
                End Try
                message = settings.Title
            ElseIf record.Revision <= settings.MaxAttempts AndAlso record.IssueDate < settings.NextCheck Then
                StartTrialChecks(record, settings, type)
                Return New TrialLicense(type, "")
            Else
                message = settings.Greeting
            End If
            If allowExceptions Then Throw New LicenseException(type, instance, message)
            Return Nothing
        End Function

        ''' <summary>
        ''' Starts the trial's end-date, day and use checks; one tripped check is enough. The use count
        ''' goes up once a start.
        ''' </summary>
        Private Shared Sub StartTrialChecks(ByVal record As LicenseData, ByVal settings As LicenseSettings, ByVal type As Type)
            Dim counter As New AttemptCounter With {.MaxAttempts = 1}
            Dim expiry As New TrialExpiryChecker(settings, record, type, ProtectionKey, ProtectionSalt) With {.Counter = counter}
            Dim days As New DailyUsageChecker(settings, record, type, ProtectionKey, ProtectionSalt) With {.Counter = counter}
            Dim uses As New UsageCountChecker(settings, record, type, ProtectionKey, ProtectionSalt) With {.Counters = counter}
            TrialExpiryChecker.Instance = expiry
            DailyUsageChecker.Instance = days
            UsageCountChecker.Instance = uses
            ' Each timer starts once it is held, since a check disposes its own timer. The first round runs
            ' the three checks one after the other on one thread, so that none waits for another's message;
            ' then the end-date and day checks tick each minute.
            expiry.CheckTimer = New Timer(AddressOf expiry.CheckExpiry, Nothing, Timeout.Infinite, Timeout.Infinite)
            days.CheckTimer = New Timer(AddressOf days.OnDailyTick, Nothing, Timeout.Infinite, Timeout.Infinite)
            uses.CheckTimer = New Timer(AddressOf uses.OnUsageTick, Nothing, Timeout.Infinite, Timeout.Infinite)
            ThreadPool.QueueUserWorkItem(Sub(state)
                                             expiry.CheckExpiry(Nothing)
                                             days.OnDailyTick(Nothing)
                                             uses.OnUsageTick(Nothing)
                                             expiry.CheckTimer.Change(60000, 60000)
                                             days.CheckTimer.Change(60000, 60000)
                                         End Sub)
        End Sub

        ''' <summary>
        ''' Starts both leases of an activation with the licence server the LicenseServer setting names;
        ''' unconfirmed for timeoutSeconds, either ends the program. Each checks once here, one after the
        ''' other (under Mono two first calls at once hang), then four times a timeout.
        ''' </summary>
        Friend Shared Sub StartHeartbeats(ByVal record As LicenseData, ByVal settings As LicenseSettings, ByVal timeoutSeconds As Integer)
            Dim address As String = My.Settings.LicenseServer
            Dim code As Byte() = Text.Encoding.Unicode.GetBytes(settings.ProductName)
            Dim factory As New ChannelFactory(Of ILicenseService)(New BasicHttpBinding(), address)
            Dim lease As New LicenseHeartbeat(record.MachineId, code, Guid.NewGuid(), timeoutSeconds, address, settings.Threshold, settings)
            Dim service As New ServiceHeartbeat(record.MachineId, code, Guid.NewGuid(), timeoutSeconds, address, settings.Threshold, settings, factory.CreateChannel(), factory)
            LicenseHeartbeat.Instance = lease
            ServiceHeartbeat.Instance = service
            lease.CheckLease(Nothing)
            service.CheckLease(Nothing)
            lease.CheckTimer = New Timer(AddressOf lease.CheckLease, Nothing, timeoutSeconds * 250, timeoutSeconds * 250)
            service.CheckTimer = New Timer(AddressOf service.CheckLease, Nothing, timeoutSeconds * 250, timeoutSeconds * 250)
        End Sub

        ' The activation-code generators and the master code are not in the first commit: they yield no
        ' code, so IsLicenseValid matches no code entered.
        Private Shared Function BuildActivationCode(ByVal allowPrint As Boolean, ByVal allowExport As Boolean, ByVal enabled As Boolean, ByVal showHeader As Boolean, ByVal showFooter As Boolean, ByVal protectMemory As Boolean, ByVal current As Boolean) As String
            Return ""
        End Function

        Private Shared Function BuildAlternateActivationCode(ByVal allowPrint As Boolean, ByVal allowExport As Boolean, ByVal enabled As Boolean, ByVal showHeader As Boolean, ByVal showFooter As Boolean, ByVal protectMemory As Boolean, ByVal current As Boolean) As String
            Return ""
        End Function

        Private Shared Function BuildLegacyActivationCode(ByVal allowPrint As Boolean, ByVal allowExport As Boolean, ByVal enabled As Boolean, ByVal showHeader As Boolean, ByVal showFooter As Boolean, ByVal protectMemory As Boolean, ByVal current As Boolean) As String
            Return ""
        End Function

        Private Shared Function GetMasterCode() As String
            Return ""
        End Function

        ''' <summary>
        ''' An empty verifier of the named kind and size: its public key is not in the first commit, so it
        ''' verifies nothing.
        ''' </summary>
        Private Shared Function CreateVerifier(ByVal name As String, ByVal keySizeBits As Integer) As LicenseTable
            Return New LicenseTable(keySizeBits)
        End Function

        Private Shared Function VerifySignature(ByVal key As LicenseTable, ByVal data As Byte(), ByVal signature As Byte()) As Boolean
            Try
                Return key IsNot Nothing AndAlso key.VerifyData(data, signature)
            Catch
                Return False
            End Try
        End Function

        Private Shared Function ReadLicenseFile(ByVal folder As String, ByVal name As String) As String
            Dim path As String = IO.Path.Combine(folder, name)
            If File.Exists(path) Then Return File.ReadAllText(path)
            Return Nothing
        End Function

        Private Shared Sub WriteLicenseFile(ByVal folder As String, ByVal name As String, ByVal content As String)
            File.WriteAllText(Path.Combine(folder, name), content)
        End Sub

        Private Shared Function ReadFileBytes(ByVal path As String) As Byte()
            Return File.ReadAllBytes(path)
        End Function

        Private Shared Function BytesEqual(ByVal first As Byte(), ByVal second As Byte(), ByVal firstOffset As Integer, ByVal secondOffset As Integer, ByVal count As Integer) As Boolean
            For index As Integer = 0 To count - 1
                If first(index + firstOffset) <> second(index + secondOffset) Then Return False
            Next
            Return True
        End Function

        Private Shared Sub SetWindowEnabled(ByVal handle As IntPtr, ByVal enabled As Boolean)
            ServiceModule.ServiceHost.EnableMainWindow(handle, enabled)
        End Sub

        Private Shared Sub EnableWindow(ByVal handle As IntPtr, ByVal enabled As Boolean)
            SetWindowEnabled(handle, enabled)
        End Sub

        Private Shared Function GetCurrentProcessHandle() As IntPtr
            Return Process.GetCurrentProcess().Handle
        End Function

        ''' <summary>
        ''' Ends this process (the only one the checks name) with the exit code, by managed means, so
        ''' that it ends under Mono too. Where the start runs a main window, its thread ends the run: the
        ''' windows close and the start returns with the exit code (under Mono, Environment.Exit can hang
        ''' while a thread waits for SyncRoot), and the calling check holds on until the process ends, as
        ''' it would have ended here. A message still up is closed first: the check that shows it ends
        ''' the run once it returns.
        ''' </summary>
        Private Shared Sub TerminateProcessHandle(ByVal handle As IntPtr, ByVal exitCode As Integer)
            If ServiceModule.ServiceHost.WindowThread Is Nothing Then Environment.Exit(exitCode)
            ServiceModule.ServiceHost.OnWindowThread(Sub()
                                                         Environment.ExitCode = exitCode
                                                         Dim messages As Form() = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray()
                                                         If messages.Length = 0 Then Application.Exit()
                                                         For Each message As Form In messages
                                                             message.Close()
                                                         Next
                                                     End Sub)
            Thread.Sleep(Timeout.Infinite)
        End Sub

        Private Shared Sub TerminateProcess(ByVal handle As IntPtr, ByVal exitCode As Integer)
            TerminateProcessHandle(handle, exitCode)
        End Sub

        Private Shared Sub ShowMessage(ByVal text As String)
            ServiceModule.ServiceHost.OnWindowThread(Sub() MessageBox.Show(text))
        End Sub

        Partial Friend Class LicenseSettings
            ''' <summary>
            ''' The notice of the one-shot limit check: the activation code's use limit.
            ''' </summary>
            Friend ReadOnly Property LimitMessage As String
                Get
                    Return Message
                End Get
            End Property
        End Class

        Partial Friend Class BigNumber
            ''' <summary>
            ''' A big-endian unsigned value, kept in the words least significant first.
            ''' </summary>
            Public Sub New(ByVal bytes As Byte())
                Me.New(New BigInteger(bytes.Reverse().Concat(New Byte() {0}).ToArray()))
            End Sub

            Private Sub New(ByVal value As BigInteger)
                Dim bytes As Byte() = value.ToByteArray()
                _length = CUInt((bytes.Length + 3) \ 4)
                _words = New UInteger(CInt(_length) - 1) {}
                Buffer.BlockCopy(bytes, 0, _words, 0, bytes.Length)
            End Sub

            Private Function ToBigInteger() As BigInteger
                Dim bytes As Byte() = New Byte(CInt(_length) * 4) {}
                Buffer.BlockCopy(_words, 0, bytes, 0, CInt(_length) * 4)
                Return New BigInteger(bytes)
            End Function

            ''' <summary>
            ''' Big-endian, without leading zero bytes.
            ''' </summary>
            Public Function GetBytes() As Byte()
                Return ToBigInteger().ToByteArray().Reverse().SkipWhile(Function(b) b = 0).ToArray()
            End Function

            Public Function ModPow(ByVal exponent As BigNumber, ByVal modulus As BigNumber) As BigNumber
                Return New BigNumber(BigInteger.ModPow(ToBigInteger(), exponent.ToBigInteger(), modulus.ToBigInteger()))
            End Function

            Public Shared Operator >=(ByVal left As BigNumber, ByVal right As BigNumber) As Boolean
                Return left.ToBigInteger() >= right.ToBigInteger()
            End Operator

            Public Shared Operator <=(ByVal left As BigNumber, ByVal right As BigNumber) As Boolean
                Return left.ToBigInteger() <= right.ToBigInteger()
            End Operator
        End Class
    End Class

    ''' <summary>
    ''' The licence server's contract: it answers a lease request.
    ''' </summary>
    <ServiceContract>
    Public Interface ILicenseService
        <OperationContract>
        Function Activate(ByVal request As Byte()) As Byte()
    End Interface

    ''' <summary>
    ''' The source of random words for a BigNumber; nothing draws from it.
    ''' </summary>
    Friend Class RandomSource
    End Class
End Namespace
