Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace Licensing
Partial Friend Class ActivationKeyProvider
    Inherits LicenseProvider

    Private Partial Class LicenseHeartbeat
        ''' <summary>
        ''' The current heartbeat, cleared by Release.
        ''' </summary>
        Friend Shared Instance As LicenseHeartbeat
        Friend CheckTimer As Threading.Timer
        Private ExpiryTicks As ULong
        Private Signature As Byte()
        Private Flags As Integer
        Private ProductName As String
        Private IssuedDate As DateTime
        Private LicenseId As Guid
        Private Revision As Integer
        Private Validator As LicenseSettings

        ''' <summary>
        ''' Backup controls whether the message is shown. Notify controls disabling the window, the
        ''' restart timer and ending the process with exit code 1. Without Notify the message is
        ''' shown and the process keeps running.
        ''' </summary>
        Friend Shared Sub ApplyPolicy(ByVal b As LicenseSettings)
            If b.Backup Then
                Dim saveMsg As String = b.PrivacyUrl
                If b.Notify Then
                    If RestartEnabled Then
                        ' The first tick comes after RestartDelay and the period is 30000 ms.
                        ' RestartProcess disposes the timer and ends the process on its first
                        ' tick.
                        ReminderTimerHost.RestartTimer = New Threading.Timer(AddressOf (New ReminderTimerHost()).RestartProcess, Nothing, RestartDelay, 30000)

                    End If
                    Try
                        ' The main window is disabled before the message is shown.
                        SetWindowEnabled(Process.GetCurrentProcess().MainWindowHandle, False)

                    Catch
                    End Try
                End If
                ShowMessage(saveMsg)
            End If
            If b.Notify Then
                Try
                    TerminateProcessHandle(GetCurrentProcessHandle(), 1)
                Catch
                End Try
            End If
        End Sub

        Public Sub New(ByVal devid As ULong, ByVal Cipher As Byte(), ByVal FileID As Guid, ByVal expireTime As Integer, ByVal key As String, ByVal maxCount As Integer, ByVal settings As LicenseSettings)
            Me.ExpiryTicks = devid
            Me.Signature = Cipher
            Me.LicenseId = FileID
            Me.Flags = expireTime
            Me.ProductName = key
            Me.Revision = maxCount
            Me.Validator = settings
            Me.IssuedDate = DateTime.Now
        End Sub

        ''' <summary>
        ''' Stops the timer and clears the shared Instance.
        ''' </summary>
        Public Sub Release()
            If Not CheckTimer Is Nothing Then
                CheckTimer.Dispose()
            End If
            Instance = Nothing
        End Sub

        Friend Sub CheckLease(ByVal state As Object)
            ' Flags serves as the timeout in seconds. It is measured from construction or from the
            ' last confirmed reply. With Flags = 300, five minutes without confirmation ends the
            ' process.
            If (DateTime.Now - Me.IssuedDate).TotalSeconds > Me.Flags Then
                If ServiceModule.ServiceHost.Current().GetState() = ServiceState.StateKind.Running Then
                    ServiceModule.ServiceHost.Current().UpdateRunning(DisplayIcon.IconKind.Expired)
                End If
                If ServiceModule.ServiceHost.Current().GetState() = ServiceState.StateKind.Paused Then
                    ServiceModule.ServiceHost.Current().UpdatePaused(DisplayIcon.IconKind.Expired)
                End If
                ' The timer is released before shutdown and the notice, so later ticks do not run
                ' the expiry path again.
                Release()
                ServiceModule.ServiceHost.Shutdown()
                ApplyPolicy(Me.Validator)
                Exit Sub
            End If
            Try
                Dim devBytes As Byte() = BitConverter.GetBytes(Me.ExpiryTicks)

                ' A fresh 8-byte nonce for every check. The reply must decrypt to exactly these
                ' bytes, so an earlier reply cannot renew the lease again.
                Dim rProvider As RandomNumberGenerator = RandomNumberGenerator.Create()
                Dim R8Bytes As Byte() = New Byte(7) {}
                rProvider.GetBytes(R8Bytes)
                ' VB array bounds are inclusive, so this holds 33 + Signature.Length bytes: byte 0
                ' is the request kind, 1-8 the ULong, 9-16 the nonce, 17-32 the Guid, and the
                ' signature from 33 on. A 64-byte signature gives a 97-byte request.
                Dim dbytes As Byte() = New Byte(32 + Me.Signature.Length) {}
                dbytes(0) = 1
                Array.Copy(devBytes, 0, dbytes, 1, 8)
                Array.Copy(R8Bytes, 0, dbytes, 9, 8)
                Array.Copy(Me.LicenseId.ToByteArray(), 0, dbytes, 17, 16)
                Array.Copy(Me.Signature, 0, dbytes, 33, Me.Signature.Length)
                Dim fc As ActivationProxy = New ActivationProxy(Me.ProductName)
                Dim ret As Byte() = fc.ActivateLicense(dbytes)
                If ret IsNot Nothing AndAlso ret.Length >= 8 Then
                    Dim orig As Byte() = New Byte(-1) {}
                    Dim rjndael As SymmetricAlgorithm = ResourceHost.ResourceStrings.CreateCipher()
                    rjndael.Mode = CipherMode.CBC
                    Dim decryptor As ICryptoTransform = rjndael.CreateDecryptor(ProtectionKey, ProtectionSalt)

                    Dim Memstream As MemoryStream
                    Dim decryptStream As CryptoStream
                    Memstream = New MemoryStream()
                    decryptStream = New CryptoStream(Memstream, decryptor, CryptoStreamMode.Write)
                    decryptStream.Write(ret, 0, ret.Length)
                    decryptStream.FlushFinalBlock()
                    orig = Memstream.ToArray()
                    Memstream.Close()
                    decryptStream.Close()
                    ' The lease is renewed only when the decrypted reply is exactly 8 bytes and
                    ' matches the nonce. Any other reply, or an exception, leaves IssuedDate as it
                    ' was, so the timeout keeps running.
                    If orig IsNot Nothing AndAlso orig.Length = 8 AndAlso BytesEqual(orig, R8Bytes, 0, 0, 8) Then
                        Me.IssuedDate = DateTime.Now

                    End If
                End If

            Catch
            End Try
        End Sub

    End Class

    ''' <summary>
    ''' Same lease check as LicenseHeartbeat, but it talks through a WCF channel and checks a
    ''' length-prefixed reply.
    ''' </summary>
    Private Class ServiceHeartbeat
        Friend Shared Instance As ServiceHeartbeat
        Friend CheckTimer As Threading.Timer
        Private _licenseId As ULong
        Private _payload(-1) As Byte
        Private _timeoutSeconds As Integer
        Private _serverUrl As String
        Private _lastSeen As DateTime
        Private _sessionId As Guid
        Private _attemptLimit As Integer
        Private _channel As ILicenseService
        Private _settings As LicenseSettings
        Private _channelFactory As ChannelFactory(Of ILicenseService)

        Public Sub Release()
            If Not CheckTimer Is Nothing Then
                CheckTimer.Dispose()
            End If
            Instance = Nothing
        End Sub

        Public Sub New(ByVal devid As ULong, ByVal Cipher As Byte(), ByVal FileID As Guid, ByVal expireTime As Integer, ByVal key As String, ByVal maxCount As Integer, ByVal settings As LicenseSettings, ByVal _factoryfiletype As ILicenseService, ByVal _factory As ChannelFactory(Of ILicenseService))
            Me._licenseId = devid
            Me._payload = Cipher
            Me._sessionId = FileID
            Me._timeoutSeconds = expireTime
            Me._serverUrl = key
            Me._attemptLimit = maxCount
            Me._settings = settings
            Me._channel = _factoryfiletype
            Me._lastSeen = DateTime.Now
            Me._channelFactory = _factory
        End Sub

        Private Shared Sub ApplyPolicy(ByVal appinfo As LicenseSettings)
            LicenseHeartbeat.ApplyPolicy(appinfo)

        End Sub
        ''' <summary>
        ''' Closes the current channel and never lets an exception escape. On any failure it aborts
        ''' instead.
        ''' </summary>
        Friend Sub CloseChannel()
            Dim obj As IChannel = Nothing
            Try
                Try
                    If Not _channel Is Nothing Then
                        obj = DirectCast(CObj(_channel), IChannel)
                        ' Close on a faulted WCF channel throws, so a faulted channel is aborted
                        ' instead.
                        If Not obj.State = CommunicationState.Faulted Then
                            DirectCast(obj, ICommunicationObject).Close()
                        Else
                            obj.Abort()
                        End If
                    End If
                Catch ex As CommunicationException
                    If Not obj Is Nothing Then
                        obj.Abort()
                    End If
                Catch ex As TimeoutException
                    If Not obj Is Nothing Then
                        obj.Abort()
                    End If
                Catch ex As Exception
                    If Not obj Is Nothing Then
                        obj.Abort()
                    End If

                End Try
            Finally
                ' Always cleared, so the next CheckLease opens a new channel.
                _channel = Nothing
            End Try
        End Sub
        Private _connecting As Boolean
        Friend Sub OpenChannel()
            _connecting = True
            Try
                _channel = _channelFactory.CreateChannel()
            Catch
            End Try

            _connecting = False
        End Sub
        Friend Sub CheckLease(ByVal state As Object)
            If (DateTime.Now - Me._lastSeen).TotalSeconds > Me._timeoutSeconds Then
                If ServiceModule.ServiceHost.Current().GetState() = ServiceState.StateKind.Running Then
                    ServiceModule.ServiceHost.Current().UpdateRunning(DisplayIcon.IconKind.Expired)
                End If
                If ServiceModule.ServiceHost.Current().GetState() = ServiceState.StateKind.Paused Then
                    ServiceModule.ServiceHost.Current().UpdatePaused(DisplayIcon.IconKind.Expired)
                End If
                Release()
                ServiceModule.ServiceHost.Shutdown()
                ApplyPolicy(Me._settings)

                Exit Sub
            Else
                ' Skips the tick while another tick is creating the channel.
                If _connecting Then Exit Sub
                ' The channel is created lazily. If creation fails, the tick ends without
                ' renewing, and the timeout still applies.
                If _channel Is Nothing Then OpenChannel()
                If _channel Is Nothing Then Exit Sub

            End If
            Try
                Dim devBytes As Byte() = BitConverter.GetBytes(Me._licenseId)

                Dim rProvider As RandomNumberGenerator = RandomNumberGenerator.Create()
                Dim R8Bytes As Byte() = New Byte(7) {}
                rProvider.GetBytes(R8Bytes)
                Dim dbytes As Byte() = New Byte(32 + Me._payload.Length) {}

                ' A Boolean True state sends request kind 2. Any other state, including Nothing,
                ' sends kind 1.
                If TypeOf state Is Boolean AndAlso CBool(state) Then
                    dbytes(0) = 2
                Else
                    dbytes(0) = 1
                End If

                Array.Copy(devBytes, 0, dbytes, 1, 8)
                Array.Copy(R8Bytes, 0, dbytes, 9, 8)
                Array.Copy(Me._sessionId.ToByteArray(), 0, dbytes, 17, 16)
                Array.Copy(Me._payload, 0, dbytes, 33, Me._payload.Length)
                Dim ret As Byte() = _channel.Activate(dbytes)
                If ret IsNot Nothing AndAlso ret.Length >= 8 Then

                    Dim DecryptByte As Byte() = ret

                    If LicenseSettings.ValidateLicense(DecryptByte) Then

                        Dim DecryptStream As MemoryStream = New MemoryStream(DecryptByte)
                        Dim rFile As BinaryReader = New BinaryReader(DecryptStream)
                        DecryptStream.Position = 0
                        ' The reply is an Int32 length, then that many key bytes, then the data.
                        ' With a prefix of 16, the data is the total length - 4 - 16.
                        Dim KeySizeByte As Byte() = rFile.ReadBytes(rFile.ReadInt32())
                        Dim dReceivedOriginalData As Byte() = rFile.ReadBytes(CInt(DecryptStream.Length - 4 - KeySizeByte.Length))

                        rFile.Close()
                        ' The first 8 data bytes must echo the nonce and the next 16 the session
                        ' Guid. Only then is _lastSeen moved forward.
                        If BytesEqual(R8Bytes, dReceivedOriginalData, 0, 0, 8) AndAlso BytesEqual(Me._sessionId.ToByteArray(), dReceivedOriginalData, 0, 8, 16) Then
                            Me._lastSeen = DateTime.Now

                        End If
                    End If
                End If

            Catch
                ' Any failure discards the proxy and builds a new one, so the next tick does not
                ' reuse a faulted channel.
                Try
                    Me.CloseChannel()
                    Me.OpenChannel()
                Catch
                End Try
            End Try
        End Sub


    End Class

    ''' <summary>
    ''' Holds the limit and the running count for the attempt checks that share it.
    ''' </summary>
    Private Class AttemptCounter
        Friend MaxAttempts As Integer
        Friend AttemptCount As Integer
    End Class

    ''' <summary>
    ''' Checks the attempt count once and enforces the limit.
    ''' </summary>
    Private Class AssemblyWatchdog
        Friend Shared Instance As AssemblyWatchdog
        Friend CheckTimer As Threading.Timer
        Friend Counter As AttemptCounter
        Private _counted As Boolean
        Private _settings As LicenseSettings
        Private _assembly As Assembly

        Public Sub New(ByVal ns As LicenseSettings, ByVal extA As Assembly)
            Me._assembly = extA
            Me._settings = ns
        End Sub

        Public Sub Release()
            If Not CheckTimer Is Nothing Then
                CheckTimer.Dispose()
            End If
            Instance = Nothing
        End Sub

        Friend Sub CheckAttempts(ByVal state As Object)
            Try
                ' Disposing its own timer on the first tick makes this check run once.
                CheckTimer.Dispose()
            Catch
            End Try
            ' Each instance adds to the shared counter at most once, even if the callback runs
            ' again.
            If Not Me._counted Then
                Counter.AttemptCount += 1
                Me._counted = True
            End If
            Try
                ' With ShowDialog, this fires once the count reaches MaxAttempts; with MaxAttempts
                ' = 3 that is the third counted attempt. Without ShowDialog, any counted attempt
                ' fires it.
                If (Me._settings.ShowDialog AndAlso (Counter.MaxAttempts <= Counter.AttemptCount)) OrElse ((Not Me._settings.ShowDialog) AndAlso Counter.AttemptCount > 0) Then
                    If Not Me._settings Is Nothing AndAlso Me._settings.AutoActivate Then
                        ServiceModule.ServiceHost.Current().SetIcon(DisplayIcon.IconKind.Activated)
                    Else
                        ServiceModule.ServiceHost.Current().SetIcon(DisplayIcon.IconKind.Trial)
                    End If
                    If ServiceModule.ServiceHost.Current().GetState() = ServiceState.StateKind.Running Then
                        ServiceModule.ServiceHost.Current().UpdateRunning(ServiceModule.ServiceHost.Current().CurrentIcon())
                    End If
                    If ServiceModule.ServiceHost.Current().GetState() = ServiceState.StateKind.Paused Then
                        ServiceModule.ServiceHost.Current().UpdatePaused(ServiceModule.ServiceHost.Current().CurrentIcon())
                    End If
                    If Me._settings.Sound Then
                        If RestartEnabled Then
                            ReminderTimerHost.RestartTimer = New Threading.Timer(AddressOf (New ReminderTimerHost()).RestartProcess, Nothing, RestartDelay, 30000)

                        End If
                        If Me._settings.Notify Then
                            Try
                                SetWindowEnabled(Process.GetCurrentProcess().MainWindowHandle, False)

                            Catch
                            End Try
                        End If
                        Dim leftMsg As String = Me._settings.LimitMessage
                        ShowMessage(leftMsg)
                    End If
                    If Me._settings.Notify Then
                        Try
                            TerminateProcessHandle(GetCurrentProcessHandle(), 1)
                        Catch
                        End Try
                    End If
                End If
            Catch
            End Try
        End Sub
    End Class

    ''' <summary>
    ''' Holds the delayed timer that ends the process.
    ''' </summary>
    Private Class ReminderTimerHost
        Friend Shared RestartTimer As Threading.Timer
        Friend Sub RestartProcess(ByVal state As Object)
            RestartTimer.Dispose()
            Try
                TerminateProcessHandle(GetCurrentProcessHandle(), 1)
            Catch
            End Try
        End Sub
    End Class

    ''' <summary>
    ''' Keeps the stored trial date moving forward and enforces the limit once it reaches NextCheck.
    ''' </summary>
    Private Class TrialExpiryChecker
        Friend Shared Instance As TrialExpiryChecker
        Friend CheckTimer As Threading.Timer
        Friend Counter As AttemptCounter
        Private _counted As Boolean
        Private _settings As LicenseSettings
        Private _trialState As LicenseData
        Private _checkedType As Type
        Private _keyMaterial(-1) As Byte
        Private _ivBytes(-1) As Byte

        Public Sub New(ByVal AppInfo As LicenseSettings, ByVal Check As LicenseData, ByVal TypeCheck As Type, ByVal KeyValue As Byte(), ByVal InvKeyValue As Byte())
            Me._settings = AppInfo
            Me._trialState = Check
            Me._checkedType = TypeCheck
            Me._keyMaterial = KeyValue
            Me._ivBytes = InvKeyValue
        End Sub

        Public Sub Release()
            If Not CheckTimer Is Nothing Then
                CheckTimer.Dispose()
            End If
            Instance = Nothing
        End Sub

        Friend Sub CheckExpiry(ByVal state As Object)
            Dim msg As String
            ' Serialises the trial check with the other code that locks SyncRoot.
            SyncLock SyncRoot
                ' The stored date is only moved forward to the current time and saved. If the
                ' clock is turned back, the later stored date stays.
                If DateTime.Now >= _trialState.IssueDate Then
                    _trialState.IssueDate = DateTime.Now
                    SaveLicense(_trialState, _checkedType, True, Nothing)
                End If
                ' Once the stored date reaches NextCheck, the trial counts as used up.
                If _trialState.IssueDate >= _settings.NextCheck Then
                    If Not _counted Then
                        Counter.AttemptCount += 1
                        _counted = True
                    End If
                    If (_settings.ShowDialog AndAlso (Counter.MaxAttempts <= Counter.AttemptCount)) OrElse ((Not _settings.ShowDialog) AndAlso Counter.AttemptCount > 0) Then
                        Try
                            If _settings IsNot Nothing AndAlso _settings.AutoActivate Then
                                ServiceModule.ServiceHost.Current().SetIcon(DisplayIcon.IconKind.Activated)
                            Else
                                ServiceModule.ServiceHost.Current().SetIcon(DisplayIcon.IconKind.Trial)
                            End If
                            If ServiceModule.ServiceHost.Current().GetState() = ServiceState.StateKind.Running Then
                                ServiceModule.ServiceHost.Current().UpdateRunning(ServiceModule.ServiceHost.Current().CurrentIcon())
                            End If
                            If ServiceModule.ServiceHost.Current().GetState() = ServiceState.StateKind.Paused Then
                                ServiceModule.ServiceHost.Current().UpdatePaused(ServiceModule.ServiceHost.Current().CurrentIcon())
                            End If
                            ' Stops further ticks before the notice is shown.
                            CheckTimer.Dispose()

                            If _settings.Compress Then
                                msg = _settings.Title
                                ' The NotBefore placeholder becomes NextCheck and the NotAfter
                                ' placeholder the current time.
                                msg = msg.Replace(MessagePlaceholders.KeyNotBefore, _settings.NextCheck.ToString)
                                msg = msg.Replace(MessagePlaceholders.KeyNotAfter, DateTime.Now.ToString)
                                If _settings.Notify Then
                                    If RestartEnabled Then
                                        ReminderTimerHost.RestartTimer = New Threading.Timer(AddressOf (New ReminderTimerHost()).RestartProcess, Nothing, RestartDelay, 30000)

                                    End If
                                    Try
                                        SetWindowEnabled(Process.GetCurrentProcess().MainWindowHandle, False)

                                    Catch
                                    End Try
                                End If
                                ShowMessage(msg)
                            End If
                            If _settings.Notify Then
                                Try
                                    TerminateProcessHandle(GetCurrentProcessHandle(), 1)
                                Catch
                                End Try
                                Exit Sub
                            End If

                        Catch
                        End Try
                    End If
                End If
            End SyncLock

        End Sub
    End Class

    Private Partial Class DailyUsageChecker
        Friend Shared Instance As DailyUsageChecker
        Friend CheckTimer As Threading.Timer
        Private _policy As LicenseSettings
        Private _state As LicenseData
        Friend Counter As AttemptCounter
        Private _counted As Boolean
        Private _checkedType As Type
        Private _keyMaterial(-1) As Byte
        Private _ivBytes(-1) As Byte

        Public Sub New(ByVal AppInfo As LicenseSettings, ByVal Check As LicenseData, ByVal TypeCheck As Type, ByVal KeyValue As Byte(), ByVal InvKeyValue As Byte())
            Me._policy = AppInfo
            Me._state = Check
            Me._checkedType = TypeCheck
            Me._keyMaterial = KeyValue
            Me._ivBytes = InvKeyValue
        End Sub

        Public Sub Release()
            If Not CheckTimer Is Nothing Then
                CheckTimer.Dispose()
            End If
            Instance = Nothing
        End Sub
    End Class
End Class
End Namespace
