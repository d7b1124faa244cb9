' Checks and stores activation licenses for a LicenseProvider subclass. IsLicenseValid rebuilds a
' 29-character code from the settings flags and compares it group by group with ProductName,
' trying further code sources while too many groups differ. The Load methods read serialized
' LicenseData from HKCU registry keys, the owning assembly's folder and the common application
' data folder. They pass the same license ByRef through each source, so across calls the candidate
' with the greatest MachineId wins. SaveLicense writes one serialization to all of these places,
' and each target is wrapped in its own Try so one failing target does not stop the rest.
Namespace Licensing
Partial Friend Class ActivationKeyProvider
    Inherits System.ComponentModel.LicenseProvider

    ''' <summary>
    ''' Key and salt handed to every TryLoad and Serialize call here, so data saved with one pair
    ''' only loads back with the same pair.
    ''' </summary>
    Friend Shared ProtectionKey As Byte()
    Friend Shared ProtectionSalt As Byte()
    ''' <summary>
    ''' Default registry subkey prefix and file name, used when no explicit file name is given.
    ''' </summary>
    Friend Shared DefaultName As String
    Friend Shared FallbackName As String

    ''' <summary>
    ''' A settings flag set to False skips its group, so clearing every flag yields zero mismatches
    ''' and a True result whenever the built code has 29 characters. Any other length returns False
    ''' at once. ProductName must be at least 29 characters long when the last group's flag is set,
    ''' or Substring throws.
    ''' </summary>
    Private Shared Function IsLicenseValid(ByVal allowedMismatches As Integer, ByVal settings As LicenseSettings) As Boolean
        Dim code As String
        code = BuildActivationCode(settings.AllowPrint, settings.AllowExport, settings.Enabled, settings.ShowHeader, settings.ShowFooter, settings.ProtectMemory, True)
        If code.Length = 29 Then
            Dim mismatches As Integer = 0
            ' Compares the 4-character groups at offsets 0, 5, 10, 15, 20 and 25, so the
            ' characters at 4, 9, 14, 19 and 24 are never compared. Note the pairing: ShowFooter
            ' guards the first group, not ShowHeader.
            If settings.ShowFooter AndAlso settings.ProductName.Substring(0, 4) <> code.Substring(0, 4) Then
                mismatches = mismatches + 1
            End If
            If settings.AllowPrint AndAlso settings.ProductName.Substring(5, 4) <> code.Substring(5, 4) Then
                mismatches = mismatches + 1
            End If
            If settings.AllowExport AndAlso settings.ProductName.Substring(10, 4) <> code.Substring(10, 4) Then
                mismatches = mismatches + 1
            End If
            If settings.Enabled AndAlso settings.ProductName.Substring(15, 4) <> code.Substring(15, 4) Then
                mismatches = mismatches + 1
            End If
            If settings.ShowHeader AndAlso settings.ProductName.Substring(20, 4) <> code.Substring(20, 4) Then
                mismatches = mismatches + 1
            End If
            If settings.ProtectMemory AndAlso settings.ProductName.Substring(25, 4) <> code.Substring(25, 4) Then
                mismatches = mismatches + 1
            End If

            ' Fires only when mismatches exceed RetryCount. For example, RetryCount 1 with two
            ' differing groups gives 1 - 2 = -1, so the alternate code is tried and the count
            ' restarts from zero. If the alternate code is not 29 characters, the earlier count is
            ' carried forward unchanged.
            If settings.RetryCount - mismatches < 0 Then
                code = BuildAlternateActivationCode(settings.AllowPrint, settings.AllowExport, settings.Enabled, settings.ShowHeader, settings.ShowFooter, settings.ProtectMemory, True)
                If code.Length = 29 Then
                    mismatches = 0
                    If settings.ShowFooter AndAlso settings.ProductName.Substring(0, 4) <> code.Substring(0, 4) Then
                        mismatches = mismatches + 1
                    End If
                    If settings.AllowPrint AndAlso settings.ProductName.Substring(5, 4) <> code.Substring(5, 4) Then
                        mismatches = mismatches + 1
                    End If
                    If settings.AllowExport AndAlso settings.ProductName.Substring(10, 4) <> code.Substring(10, 4) Then
                        mismatches = mismatches + 1
                    End If
                    If settings.Enabled AndAlso settings.ProductName.Substring(15, 4) <> code.Substring(15, 4) Then
                        mismatches = mismatches + 1
                    End If
                    If settings.ShowHeader AndAlso settings.ProductName.Substring(20, 4) <> code.Substring(20, 4) Then
                        mismatches = mismatches + 1
                    End If
                    If settings.ProtectMemory AndAlso settings.ProductName.Substring(25, 4) <> code.Substring(25, 4) Then
                        mismatches = mismatches + 1
                    End If

                End If
                If settings.RetryCount - mismatches < 0 Then
                    code = BuildLegacyActivationCode(settings.AllowPrint, settings.AllowExport, settings.Enabled, settings.ShowHeader, settings.ShowFooter, settings.ProtectMemory, True)
                    If code.Length = 29 Then
                        mismatches = 0
                        If settings.ShowFooter AndAlso settings.ProductName.Substring(0, 4) <> code.Substring(0, 4) Then
                            mismatches = mismatches + 1
                        End If
                        If settings.AllowPrint AndAlso settings.ProductName.Substring(5, 4) <> code.Substring(5, 4) Then
                            mismatches = mismatches + 1
                        End If
                        If settings.AllowExport AndAlso settings.ProductName.Substring(10, 4) <> code.Substring(10, 4) Then
                            mismatches = mismatches + 1
                        End If
                        If settings.Enabled AndAlso settings.ProductName.Substring(15, 4) <> code.Substring(15, 4) Then
                            mismatches = mismatches + 1
                        End If
                        If settings.ShowHeader AndAlso settings.ProductName.Substring(20, 4) <> code.Substring(20, 4) Then
                            mismatches = mismatches + 1
                        End If
                        If settings.ProtectMemory AndAlso settings.ProductName.Substring(25, 4) <> code.Substring(25, 4) Then
                            mismatches = mismatches + 1
                        End If

                    End If
                    If settings.RetryCount - mismatches < 0 Then
                        ' Last resort: an exact whole-string match against the master code clears
                        ' the count. The match only counts when the master code differs from the
                        ' resource string.
                        code = GetMasterCode()
                        If settings.ProductName = code AndAlso code <> ResourceHost.ResourceStrings.GetString(509854) Then
                            mismatches = 0
                        End If
                    End If
                End If
            End If
            ' The final decision uses the caller's allowedMismatches, not RetryCount. For example,
            ' allowedMismatches 0 with one remaining mismatch returns False.
            If allowedMismatches - mismatches < 0 Then
                Return False

            End If
        Else
            Return False
        End If

        Return True

    End Function


    ''' <summary>
    ''' Reads the fallback name before the default name. Since a later candidate replaces the
    ''' current one only on a strictly greater MachineId, a tie keeps the fallback entry.
    ''' </summary>
    Friend Shared Sub LoadLicense(ByRef license As LicenseData, ByVal keyPath As String, ByVal includeFallback As Boolean)
        If includeFallback Then
            LoadFromRegistry(license, keyPath, FallbackName)
        End If
        LoadFromRegistry(license, keyPath, DefaultName)
    End Sub

    ''' <summary>
    ''' Any exception, including a failed registry open or a non-string value in the DirectCast, is
    ''' swallowed, leaving license as it was.
    ''' </summary>
    Friend Shared Sub LoadFromRegistry(ByRef license As LicenseData, ByVal keyPath As String, ByVal name As String)
        Try
            Dim primaryRoot As String = ActivationKeyProvider.MessagePlaceholders.KeySeparatorName
            Dim secondaryRoot As String = ActivationKeyProvider.MessagePlaceholders.KeyChecksum
            Dim subKeyName As String = name & ResourceHost.ResourceStrings.GetString(273686)
            Dim root As Microsoft.Win32.RegistryKey = Nothing
            root = Microsoft.Win32.Registry.CurrentUser
            Dim key As Microsoft.Win32.RegistryKey = Nothing
            ' With no explicit path, the secondary root is consulted only when the primary root
            ' lacks the subkey.
            If keyPath Is Nothing Then
                key = root.OpenSubKey(primaryRoot & subKeyName, False)
                If key Is Nothing Then
                    key = root.OpenSubKey(secondaryRoot & subKeyName, False)
                End If
            Else
                key = root.OpenSubKey(keyPath & subKeyName, False)
            End If
            If Not key Is Nothing Then
                Dim candidate As New ActivationKeyProvider.LicenseData
                ' TryLoad's result is not checked, so the candidate is kept or dropped by its
                ' MachineId alone.
                candidate.TryLoad(DirectCast(key.GetValue(ResourceHost.ResourceStrings.GetString(754)), String), ActivationKeyProvider.ProtectionKey, ActivationKeyProvider.ProtectionSalt)
                If license Is Nothing Then
                    license = candidate
                End If
                ' Runs right after the Nothing check, so on first assignment it compares the
                ' candidate with itself and changes nothing.
                If candidate.MachineId > license.MachineId Then
                    license = candidate
                End If

            End If
        Catch
        End Try
    End Sub

    Friend Shared Sub LoadFromAssemblyFolder(ByRef license As LicenseData, ByVal ownerType As Type, ByVal fileName As String)
        Try
            Dim name As String = ActivationKeyProvider.DefaultName
            If Not fileName Is Nothing AndAlso fileName.Length > 0 Then
                name = fileName
            End If
            ' The license file is looked up beside the owner assembly. That file must exist at its
            ' reported location, which is false for an empty location.
            If (ResourceHost.ResourceStrings.GetLocation(ownerType.Assembly).ToString().Length > 0) AndAlso System.IO.File.Exists(ResourceHost.ResourceStrings.GetLocation(ownerType.Assembly).ToString()) Then
                Dim candidate As New ActivationKeyProvider.LicenseData
                Dim content As String = ReadLicenseFile(System.IO.Path.GetDirectoryName(ResourceHost.ResourceStrings.GetLocation(ownerType.Assembly).ToString()), name)
                ' An empty or missing file leaves license untouched rather than installing a blank
                ' candidate.
                If Not content Is Nothing AndAlso content.Length > 0 Then
                    candidate.TryLoad(content, ActivationKeyProvider.ProtectionKey, ActivationKeyProvider.ProtectionSalt)
                    If license Is Nothing Then
                        license = candidate
                    End If
                    If candidate.MachineId > license.MachineId Then
                        license = candidate
                    End If
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Order is the reverse of LoadLicense, so here a MachineId tie keeps the default-name file.
    ''' </summary>
    Friend Shared Sub LoadFromCommonFolders(ByRef license As LicenseData, ByVal folder As String, ByVal includeFallback As Boolean)
        LoadFromCommonFolder(license, folder, ActivationKeyProvider.DefaultName)
        If includeFallback Then
            LoadFromCommonFolder(license, folder, ActivationKeyProvider.FallbackName)
        End If
    End Sub

    ''' <summary>
    ''' The path is plain concatenation with no separator added, so the subfolder value must carry
    ''' its own leading and trailing separators.
    ''' </summary>
    Friend Shared Sub LoadFromCommonFolder(ByRef license As LicenseData, ByVal folder As String, ByVal fileName As String)
        Try
            Dim subFolder As String = ActivationKeyProvider.MessagePlaceholders.KeyProductCode
            If Not folder Is Nothing Then
                subFolder = folder
            End If
            If System.IO.File.Exists(System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) & subFolder & fileName) Then
                Dim candidate As New ActivationKeyProvider.LicenseData
                ' The bytes are decoded as UTF-16, matching the encoding SaveLicense writes with.
                candidate.TryLoad(System.Text.Encoding.Unicode.GetString(ReadFileBytes(System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) & subFolder & fileName)), ActivationKeyProvider.ProtectionKey, ActivationKeyProvider.ProtectionSalt)
                If license Is Nothing Then
                    license = candidate
                End If
                If candidate.MachineId > license.MachineId Then
                    license = candidate
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Writes to up to four targets in order: the fallback registry key, the named registry key,
    ''' the assembly-folder file and the common-data file. Registry writes use only the primary
    ''' root, while loading may also read the secondary root.
    ''' </summary>
    Friend Shared Sub SaveLicense(ByRef license As LicenseData, ByVal ownerType As Type, ByVal includeFallback As Boolean, ByVal fileName As String)
        Dim name As String = ActivationKeyProvider.DefaultName
        If Not fileName Is Nothing AndAlso fileName.Length > 0 Then
            name = fileName
        End If
        If includeFallback Then
            Try
                Dim rootPath As String = ActivationKeyProvider.MessagePlaceholders.KeySeparatorName
                Dim subKeyName As String = ActivationKeyProvider.FallbackName & ResourceHost.ResourceStrings.GetString(273686)
                Dim root As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser
                ' Opens read-only just to test for existence and creates the subkey when missing.
                ' It then reopens the key writable, because SetValue needs write access.
                Dim key As Microsoft.Win32.RegistryKey = root.OpenSubKey(rootPath & subKeyName, False)
                If key Is Nothing Then
                    root = Microsoft.Win32.Registry.CurrentUser
                    key = root.CreateSubKey(rootPath & subKeyName)
                End If
                root = Microsoft.Win32.Registry.CurrentUser
                key = root.OpenSubKey(rootPath & subKeyName, True)
                If Not key Is Nothing Then
                    Dim data As String = license.Serialize(ActivationKeyProvider.ProtectionKey, ActivationKeyProvider.ProtectionSalt)
                    key.SetValue(ResourceHost.ResourceStrings.GetString(754), data)
                    key.Close()
                End If
            Catch
            End Try

        End If

        ' Runs whether or not the fallback write succeeded, since each target has its own Try.
        Try
            Dim rootPath As String = ActivationKeyProvider.MessagePlaceholders.KeySeparatorName
            Dim subKeyName As String = name & ResourceHost.ResourceStrings.GetString(273686)
            Dim root As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser
            Dim key As Microsoft.Win32.RegistryKey = root.OpenSubKey(rootPath & subKeyName, False)
            If key Is Nothing Then
                root = Microsoft.Win32.Registry.CurrentUser
                key = root.CreateSubKey(rootPath & subKeyName)
            End If
            root = Microsoft.Win32.Registry.CurrentUser
            key = root.OpenSubKey(rootPath & subKeyName, True)
            If Not key Is Nothing Then
                Dim data As String = license.Serialize(ActivationKeyProvider.ProtectionKey, ActivationKeyProvider.ProtectionSalt)
                key.SetValue(ResourceHost.ResourceStrings.GetString(754), data)
                key.Close()
            End If
        Catch
        End Try

        Try
            ' The same existence test as LoadFromAssemblyFolder, so the file is only written where
            ' that method would later look for it.
            If (ResourceHost.ResourceStrings.GetLocation(ownerType.Assembly).ToString().Length > 0) AndAlso System.IO.File.Exists(ResourceHost.ResourceStrings.GetLocation(ownerType.Assembly).ToString()) Then
                WriteLicenseFile(System.IO.Path.GetDirectoryName(ResourceHost.ResourceStrings.GetLocation(ownerType.Assembly).ToString()), name, license.Serialize(ActivationKeyProvider.ProtectionKey, ActivationKeyProvider.ProtectionSalt))
            End If
        Catch
        End Try

        Try
            ' FileMode.Create truncates any existing file. The subfolder is always the built-in
            ' one, so a folder passed to LoadFromCommonFolder is not honoured when saving.
            Dim stream As New System.IO.FileStream((System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) & ActivationKeyProvider.MessagePlaceholders.KeyProductCode & name), System.IO.FileMode.Create, System.IO.FileAccess.ReadWrite)
            ' Encoded as UTF-16 so that LoadFromCommonFolder's Unicode decoding round-trips the
            ' text.
            Dim bytes() As Byte = System.Text.Encoding.Unicode.GetBytes(license.Serialize(ActivationKeyProvider.ProtectionKey, ActivationKeyProvider.ProtectionSalt))
            stream.Write(bytes, 0, bytes.Length)
            stream.Close()
        Catch
        End Try
    End Sub

End Class
End Namespace
