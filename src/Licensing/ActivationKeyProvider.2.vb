' Holds the licensing configuration, the license record and the key names the record uses, all
' nested in the provider class. A settings object keeps display and behaviour defaults plus fixed
' message texts, and checks a signed byte payload with an RSA verifier. A license record is Base64
' text of CBC-encrypted UTF-16 text made of pipe-separated key/value pairs. Serialize writes the
' pairs in a fixed order, and TryLoad matches them back by key name, so both need the same key, IV
' and cipher from ResourceHost.ResourceStrings.CreateCipher. The key names are shared strings
' loaded from resources once, the first time the placeholder class is touched.
Imports System.ComponentModel
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Namespace Licensing
    Partial Friend Class ActivationKeyProvider
        Inherits LicenseProvider

        Partial Friend Class LicenseSettings
            ''' <summary>
            ''' These defaults are set again for every new settings object, so changing one here
            ''' changes it for every instance made afterwards.
            ''' </summary>
            Friend LastMessage As String = ""
            ''' <summary>
            ''' This is a non-generic list, so its items come back as Object and the reader has to
            ''' cast them.
            ''' </summary>
            Friend Events As New ArrayList
            Friend AllowOffline As Boolean
            Friend ShowNotice As Boolean = True
            Friend AllowDismiss As Boolean = True
            Friend Footnote As String = ""
            Friend Heading As String = ""
            Friend ShowHeader As Boolean = True
            Friend ShowFooter As Boolean = True
            Friend Caption As String = ""
            Friend Enabled As Boolean = True
            Friend ButtonText As String = "ToolStripMenuItem"
            Friend ReminderDays As Integer = 28
            ''' <summary>
            ''' Reading this shared field runs the MessagePlaceholders static constructor if it has
            ''' not run yet, so building the first settings object loads every key name from
            ''' resources.
            ''' </summary>
            Friend ProductName As String = MessagePlaceholders.DefaultProductName
            Friend Threshold As Integer = 5
            Friend SilentMode As Boolean
            Friend ShowTrialNag As Boolean
            Friend EnableTelemetry As Boolean
            Friend OutputEnabled As Boolean
            Friend AllowPrint As Boolean
            Friend AllowExport As Boolean
            Friend ProtectMemory As Boolean
            Friend AntiTamper As Boolean
            Friend AutoActivate As Boolean
            Friend RequireNetwork As Boolean
            Friend ValidateClock As Boolean
            Friend ShowWatermark As Boolean
            Friend RetryCount As Integer
            Friend LogEvents As Boolean
            Friend AllowMultiUser As Boolean
            Friend AllowRemote As Boolean
            Friend ForceRestart As Boolean
            Friend EncryptStore As Boolean
            Friend ShowSplash As Boolean
            Friend ShowAbout As Boolean
            Friend UseProxy As Boolean
            Friend UseCache As Boolean
            Friend MaxAttempts As Integer = 31
            ''' <summary>
            ''' This is worked out when each instance is built, one day after that moment in local
            ''' time, so two objects made at different times hold different values.
            ''' </summary>
            Friend NextCheck As Date = Date.Now.AddDays(1)
            Friend CacheHours As Integer = 20
            Friend BatchSize As Integer = 10
            Friend PollMinutes As Integer = 60
            Friend MinLevel As Integer = 1
            Friend ShowLink As Boolean = True
            Friend GraceDays As Integer = 90
            Friend ShowDialog As Boolean = True
            Friend Persist As Boolean = True
            Friend Strict As Boolean = True
            Friend Notify As Boolean = True
            Friend ShowBanner As Boolean = True
            Friend ShowTray As Boolean = True
            Friend Compress As Boolean = True
            Friend Encrypt As Boolean = True
            Friend Sound As Boolean = True
            Friend ShowIcon As Boolean = True
            Friend Autostart As Boolean = True
            Friend Logging As Boolean = True
            Friend Indexing As Boolean = True
            Friend Backup As Boolean = True
            Friend Sync As Boolean = True
            Friend Greeting As String = "Please contact Fabrikam Software to purchase or reactivate this program."
            Friend Title As String =
                "You have entered an invalid activation code or your activation code has already been used on another computer.  If you need assistance, please contact support@fabrikam.example for help."
            Friend Message As String =
                "This activation code has been used on too many computers. Please contact support@fabrikam.example for help."
            Friend Hint As String =
                "This program can only be run on one user at a time. It cannot be used in terminal services, remote assistance, or any other remote control scenario."
            Friend DialogTitle As String = "Remote Desktop use is not enabled for this copy."
            ''' <summary>
            ''' This text has a {0} slot, so it must go through String.Format with one argument.
            ''' Shown unformatted, the braces appear as they are.
            ''' </summary>
            Friend DialogBody As String =
                "The license for this computer-based software has expired on {0}. All program features will now be disabled.  To renew your license, call 1-800-555-0100 US/Canada, or contact us by email: support@fabrikam.example."
            Friend RestartMessage As String =
                "To finish upgrading your computer-based software to PRO you need to restart the program."
            Friend RenewUrl As String =
                "Auto Configuration is enabled when the EnableAutoconfigure setting is set to YES in the registry, and Local Machine is set as your Designated Admin Workstation, and your license must be activated for Computer-Based use."
            Friend SupportUrl As String =
                "Your group policy directory does not exist.  This may be because you have not upgraded your computer-based software, or because you have not configured a group policy using the instructions from the manual and the knowledgebase."
            Friend PrivacyUrl As String =
                "Your installation directory does not exist.  If you have manually moved or deleted the installation directory, the files in it may be corrupt and you will not be able to use the software.  Please manually download the software and run the patch runner program to correct this problem."
            Friend TermsUrl As String =
                "Your installation directory is not secure. This may stop the software from working properly. Please restart the patch.exe program."
            Friend Notes As String = ""

            Friend Notice As String =
                "Your license is not activated. Two possible reasons: You have already activated your license once, and now the combination of hardware and software is different than that you previously used to activate your license(Workstation registered trial only). Or, you activated your license once before and then later deleted the activation file. Please contact support@fabrikam.example."

            ''' <summary>
            ''' This is a non-generic table, so its keys and values are Object and lookups of a
            ''' missing key return Nothing.
            ''' </summary>
            Friend Cache As New Hashtable

            ''' <summary>
            ''' This field is Shared, so every settings instance sees the same table, and it stays
            ''' Nothing until some code assigns it.
            ''' </summary>
            Friend Shared Table As ActivationKeyProvider.LicenseTable

            ''' <summary>
            ''' Returns True only when the embedded signature checks out against the rest of the
            ''' payload. Any exception, such as a null array, a negative length or an error from the
            ''' verifier, is swallowed and gives False.
            ''' </summary>
            Friend Function VerifyPayload(ByVal u As Byte()) As Boolean
                Dim reader As BinaryReader
                Try
                    ' Layout: a 4-byte little-endian Int32 giving the signature length N, then N
                    ' signature bytes, then the signed data filling the rest of the array.
                    Dim ms As New MemoryStream(u)
                    reader = New BinaryReader(ms)

                    ms.Position = 0
                    ' For example, a 300-byte array whose first four bytes hold 256 gives bytes 4
                    ' to 259 as the signature. If N is larger than what is left, ReadBytes returns
                    ' fewer bytes instead of throwing.
                    Dim s As Byte() = reader.ReadBytes(reader.ReadInt32)

                    ' The data length comes from the signature bytes actually read, so 300 - 4 -
                    ' 256 leaves 40 data bytes. A short signature leaves zero data bytes rather
                    ' than a negative count.
                    Dim l As Byte() = reader.ReadBytes(CInt(ms.Length - 4 - s.Length))
                    reader.Close()

                    ' The signature and data go to VerifySignature with a verifier built from
                    ' "RSA" and 2048. Only a True result from that check turns into a True return.
                    If ActivationKeyProvider.VerifySignature(ActivationKeyProvider.CreateVerifier("RSA", 2048), l, s) Then
                        Return True
                    End If
                Catch
                End Try
                Return False
            End Function

            ''' <summary>
            ''' Reads one chunk with a one-byte length prefix at index l and moves l past it, so
            ''' repeated calls walk through a run of chunks. With e = {3,a,b,c,2,x,y} and l = 0, the
            ''' first call returns {a,b,c} and leaves l = 4. The next call returns {x,y} and leaves
            ''' l = 7.
            ''' </summary>
            Private Shared Function ReadChunk(ByRef l As Integer, ByVal e As Byte()) As Byte()
                ' The prefix is a single byte, so a chunk holds at most 255 bytes. A prefix of 0
                ' gives an empty array, and l still moves forward by 1.
                Dim e2(e(l) - 1) As Byte
                ' If the prefix claims more bytes than remain, Array.Copy throws and l is not
                ' advanced.
                Array.Copy(e, l + 1, e2, 0, e2.Length)
                l += 1 + e2.Length
                Return e2
            End Function
        End Class

        ''' <summary>
        ''' These defaults stay in place for any key that is missing from the loaded text.
        ''' </summary>
        Friend Class LicenseData
            Friend Edition As Integer
            Friend LicenseCount As Integer
            Friend MachineId As ULong
            Friend TrialDays As Integer
            ''' <summary>
            ''' Both dates default to today at midnight, worked out when the object is created.
            ''' </summary>
            Friend IssueDate As Date = New Date(Date.Now.Year, Date.Now.Month, Date.Now.Day)
            Friend ExpiryDate As Date = New Date(Date.Now.Year, Date.Now.Month, Date.Now.Day)
            Friend StartDate As Date = New Date(1700, 1, 1)
            Friend Revision As Integer = 1
            Friend OwnerName As String = ""
            ''' <summary>
            ''' This defaults to True, so a record without the activated key loads as activated.
            ''' </summary>
            Friend Activated As Boolean = True
            Friend OwnerEmail As String = ""
            Friend OwnerCompany As String = ""
            ''' <summary>
            ''' Scratch text built by AppendKey and AppendValue. After Serialize finishes, it holds
            ''' the returned Base64 string.
            ''' </summary>
            Private _serializedBuffer As String = ""

            ''' <summary>
            ''' Decrypts e with key k and IV iv, then parses the pairs into the fields. Errors while
            ''' decoding or decrypting, such as bad Base64 or bad padding, are not caught here and
            ''' reach the caller. Only errors while parsing give False.
            ''' </summary>
            Friend Function TryLoad(ByVal e As String, ByVal k As Byte(), ByVal iv As Byte()) As Boolean
                Dim buffer As Byte() = Convert.FromBase64String(e)
                ' The cipher comes from the resource host and is switched to CBC. Serialize must
                ' use the same cipher, key and IV, or the padding check in FlushFinalBlock fails.
                Dim rijEnc As SymmetricAlgorithm = ResourceHost.ResourceStrings.CreateCipher()
                rijEnc.Mode = CipherMode.CBC
                Dim decryptor As ICryptoTransform = rijEnc.CreateDecryptor(k, iv)

                Dim ms As MemoryStream = New MemoryStream
                Dim cs As CryptoStream = New CryptoStream(ms, decryptor, CryptoStreamMode.Write)
                cs.Write(buffer, 0, buffer.Length)
                cs.FlushFinalBlock()

                Dim decrypted As Byte() = ms.ToArray
                ms.Close()
                cs.Close()
                ' The bytes are read as UTF-16LE to match Encoding.Unicode in Serialize.
                e = Encoding.Unicode.GetString(decrypted, 0, decrypted.Length)

                Try
                    ' Even positions hold key names and odd positions hold values. A value that
                    ' contains a pipe splits in two and shifts every later pair, so string values
                    ' must not contain "|".
                    Dim s As String() = e.Split("|"c)
                    ' Integer division drops a trailing unpaired element. For example, five parts
                    ' give two pairs and ignore the fifth.
                    For i As Integer = 0 To (s.Length \ 2) - 1
                        ' Unknown keys are skipped. When a key repeats, the last one wins because
                        ' each match simply overwrites the field.
                        If (s(i * 2) = MessagePlaceholders.KeyEdition) Then
                            ' Fields are set as the loop goes, so a failure on a later pair
                            ' returns False with earlier fields already changed.
                            Edition = ParseInt(s(i * 2 + 1))
                        ElseIf (s(i * 2) = MessagePlaceholders.KeyLicenseCount) Then
                            LicenseCount = ParseInt(s(i * 2 + 1))
                        ElseIf (s(i * 2) = MessagePlaceholders.KeyRevision) Then
                            Revision = ParseInt(s(i * 2 + 1))
                        ElseIf (s(i * 2) = MessagePlaceholders.KeyTrialDays) Then
                            TrialDays = ParseInt(s(i * 2 + 1))
                        ElseIf (s(i * 2) = MessagePlaceholders.KeyMachineId) Then
                            MachineId = ParseULong(s(i * 2 + 1))
                        ElseIf (s(i * 2) = MessagePlaceholders.KeyIssueDate) Then
                            IssueDate = ParseDate(s(i * 2 + 1))
                        ElseIf (s(i * 2) = MessagePlaceholders.KeyExpiryDate) Then
                            ExpiryDate = ParseDate(s(i * 2 + 1))
                        ElseIf (s(i * 2) = MessagePlaceholders.KeyStartDate) Then
                            StartDate = ParseDate(s(i * 2 + 1))
                        ElseIf (s(i * 2) = MessagePlaceholders.KeyActivated) Then
                            Activated = ParseBool(s(i * 2 + 1))
                        ElseIf (s(i * 2) = MessagePlaceholders.KeyOwnerName) Then
                            OwnerName = s(i * 2 + 1)
                        ElseIf (s(i * 2) = MessagePlaceholders.KeyOwnerEmail) Then
                            OwnerEmail = s(i * 2 + 1)
                        ElseIf (s(i * 2) = MessagePlaceholders.KeyOwnerCompany) Then
                            OwnerCompany = s(i * 2 + 1)
                        End If
                    Next
                Catch 'if the register file can't be parsed then the key file is corrupt
                    ' Any FormatException, OverflowException or out-of-range error from the Parse
                    ' helpers ends up here.
                    Return False
                End Try

                Return True
            End Function

            ''' <summary>
            ''' Only the exact text "1" counts as True. Anything else, including "true" or "01",
            ''' gives False, which matches the "1"/"0" written by AppendValue.
            ''' </summary>
            Friend Function ParseBool(ByVal s As String) As Boolean
                If (s = "1") Then Return True Else Return False
            End Function

            ''' <summary>
            ''' Convert.ToInt32 throws on non-numeric text or on values outside Int32. TryLoad
            ''' relies on that to report a corrupt record.
            ''' </summary>
            Friend Function ParseInt(ByVal s As String) As Integer
                Return Convert.ToInt32(s)
            End Function

            Friend Function ParseULong(ByVal s As String) As ULong
                Return Convert.ToUInt64(s)
            End Function

            ''' <summary>
            ''' Needs at least eight characters: positions 0 to 3 are the year, 4 to 5 the month and
            ''' 6 to 7 the day. Anything after that is ignored, and shorter text throws from
            ''' Substring.
            ''' </summary>
            Friend Function ParseDate(ByVal s As String) As Date
                Dim ys As String = s.Substring(0, 4)
                Dim ms As String = s.Substring(4, 2)
                Dim ds As String = s.Substring(6, 2)
                ' A month or day out of range, such as month 13, makes the Date constructor throw.
                ' The result always has a time of midnight.
                Return New Date(Convert.ToInt32(ys), Convert.ToInt32(ms), Convert.ToInt32(ds))
            End Function

            ''' <summary>
            ''' Builds "key|value|key|value..." in a fixed order, encrypts it as UTF-16 with the CBC
            ''' cipher, and returns Base64 text that TryLoad can read with the same k and iv.
            ''' </summary>
            Friend Function Serialize(ByVal k As Byte(), ByVal iv As Byte()) As String
                ' The buffer is cleared first so that a second call does not add onto the previous
                ' output.
                _serializedBuffer = ""
                ' The first AppendKey adds no leading pipe because the buffer is empty, so the
                ' text starts with a key name.
                AppendKey(MessagePlaceholders.KeyEdition)
                AppendValue(Edition)
                AppendKey(MessagePlaceholders.KeyLicenseCount)
                AppendValue(LicenseCount)
                AppendKey(MessagePlaceholders.KeyRevision)
                AppendValue(Revision)
                AppendKey(MessagePlaceholders.KeyTrialDays)
                AppendValue(TrialDays)
                AppendKey(MessagePlaceholders.KeyMachineId)
                AppendValue(MachineId)
                AppendKey(MessagePlaceholders.KeyIssueDate)
                AppendValue(IssueDate)
                AppendKey(MessagePlaceholders.KeyExpiryDate)
                AppendValue(ExpiryDate)
                AppendKey(MessagePlaceholders.KeyStartDate)
                AppendValue(StartDate)
                AppendKey(MessagePlaceholders.KeyActivated)
                AppendValue(Activated)
                AppendKey(MessagePlaceholders.KeyOwnerName)
                AppendValue(OwnerName)
                AppendKey(MessagePlaceholders.KeyOwnerEmail)
                AppendValue(OwnerEmail)
                AppendKey(MessagePlaceholders.KeyOwnerCompany)
                AppendValue(OwnerCompany)

                Dim unencryptedBuffer As Byte() = Encoding.Unicode.GetBytes(_serializedBuffer)
                Dim rijEnc As SymmetricAlgorithm = ResourceHost.ResourceStrings.CreateCipher()
                rijEnc.Mode = CipherMode.CBC
                Dim encryptor As ICryptoTransform = rijEnc.CreateEncryptor(k, iv)
                Dim ms As MemoryStream = New MemoryStream
                Dim cs As CryptoStream = New CryptoStream(ms, encryptor, CryptoStreamMode.Write)
                cs.Write(unencryptedBuffer, 0, unencryptedBuffer.Length)
                cs.FlushFinalBlock()

                Dim encrypted As Byte() = ms.ToArray
                ms.Close()
                cs.Close()
                ' The encrypted result replaces the plain text in the buffer, so the plain text is
                ' not kept after the call.
                _serializedBuffer = Convert.ToBase64String(encrypted)
                Return _serializedBuffer
            End Function

            ''' <summary>
            ''' Adds a separator only when the buffer already has text, which keeps a pipe from
            ''' appearing at the start.
            ''' </summary>
            Friend Sub AppendKey(ByVal s As String)
                If (_serializedBuffer.Length > 0) Then
                    _serializedBuffer &= "|"
                End If
                _serializedBuffer &= s
            End Sub

            ''' <summary>
            ''' Always writes a pipe before the value, so each AppendKey/AppendValue pair adds one
            ''' key and one value. Values go in raw, without escaping.
            ''' </summary>
            Friend Sub AppendValue(ByVal tmp As Object)
                _serializedBuffer &= "|"
                If (TypeOf (tmp) Is Integer) Then
                    _serializedBuffer &= DirectCast(tmp, Integer).ToString
                ElseIf (TypeOf (tmp) Is Date) Then
                    ' Only the date part is written, as four-digit year, two-digit month and
                    ' two-digit day. The time is dropped, so ParseDate brings back midnight, and a
                    ' year below 1000 is padded with zeros.
                    _serializedBuffer &= DirectCast(tmp, Date).Year.ToString("0000") &
                                   DirectCast(tmp, Date).Month.ToString("00") &
                                   DirectCast(tmp, Date).Day.ToString("00")
                ElseIf (TypeOf (tmp) Is ULong) Then
                    _serializedBuffer &= DirectCast(tmp, ULong).ToString()
                ElseIf (TypeOf (tmp) Is String) Then
                    _serializedBuffer &= tmp.ToString()
                ElseIf (TypeOf (tmp) Is Boolean) Then
                    If (DirectCast(tmp, Boolean) = True) Then
                        _serializedBuffer &= "1"
                    Else
                        _serializedBuffer &= "0"
                    End If
                Else
                    ' Any other boxed type, such as Long or Double, throws. Fields must stay
                    ' Integer, ULong, Date, String or Boolean to be written.
                    Throw (New Exception("invalid type"))
                End If
            End Sub
        End Class

        Partial Friend Class MessagePlaceholders
            ''' <summary>
            ''' These shared names stay Nothing until the static constructor below runs, which the
            ''' runtime does before the first access to any shared member.
            ''' </summary>
            Friend Shared KeySeparatorName As String
            Friend Shared KeyPrefix As String
            Friend Shared KeyChecksum As String
            Friend Shared KeyProductCode As String
            Friend Shared KeyServerUrl As String
            Friend Shared KeyCustomerId As String
            Friend Shared KeyPlanName As String
            Friend Shared KeyFeatureFlags As String
            Friend Shared KeyVersion As String
            Friend Shared KeyBuildNumber As String
            Friend Shared KeyHashAlgorithm As String
            Friend Shared KeyHeader As String
            Friend Shared KeyFooter As String
            Friend Shared DefaultProductName As String
            Friend Shared KeySignature As String
            Friend Shared KeyPublicSalt As String
            Friend Shared KeyIssuer As String
            Friend Shared KeyAudience As String
            Friend Shared KeyNotBefore As String
            Friend Shared KeyNotAfter As String
            Friend Shared KeyMaxSeats As String
            Friend Shared KeyGracePeriod As String
            Friend Shared KeyTimeZone As String
            Friend Shared KeyLocale As String
            Friend Shared KeyCurrency As String
            Friend Shared KeyTerms As String
            Friend Shared KeyEdition As String
            Friend Shared KeyLicenseCount As String
            Friend Shared KeyRevision As String
            Friend Shared KeyTrialDays As String
            Friend Shared KeyMachineId As String
            Friend Shared KeyIssueDate As String
            Friend Shared KeyExpiryDate As String
            Friend Shared KeyOwnerName As String
            Friend Shared KeyStartDate As String
            Friend Shared KeyActivated As String
            Friend Shared KeyOwnerEmail As String
            Friend Shared KeyOwnerCompany As String
            Friend Shared KeyNote As String
            Friend Shared KeyAppVersion As String
            ''' <summary>
            ''' Runs once per process. If any GetString call throws, the runtime wraps the error in
            ''' a TypeInitializationException, and every later use of this class fails as well.
            ''' </summary>
            Shared Sub New()
                MessagePlaceholders.KeySeparatorName = ResourceHost.ResourceStrings.GetString(512388)
                MessagePlaceholders.KeyPrefix = ResourceHost.ResourceStrings.GetString(512434)
                MessagePlaceholders.KeyChecksum = ResourceHost.ResourceStrings.GetString(512450)
                MessagePlaceholders.KeyProductCode = ResourceHost.ResourceStrings.GetString(512500)
                MessagePlaceholders.KeyServerUrl = ResourceHost.ResourceStrings.GetString(512540)
                MessagePlaceholders.KeyCustomerId = ResourceHost.ResourceStrings.GetString(512578)
                MessagePlaceholders.KeyPlanName = ResourceHost.ResourceStrings.GetString(512610)
                MessagePlaceholders.KeyFeatureFlags = ResourceHost.ResourceStrings.GetString(512648)
                MessagePlaceholders.KeyVersion = ResourceHost.ResourceStrings.GetString(512690)
                MessagePlaceholders.KeyBuildNumber = ResourceHost.ResourceStrings.GetString(512732)
                MessagePlaceholders.KeyHashAlgorithm = ResourceHost.ResourceStrings.GetString(512770)
                MessagePlaceholders.KeyHeader = ResourceHost.ResourceStrings.GetString(512808)
                MessagePlaceholders.KeyFooter = ResourceHost.ResourceStrings.GetString(512854)
                MessagePlaceholders.DefaultProductName = ResourceHost.ResourceStrings.GetString(512888)
                MessagePlaceholders.KeySignature = ResourceHost.ResourceStrings.GetString(512950)
                MessagePlaceholders.KeyPublicSalt = ResourceHost.ResourceStrings.GetString(512982)
                MessagePlaceholders.KeyIssuer = ResourceHost.ResourceStrings.GetString(513008)
                MessagePlaceholders.KeyAudience = ResourceHost.ResourceStrings.GetString(513038)
                MessagePlaceholders.KeyNotBefore = ResourceHost.ResourceStrings.GetString(513062)
                MessagePlaceholders.KeyNotAfter = ResourceHost.ResourceStrings.GetString(513100)
                MessagePlaceholders.KeyMaxSeats = ResourceHost.ResourceStrings.GetString(513132)
                MessagePlaceholders.KeyGracePeriod = ResourceHost.ResourceStrings.GetString(513174)
                MessagePlaceholders.KeyTimeZone = ResourceHost.ResourceStrings.GetString(513210)
                MessagePlaceholders.KeyLocale = ResourceHost.ResourceStrings.GetString(513248)
                MessagePlaceholders.KeyCurrency = ResourceHost.ResourceStrings.GetString(513282)
                MessagePlaceholders.KeyTerms = ResourceHost.ResourceStrings.GetString(513318)
                ' The twelve names assigned from here through KeyOwnerCompany are the keys
                ' LicenseData writes and matches. They must all differ, because TryLoad's ElseIf
                ' chain gives a value only to the first matching field.
                MessagePlaceholders.KeyEdition = ResourceHost.ResourceStrings.GetString(513346)
                MessagePlaceholders.KeyLicenseCount = ResourceHost.ResourceStrings.GetString(513352)
                MessagePlaceholders.KeyRevision = ResourceHost.ResourceStrings.GetString(448872)
                MessagePlaceholders.KeyTrialDays = ResourceHost.ResourceStrings.GetString(513358)
                MessagePlaceholders.KeyMachineId = ResourceHost.ResourceStrings.GetString(441664)
                MessagePlaceholders.KeyIssueDate = ResourceHost.ResourceStrings.GetString(513364)
                MessagePlaceholders.KeyExpiryDate = ResourceHost.ResourceStrings.GetString(513370)
                MessagePlaceholders.KeyOwnerName = ResourceHost.ResourceStrings.GetString(513376)
                MessagePlaceholders.KeyStartDate = ResourceHost.ResourceStrings.GetString(513382)
                MessagePlaceholders.KeyActivated = ResourceHost.ResourceStrings.GetString(513388)
                MessagePlaceholders.KeyOwnerEmail = ResourceHost.ResourceStrings.GetString(513394)
                MessagePlaceholders.KeyOwnerCompany = ResourceHost.ResourceStrings.GetString(513400)
                MessagePlaceholders.KeyNote = ResourceHost.ResourceStrings.GetString(513406)
                MessagePlaceholders.KeyAppVersion = ResourceHost.ResourceStrings.GetString(464828)
            End Sub
        End Class
    End Class
End Namespace
