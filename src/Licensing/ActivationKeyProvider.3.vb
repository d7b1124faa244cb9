' Checks a license blob's signature against key material cached in the shared Table. The first
' call reads an embedded resource, decrypts it in CBC mode and parses it with ReadChunk, which
' advances a shared position cursor, into a LicenseTable of big numbers. Failures while loading
' are swallowed, so Table can stay Nothing or be partly filled. The license is then split into a
' signature and data for VerifySignature.
Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.CompilerServices
Imports System.Security.Cryptography

Namespace Licensing
  Partial Friend Class ActivationKeyProvider
    Inherits LicenseProvider

    Partial Friend Class LicenseSettings

      <MethodImpl(MethodImplOptions.NoInlining)>
      Friend Shared Function ValidateLicense(ByVal license As Byte()) As Boolean
        Try
          Try
            ' The resource is loaded only while Table is Nothing, so later calls reuse the parsed
            ' values.
            If Table Is Nothing Then
              Dim reader As New BinaryReader(Type.GetTypeFromHandle(Helpers.FormResources.ResolveTypeHandle(33559012)).Assembly.GetManifestResourceStream(ResourceHost.ResourceStrings.GetString(515950)))
              reader.BaseStream.Position = 0
              Dim encrypted As Byte() = reader.ReadBytes(CInt(reader.BaseStream.Length))
              ' Placeholder: supply the 32-byte resource key.
              Dim key As Byte() = New Byte(31) {}
              ' Placeholder: supply the 16-byte initialization vector.
              Dim iv As Byte() = New Byte(15) {}
              Dim algorithm As SymmetricAlgorithm = ResourceHost.ResourceStrings.CreateAlgorithm()
              algorithm.Mode = CipherMode.CBC
              Dim decryptor As ICryptoTransform = algorithm.CreateDecryptor(key, iv)
              Dim output As New MemoryStream
              Dim cryptoStream As New CryptoStream(output, decryptor, CryptoStreamMode.Write)
              cryptoStream.Write(encrypted, 0, encrypted.Length)
              ' FlushFinalBlock decrypts the last block and removes padding; without it the output
              ' would lack its final bytes.
              cryptoStream.FlushFinalBlock()
              Dim decrypted As Byte() = output.ToArray()
              output.Close()
              cryptoStream.Close()
              reader.Close()
              Table = New LicenseTable(1024)
              Dim position As Integer = 0
              Table.Modulus = New BigNumber(ReadChunk(position, decrypted))
              Table.Exponent = New BigNumber(ReadChunk(position, decrypted))
              ' The private fields are read only if more than one byte remains after the modulus
              ' and exponent.
              If position < decrypted.Length - 1 Then
                Table.P = New BigNumber(ReadChunk(position, decrypted))
                Table.Q = New BigNumber(ReadChunk(position, decrypted))
                Table.DP = New BigNumber(ReadChunk(position, decrypted))
                Table.DQ = New BigNumber(ReadChunk(position, decrypted))
                Table.InverseQ = New BigNumber(ReadChunk(position, decrypted))
                Table.D = New BigNumber(ReadChunk(position, decrypted))
              End If
            End If
          Catch
          End Try
          If license Is Nothing Then Return False
          Dim input As New MemoryStream(license)
          Dim inputReader As New BinaryReader(input)
          input.Position = 0
          ' The layout is an Int32 length prefix, that many signature bytes, then data; a 100-byte
          ' license with prefix 64 gives 32 data bytes.
          Dim signature As Byte() = inputReader.ReadBytes(inputReader.ReadInt32())
          Dim data As Byte() = inputReader.ReadBytes(CInt(input.Length - 4 - signature.Length))
          inputReader.Close()
          If ActivationKeyProvider.VerifySignature(Table, data, signature) Then Return True
          Return False
        Catch
          ' A malformed length prefix or any other exception yields False.
          Return False
        End Try
      End Function
    End Class
  End Class
End Namespace
