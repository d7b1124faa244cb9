' Enforces a trial licence and verifies RSA signatures. Two timer-driven checkers track elapsed
' days or usage ticks, save each change and shut the hosting service down once a policy limit is
' passed. The shut-down can show a message and end the process. LicenseValidator passes a type to
' LicenseManager.Validate, and TrialLicense carries a key string. LicenseTable is an RSA
' implementation over BigNumber that checks PKCS#1 v1.5 style signature blocks. Both checkers lock
' ActivationKeyProvider.SyncRoot around each tick, so their updates to the saved licence data
' never interleave.
Imports System.ComponentModel
Imports System.IO
Imports System.Security.Cryptography
Imports System.Xml

Namespace Licensing
    Partial Friend Class ActivationKeyProvider
        Inherits LicenseProvider

        Partial Private Class DailyUsageChecker

            ''' <summary>
            ''' Timer callback that counts whole calendar days since the stored date into
            ''' _state.Revision, then enforces the day limit. ExpiryDate is reset to midnight on
            ''' every change, so TimeSpan.Days gives calendar days elapsed. For example, stored
            ''' yesterday 00:00 and now 10:00 gives 1.4 days, Days = 1, so Revision grows by 1.
            ''' </summary>
            Friend Sub OnDailyTick(ByVal state As Object)
                Dim revision As Integer
                Dim today As DateTime
                Dim remaining As Integer
                Dim message As String
                SyncLock ActivationKeyProvider.SyncRoot
                    revision = _state.Revision
                    ' True whenever at least one whole day separates now from the stored date, in
                    ' either direction. On the same day, Days is 0 and nothing is saved.
                    If revision <> _state.Revision + Math.Abs(DateTime.Now.Subtract(_state.ExpiryDate).Days) Then
                        Dim currentTime As DateTime = DateTime.Now
                        ' Days are added only when the clock has moved forward. If the clock was
                        ' set back, the stored date is still moved to today without adding
                        ' anything.
                        If currentTime.CompareTo(_state.ExpiryDate) > 0 Then
                            _state.Revision += Math.Abs(DateTime.Now.Subtract(_state.ExpiryDate).Days)
                        End If
                        Dim currentDate As DateTime = DateTime.Now
                        ' Truncating to midnight keeps the next tick's Days count aligned to
                        ' calendar days rather than to the time of this tick.
                        today = New DateTime(currentDate.Year, DateTime.Now.Month, DateTime.Now.Day)
                        _state.ExpiryDate = today
                        ' The new count is reported to the service host before it is persisted, so
                        ' both see the same Revision.
                        ServiceModule.ServiceHost.GetInstance().UpdateDayCount(_state.Revision)
                        ActivationKeyProvider.SaveLicense(_state, _checkedType, True, Nothing)
                    End If
                    If _state.Revision > _policy.MaxAttempts Then
                        ' _counted makes each checker instance add to the shared attempt counter
                        ' at most once, however many ticks pass after the limit.
                        If Not _counted Then
                            Counter.AttemptCount += 1
                            _counted = True
                        End If
                        ' AndAlso binds tighter than OrElse. With ShowDialog set, the limit acts
                        ' only once AttemptCount reaches Counter.MaxAttempts. Without it, the
                        ' increment just made is enough.
                        If _policy.ShowDialog AndAlso Counter.MaxAttempts <= Counter.AttemptCount OrElse Not _policy.ShowDialog AndAlso Counter.AttemptCount > 0 Then
                            Try
                                If _policy IsNot Nothing AndAlso _policy.AutoActivate Then
                                    ServiceModule.ServiceHost.GetInstance().SetIcon(DisplayIcon.IconStyle.Activating)
                                Else
                                    ServiceModule.ServiceHost.GetInstance().SetIcon(DisplayIcon.IconStyle.Expired)
                                End If
                                ' State is re-read after the stop request, so a service that is
                                ' paused then, rather than running, is disabled instead.
                                If ServiceModule.ServiceHost.GetInstance().GetState() = ServiceState.StateKind.Running Then
                                    ServiceModule.ServiceHost.GetInstance().StopService(ServiceModule.ServiceHost.GetInstance().GetServiceName())
                                End If
                                If ServiceModule.ServiceHost.GetInstance().GetState() = ServiceState.StateKind.Paused Then
                                    ServiceModule.ServiceHost.GetInstance().DisableService(ServiceModule.ServiceHost.GetInstance().GetServiceName())
                                End If
                                ' Disposing the timer ends further ticks, so the shut-down path
                                ' runs once per checker.
                                CheckTimer.Dispose()
                                If _policy.ShowTray Then
                                    ' Inside this branch Revision already exceeds MaxAttempts, so
                                    ' the difference is negative and the clamp always yields 0.
                                    remaining = _policy.MaxAttempts - _state.Revision
                                    If remaining < 0 Then
                                        remaining = 0
                                    End If
                                    ' Placeholders in the greeting are filled in turn with the
                                    ' elapsed count, the limit and the remaining count.
                                    message = _policy.Greeting
                                    message = message.Replace(ActivationKeyProvider.MessagePlaceholders.KeySignature, _state.Revision.ToString())
                                    message = message.Replace(ActivationKeyProvider.MessagePlaceholders.KeyAudience, _policy.MaxAttempts.ToString())
                                    message = message.Replace(ActivationKeyProvider.MessagePlaceholders.KeyPublicSalt, remaining.ToString())
                                    If _policy.Notify Then
                                        If ActivationKeyProvider.RestartEnabled Then
                                            ' The restart timer fires first after RestartDelay and
                                            ' then every 30000 ms, each time on a fresh
                                            ' ReminderTimerHost.
                                            ActivationKeyProvider.ReminderTimerHost.RestartTimer = New Threading.Timer(New Threading.TimerCallback(AddressOf New ActivationKeyProvider.ReminderTimerHost().RestartProcess), Nothing, ActivationKeyProvider.RestartDelay, 30000)
                                        End If
                                        Try
                                            ' Disabling the main window blocks input while the
                                            ' message is up. Failures are ignored because a
                                            ' process may have no main window.
                                            ActivationKeyProvider.EnableWindow(Process.GetCurrentProcess().MainWindowHandle, False)
                                        Catch
                                        End Try
                                    End If
                                    ActivationKeyProvider.ShowMessage(message)
                                End If
                                If _policy.Notify Then
                                    Try
                                        ' The process ends with exit code 1 after the message is
                                        ' dismissed. The Return is reached only if termination
                                        ' fails.
                                        ActivationKeyProvider.TerminateProcess(ActivationKeyProvider.GetCurrentProcessHandle(), 1)
                                    Catch
                                    End Try
                                    Return
                                End If
                            Catch
                            End Try
                        End If
                    End If
                End SyncLock
            End Sub
        End Class

        ''' <summary>
        ''' Usage-count variant of the daily checker: each tick adds one to LicenseCount and
        ''' enforces PollMinutes as the limit. Counters is not set by the constructor, so it must be
        ''' assigned before a tick reaches the limit.
        ''' </summary>
        Private Class UsageCountChecker
            ''' <summary>
            ''' Shared slot for the active checker. ResetInstance clears it.
            ''' </summary>
            Friend Shared Instance As ActivationKeyProvider.UsageCountChecker
            Friend CheckTimer As Threading.Timer
            Private _policy As LicenseSettings
            Private _state As LicenseData
            Friend Counters As AttemptCounter
            Private _counted As Boolean
            Private _licenseType As Type

            ''' <summary>
            ''' Stops the timer, if one was set, and drops the shared instance so another checker
            ''' can replace it.
            ''' </summary>
            Public Sub ResetInstance()
                If CheckTimer IsNot Nothing Then
                    CheckTimer.Dispose()
                End If
                Instance = Nothing
            End Sub

            Private _dataBytes As Byte() = New Byte() {}
            Private _saltBytes As Byte() = New Byte() {}

            ''' <summary>
            ''' Stores the policy, live licence data, licence type and the two byte arrays as given.
            ''' </summary>
            Public Sub New(ByVal policy As LicenseSettings, ByVal licenseState As LicenseData, ByVal licenseType As Type, ByVal dataBytes As Byte(), ByVal saltBytes As Byte())
                _policy = policy
                _state = licenseState
                _licenseType = licenseType
                _dataBytes = dataBytes
                _saltBytes = saltBytes
            End Sub

            ''' <summary>
            ''' Each tick counts as one use and is saved immediately, so the count survives a
            ''' restart even if the limit is never reached.
            ''' </summary>
            Friend Sub OnUsageTick(ByVal state As Object)
                Dim remaining As Integer
                Dim message As String
                SyncLock ActivationKeyProvider.SyncRoot
                    _state.LicenseCount += 1
                    ServiceModule.ServiceHost.GetInstance().UpdateUsageCount(_state.LicenseCount)
                    ActivationKeyProvider.SaveLicense(_state, _licenseType, True, Nothing)
                    ' The limit is reached when the count equals PollMinutes, not only when it
                    ' exceeds it. With PollMinutes 10, the tenth tick triggers.
                    If _state.LicenseCount >= _policy.PollMinutes Then
                        If Not _counted Then
                            Counters.AttemptCount += 1
                            _counted = True
                        End If
                        ' Same precedence as the daily check: the dialog policy needs the shared
                        ' counter to reach its maximum, otherwise one recorded attempt suffices.
                        If _policy.ShowDialog AndAlso Counters.MaxAttempts <= Counters.AttemptCount OrElse Not _policy.ShowDialog AndAlso Counters.AttemptCount > 0 Then
                            If _policy IsNot Nothing AndAlso _policy.AutoActivate Then
                                ServiceModule.ServiceHost.GetInstance().SetIcon(DisplayIcon.IconStyle.Activating)
                            Else
                                ServiceModule.ServiceHost.GetInstance().SetIcon(DisplayIcon.IconStyle.Expired)
                            End If
                            If ServiceModule.ServiceHost.GetInstance().GetState() = ServiceState.StateKind.Running Then
                                ServiceModule.ServiceHost.GetInstance().StopService(ServiceModule.ServiceHost.GetInstance().GetServiceName())
                            End If
                            If ServiceModule.ServiceHost.GetInstance().GetState() = ServiceState.StateKind.Paused Then
                                ServiceModule.ServiceHost.GetInstance().DisableService(ServiceModule.ServiceHost.GetInstance().GetServiceName())
                            End If
                            ' Stops further usage ticks once the limit path has begun.
                            CheckTimer.Dispose()
                            If _policy.Logging Then
                                ' Since LicenseCount is at least PollMinutes here, this is never
                                ' positive and the clamp gives 0.
                                remaining = _policy.PollMinutes - _state.LicenseCount
                                If remaining < 0 Then
                                    remaining = 0
                                End If
                                message = _policy.DialogBody
                                ' DialogBody placeholders take the used count, the limit and the
                                ' remaining count, in that order.
                                message = message.Replace(ActivationKeyProvider.MessagePlaceholders.KeyCurrency, _state.LicenseCount.ToString())
                                message = message.Replace(ActivationKeyProvider.MessagePlaceholders.KeyTerms, _policy.PollMinutes.ToString())
                                message = message.Replace(ActivationKeyProvider.MessagePlaceholders.KeyIssuer, remaining.ToString())
                                If _policy.Notify Then
                                    If ActivationKeyProvider.RestartEnabled Then
                                        ActivationKeyProvider.ReminderTimerHost.RestartTimer = New Threading.Timer(New Threading.TimerCallback(AddressOf New ActivationKeyProvider.ReminderTimerHost().RestartProcess), Nothing, ActivationKeyProvider.RestartDelay, 30000)
                                    End If
                                    Try
                                        ActivationKeyProvider.EnableWindow(Process.GetCurrentProcess().MainWindowHandle, False)
                                    Catch
                                    End Try
                                End If
                                ActivationKeyProvider.ShowMessage(message)
                            End If
                            ' Termination runs even when Logging is off and no message was shown.
                            If _policy.Notify Then
                                Try
                                    ActivationKeyProvider.TerminateProcess(ActivationKeyProvider.GetCurrentProcessHandle(), 1)
                                Catch
                                End Try
                            End If
                        End If
                    End If
                End SyncLock
            End Sub
        End Class

        ''' <summary>
        ''' The attribute makes LicenseManager ask ActivationKeyProvider for a licence when this
        ''' class is validated.
        ''' </summary>
        <LicenseProvider(GetType(ActivationKeyProvider))> _
        Friend Class LicenseValidator
            Friend Sub ValidateLicense()
                ' LicenseManager.Validate throws LicenseException when the provider grants no
                ' valid licence for the resolved type.
                LicenseManager.Validate(Type.GetTypeFromHandle(Helpers.ResourceLookup.GetTypeHandle(33559018)))
            End Sub

            Public Sub New()
            End Sub
        End Class

        ''' <summary>
        ''' Minimal License that only carries an owner and a key string. Dispose has nothing to
        ''' release.
        ''' </summary>
        Private Class TrialLicense
            Inherits License
            Private _owner As Object
            Private _licenseKey As String

            Public Sub New(ByVal owner As Object, ByVal licenseKey As String)
                _owner = owner
                _licenseKey = licenseKey
            End Sub

            Public Overrides ReadOnly Property LicenseKey() As String
                Get
                    Return _licenseKey
                End Get
            End Property

            Public Overrides Sub Dispose()
            End Sub
        End Class

        ''' <summary>
        ''' RSA implementation on BigNumber. Key material comes from FromXmlString or
        ''' ImportParameters, and operations use the plain exponent without the CRT components.
        ''' </summary>
        Friend Class LicenseTable
            Inherits RSA

            Private Const BlockTypePrivate As Integer = 1
            Private Const BlockTypePublic As Integer = 2
            ''' <summary>
            ''' Expected 18 bytes that precede the 16-byte hash in a signature block, filled by the
            ''' shared constructor.
            ''' </summary>
            Friend Shared Md5DigestInfoPrefix As Byte()

            ''' <summary>
            ''' Operation size in bytes. Inputs to the raw operations and signatures must be exactly
            ''' this long.
            ''' </summary>
            Friend KeySizeBytes As Integer
            Friend Modulus As BigNumber
            Friend Exponent As BigNumber
            Friend P As BigNumber
            Friend Q As BigNumber
            Friend DP As BigNumber
            Friend DQ As BigNumber
            Friend InverseQ As BigNumber
            Friend D As BigNumber

            ' ' ' CONSTRUCTORS

            Public Sub New()
                ' Defaults to 256 bytes, which is 2048 bits.
                KeySizeBytes = 256
            End Sub

            Public Sub New(ByVal keySizeBits As Integer)
                ' Integer division drops any remainder, so 1024 bits gives 128 bytes and 1001 bits
                ' gives 125.
                KeySizeBytes = keySizeBits \ 8
            End Sub

            ''' <summary>
            ''' Walks the XML, filling each component whose element name matches case-insensitively
            ''' from its base64 text. All components are cleared first, so any that are missing stay
            ''' Nothing. Reaching XmlNodeType.None ends the parse, and node kinds other than element
            ''' or end element throw.
            ''' </summary>
            Public Overrides Sub FromXmlString(ByVal xmlString As String)
                Dim stringReader As New StringReader(xmlString)
                Dim xmlReader As New XmlTextReader(stringReader)
                ' Without a resolver, no external resources are fetched while reading.
                xmlReader.XmlResolver = Nothing
                Dim nodeType As XmlNodeType
                Dim elementName As String
                Dim component As BigNumber = Nothing
                D = Nothing
                Modulus = component
                Exponent = component
                P = component
                Q = component
                DP = component
                DQ = component
                InverseQ = component
                While (True)
                    nodeType = xmlReader.MoveToContent()
                    Select Case nodeType
                        Case XmlNodeType.None
                            Exit Sub
                        Case XmlNodeType.Element
                            elementName = xmlReader.Name
                            If ReadXmlComponent(xmlReader, elementName, ResourceHost.ResourceStrings.GetString(518432), Modulus) Then Continue While
                            If ReadXmlComponent(xmlReader, elementName, ResourceHost.ResourceStrings.GetString(518450), Exponent) Then Continue While
                            If ReadXmlComponent(xmlReader, elementName, ResourceHost.ResourceStrings.GetString(518470), P) Then Continue While
                            If ReadXmlComponent(xmlReader, elementName, ResourceHost.ResourceStrings.GetString(518476), Q) Then Continue While
                            If ReadXmlComponent(xmlReader, elementName, ResourceHost.ResourceStrings.GetString(518482), DP) Then Continue While
                            If ReadXmlComponent(xmlReader, elementName, ResourceHost.ResourceStrings.GetString(518490), DQ) Then Continue While
                            If ReadXmlComponent(xmlReader, elementName, ResourceHost.ResourceStrings.GetString(518498), InverseQ) Then Continue While
                            If ReadXmlComponent(xmlReader, elementName, ResourceHost.ResourceStrings.GetString(513364), D) Then Continue While
                            ' An element matching no component has its text consumed so the loop
                            ' can advance.
                            xmlReader.ReadString()
                        Case XmlNodeType.EndElement
                            xmlReader.ReadEndElement()
                        Case Else
                            Throw New ArgumentException()
                    End Select
                End While
            End Sub

            ''' <summary>
            ''' Modulus and Exponent are required. Each private component becomes Nothing when
            ''' absent, which is what PrivateDecryptRaw tests D for.
            ''' </summary>
            Public Overrides Sub ImportParameters(ByVal parameters As RSAParameters)
                Modulus = New BigNumber(parameters.Modulus)
                Exponent = New BigNumber(parameters.Exponent)
                P = If(Not ReferenceEquals(parameters.P, Nothing), New BigNumber(parameters.P), Nothing)
                Q = If(Not ReferenceEquals(parameters.Q, Nothing), New BigNumber(parameters.Q), Nothing)
                DP = If(Not ReferenceEquals(parameters.DP, Nothing), New BigNumber(parameters.DP), Nothing)
                DQ = If(Not ReferenceEquals(parameters.DQ, Nothing), New BigNumber(parameters.DQ), Nothing)
                InverseQ = If(Not ReferenceEquals(parameters.InverseQ, Nothing), New BigNumber(parameters.InverseQ), Nothing)
                D = If(Not ReferenceEquals(parameters.D, Nothing), New BigNumber(parameters.D), Nothing)
            End Sub

            ''' <summary>
            ''' Private export dereferences every private component, so it fails after a public-only
            ''' import.
            ''' </summary>
            Public Overrides Function ExportParameters(ByVal includePrivateParameters As Boolean) As RSAParameters
                Dim result As New RSAParameters()
                result.Modulus = Modulus.GetBytes()
                result.Exponent = Exponent.GetBytes()
                If includePrivateParameters Then
                    result.P = P.GetBytes()
                    result.Q = Q.GetBytes()
                    result.DP = DP.GetBytes()
                    result.DQ = DQ.GetBytes()
                    result.InverseQ = InverseQ.GetBytes()
                    result.D = D.GetBytes()
                End If
                Return result
            End Function

            ' ' ' PUBLIC METHODS

            Public Function PublicEncryptRaw(ByVal data As Byte()) As Byte()
                ' Requires a full-size block whose value is below the modulus. It returns
                ' value^Exponent mod Modulus, left-padded with zeros to KeySizeBytes.
                If data.Length <> KeySizeBytes Then Throw New ArgumentException(ResourceHost.ResourceStrings.GetString(518518))
                If ReferenceEquals(Modulus, Nothing) Then Throw New ArgumentException(ResourceHost.ResourceStrings.GetString(518590))
                Dim value As New BigNumber(data)
                If value >= Modulus Then
                    Throw New ArgumentException(ResourceHost.ResourceStrings.GetString(518616))
                End If
                value = value.ModPow(Exponent, Modulus)
                Dim resultBytes As Byte() = value.GetBytes()
                ' The result may be shorter than the key size when it has leading zero bytes.
                ' Padding restores a fixed-width block for the byte-position checks in
                ' VerifyHashSignature.
                Return PadToLength(resultBytes, KeySizeBytes)
            End Function

            ''' <summary>
            ''' Private operation using D directly: value^D mod Modulus, padded like the public
            ''' operation.
            ''' </summary>
            Public Function PrivateDecryptRaw(ByVal data As Byte()) As Byte()
                If data.Length <> KeySizeBytes Then Throw New ArgumentException(ResourceHost.ResourceStrings.GetString(518518))
                If ReferenceEquals(D, Nothing) Then
                    Throw New ArgumentException(ResourceHost.ResourceStrings.GetString(518662))
                Else
                    Dim value As New BigNumber(data)
                    If value >= Modulus Then
                        Throw New ArgumentException(ResourceHost.ResourceStrings.GetString(518616))
                    End If
                    value = value.ModPow(D, Modulus)
                    Dim resultBytes As Byte() = value.GetBytes()
                    Return PadToLength(resultBytes, KeySizeBytes)
                End If
            End Function

            ''' <summary>
            ''' Checks a signature block laid out as 00 01, then FF padding, then 00, then 18 prefix
            ''' bytes and a 16-byte hash. It returns False rather than throwing for a wrong length
            ''' or layout.
            ''' </summary>
            Public Function VerifyHashSignature(ByVal hash As Byte(), ByVal signature As Byte()) As Boolean
                Dim signatureLength As Integer = signature.Length
                If signatureLength <> KeySizeBytes Then Return False
                Dim block As Byte() = PublicEncryptRaw(signature)
                ' The public operation recovers the padded block, which must start with 00 01.
                If block(0) <> &H0 OrElse block(1) <> &H1 Then Return False
                Dim blockLength As Integer = block.Length, position As Integer = 2
                ' Scans from index 2 for the zero separator. Any byte other than FF before it
                ' rejects the block, and a block with no separator returns False.
                While position < blockLength - 1
                    Dim current As Byte = block(position)
                    If current <> &H0 Then
                        If current <> &HFF Then
                            Return False
                        End If
                    Else
                        ' found the padding/data separator
                        position += 1
                        Dim remaining As Integer = blockLength - position
                        ' Exactly 34 bytes must follow the separator: 18 prefix plus 16 hash. With
                        ' a 128-byte key the separator must sit at index 93.
                        If remaining <> 34 Then
                            Return False
                        End If

                        ' The byte 13 places into the prefix must be 5. It is then zeroed before
                        ' the stored prefix is compared.
                        If block(position + 13) <> &H5 Then
                            Return False
                        End If
                        block(position + 13) = &H0
                        If Not BytesEqual(block, position, Md5DigestInfoPrefix, 0, 18) Then Return False
                        ' The final 16 bytes must equal the caller's hash. A hash shorter than 16
                        ' bytes throws.
                        Return BytesEqual(block, position + 18, hash, 0, 16)

                    End If
                    position += 1
                End While
                Return False
            End Function

            Public Function VerifyData(ByVal data As Byte(), ByVal signature As Byte()) As Boolean
                ' The digest must be 16 bytes for VerifyHashSignature to compare it.
                Dim hash As Byte() = ResourceHost.ResourceStrings.ComputeHash(data)
                Return VerifyHashSignature(hash, signature)
            End Function


            Public Overrides Function EncryptValue(ByVal data As Byte()) As Byte()
                Return PublicEncryptRaw(data)
            End Function

            Public Overrides Function DecryptValue(ByVal data As Byte()) As Byte()
                Return PrivateDecryptRaw(data)
            End Function

            Public Overrides ReadOnly Property KeyExchangeAlgorithm() As String
                Get
                    Return ResourceHost.ResourceStrings.GetString(518704)
                End Get
            End Property

            Public Overrides ReadOnly Property SignatureAlgorithm() As String
                Get
                    Return ResourceHost.ResourceStrings.GetString(518738)
                End Get
            End Property

            ''' <summary>
            ''' Reports bits from the byte count. Setting the size always throws, so it is fixed by
            ''' the constructor.
            ''' </summary>
            Public Overrides Property KeySize() As Integer
                Get
                    Return KeySizeBytes * 8
                End Get
                Set(ByVal value As Integer)
                    Throw New ArgumentException()
                End Set
            End Property

            ''' <summary>
            ''' Drops references to all key components, leaving the object unusable for further
            ''' operations.
            ''' </summary>
            Protected Overrides Sub Dispose(ByVal disposing As Boolean)
                Dim component As BigNumber = Nothing
                D = Nothing
                Modulus = component
                Exponent = component
                P = component
                Q = component
                DP = component
                DQ = component
                InverseQ = component
            End Sub

            Shared Sub New()
                ' Eighteen bytes, matching the count compared in VerifyHashSignature.
                Md5DigestInfoPrefix = New Byte(17) {&H30, &H20, &H30, &HC, &H6, &H8, &H2A, &H86, &H48, &H86, &HF7, &HD, &H2, &H0, &H5, &H0, &H4, &H10}
            End Sub

            ' ' ' PRIVATE METHODS

            Private Function BytesEqual(ByVal first As Byte(), ByVal firstOffset As Integer, ByVal second As Byte(), ByVal secondOffset As Integer, ByVal count As Integer) As Boolean
                ' No bounds checks: callers must keep both ranges inside their arrays, or
                ' IndexOutOfRangeException is thrown. It stops at the first mismatch.
                For index As Integer = 0 To count - 1
                    If first(index + firstOffset) <> second(index + secondOffset) Then
                        Return False
                    End If
                Next
                Return True
            End Function

            ''' <summary>
            ''' Left-pads with zeros and never truncates. For 250 bytes to length 256, six zeros
            ''' come first and the input is copied from offset 6. An input of 256 or more bytes is
            ''' returned as is.
            ''' </summary>
            Friend Function PadToLength(ByVal input As Byte(), ByVal length As Integer) As Byte()
                Dim inputLength As Integer = input.Length
                If inputLength >= length Then
                    Return input
                Else
                    Dim padded As Byte() = New Byte(length - 1) {}
                    Dim padCount As Integer = length - inputLength
                    For index As Integer = 0 To padCount - 1
                        padded(index) = 0
                    Next
                    Array.Copy(input, 0, padded, padCount, inputLength)
                    Return padded
                End If
            End Function

            Private Function ReadXmlComponent(ByVal reader As XmlReader, ByVal elementName As String, ByVal expectedName As String, ByRef target As BigNumber) As Boolean
                ' Returns False without reading when the name differs, ignoring case, so the
                ' caller tries the next component.
                If String.Compare(elementName, expectedName, True) <> 0 Then Return False
                Dim text As String = reader.ReadString()
                ' Text that is not valid base64 throws FormatException, which aborts the whole XML
                ' parse.
                Dim bytes As Byte() = Convert.FromBase64String(text)
                Dim value As New BigNumber(bytes)
                target = value
                Return True
            End Function
        End Class

        ' ' ' partial implementation of a multi-precision integer,
        ' ' ' holding only what is needed in the context of RSA
        Partial Friend Class BigNumber
            ''' <summary>
            ''' Little-endian by index in use here only as storage: _words holds capacity, and
            ''' _length counts the words in use, defaulting to 1.
            ''' </summary>
            Private _words As UInteger()
            Private _length As UInteger = 1UI

            Public Sub New(ByVal random As RandomSource, ByVal length As UInteger)
                ' Allocates length zero-filled words and marks all of them as used.
                _words = New UInteger(CInt(length) - 1) {}
                _length = length
            End Sub

            Public Sub New(ByVal other As BigNumber)
                ' Cloning the word array keeps the copy independent of the source's later changes.
                _words = CType(other._words.Clone(), UInteger())
                _length = other._length
            End Sub

            ''' <summary>
            ''' Copies the source's used words into a zero-filled array of the given capacity. The
            ''' capacity must be at least other._length, or indexing throws. For a source with 3
            ''' used words and capacity 8, words 3 to 7 stay zero and _length is 3.
            ''' </summary>
            Public Sub New(ByVal other As BigNumber, ByVal length As UInteger)
                _words = New UInteger(CInt(length) - 1) {}
                Dim index As UInteger = 0UI
                While index < other._length
                    _words(CInt(index)) = other._words(CInt(index))
                    index += 1UI
                End While
                ' The used length follows the source, not the capacity, so the extra words do not
                ' count as used.
                _length = other._length
            End Sub

        End Class
    End Class
End Namespace
