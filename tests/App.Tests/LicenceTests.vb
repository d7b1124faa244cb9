Imports System.IO
Imports System.Runtime.CompilerServices
Imports System.Threading
Imports Licensing

' Each test runs again in a child process, from a copy of this folder in a fresh temp folder that is also its
' HOME (where Mono keeps the registry), so that no real registry or folder is touched. The child's exit code
' tells: 0 the body ran through, 1 the licence ended the run (or the start returned with its exit code 1), 3 the
' body failed.
Public Class LicenceTests
    <Fact>
    Public Sub FirstStartOpensATrialAndWritesTheRecordTheSecondReadsItBack()
        Assert.Equal(0, InChild(Sub()
                                    Assert.True(Start())
                                    Assert.False(Stored().Activated)
                                    ' The use count goes up once a start, from the record read back.
                                    Assert.True(SpinWait.SpinUntil(Function() Stored().LicenseCount = 1, 5000))
                                    Assert.True(Start())
                                    Assert.True(SpinWait.SpinUntil(Function() Stored().LicenseCount = 2, 5000))
                                End Sub))
    End Sub

    <Fact>
    Public Sub ATrialWhoseDaysAreUsedUpEndsTheRunWithExitCode1()
        Assert.Equal(1, InChild(Sub()
                                    Save(New ActivationKeyProvider.LicenseData With {.Activated = False, .StartDate = Today, .Revision = 32})
                                    Start()
                                End Sub))
    End Sub

    <Fact>
    Public Sub ADayCheckThatTripsWhileTheProgramRunsShowsItsMessageOverTheDisabledWindowAndEndsTheRunWithExitCode1()
        Assert.Equal(1, InChild(Sub()
                                    Save(New ActivationKeyProvider.LicenseData With {.Activated = False, .StartDate = Today, .Revision = 31, .ExpiryDate = Today.AddDays(-2)})
                                    ' Only the check may end the run, once its message is closed.
                                    ActivationKeyProvider.RestartEnabled = False
                                    Start(closeMainWindow:=False)
                                End Sub))
    End Sub

    <Fact>
    Public Sub ARecordActivatedWithAWrongCodeIsRefused()
        Assert.Equal(1, InChild(Sub()
                                    Save(New ActivationKeyProvider.LicenseData With {.OwnerName = "ABCD-EFGH-IJKL-MNOP-QRST-UVWX"})
                                    Start()
                                End Sub))
    End Sub

    <Fact>
    Public Sub AHeartbeatTheLicenceServerRefusesEndsTheRun()
        Assert.Equal(1, InChild(Sub()
                                    Dim server As New ServiceModel.ServiceHost(GetType(LicenseService))
                                    server.AddServiceEndpoint(GetType(ILicenseService), New ServiceModel.BasicHttpBinding(), My.MySettings.Default.LicenseServer)
                                    server.Open()
                                    ActivationKeyProvider.StartHeartbeats(New ActivationKeyProvider.LicenseData, New ActivationKeyProvider.LicenseSettings With {.Backup = False}, 3)
                                    Thread.Sleep(10000)
                                End Sub))
    End Sub

    ' Runs the start as the program does, closing each window it opens (the main window unless told not to, a
    ' message, which must stand on the start's thread over a disabled main window: else the child ends with 3);
    ' gives whether the main window opened.
    Private Shared Function Start(Optional ByVal closeMainWindow As Boolean = True) As Boolean
        Dim opened As Boolean
        Dim starter As Thread = Thread.CurrentThread
        Dim close As EventHandler = Sub(s, e)
                                        Dim forms As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                        Dim main As Form = forms.OfType(Of PrintSettings.MainForm)().FirstOrDefault()
                                        opened = opened OrElse main IsNot Nothing
                                        For Each form As Form In forms
                                            If form IsNot main AndAlso (Thread.CurrentThread IsNot starter OrElse main IsNot Nothing AndAlso main.Enabled) Then Environment.Exit(3)
                                            If form IsNot main OrElse closeMainWindow Then form.Close()
                                        Next
                                    End Sub
        AddHandler Application.Idle, close
        Program.Main()
        RemoveHandler Application.Idle, close
        Return opened
    End Function

    Private Shared Sub Save(ByVal record As ActivationKeyProvider.LicenseData)
        ActivationKeyProvider.SaveLicense(record, GetType(ActivationKeyProvider), True, Nothing)
    End Sub

    Private Shared Function Stored() As ActivationKeyProvider.LicenseData
        Dim record As ActivationKeyProvider.LicenseData = Nothing
        ActivationKeyProvider.LoadLicense(record, Nothing, True)
        Return record
    End Function

    ' Runs body in a child behind the licence, as the start does: a first start's trial.
    Friend Shared Function BehindTheLicence(ByVal body As Action, <CallerMemberName> Optional ByVal test As String = Nothing) As Integer
        Return InChild(Sub()
                           Call New ActivationKeyProvider.LicenseValidator().ValidateLicense()
                           body()
                       End Sub, test)
    End Function

    Private Shared Function InChild(ByVal body As Action, <CallerMemberName> Optional ByVal test As String = Nothing) As Integer
        If Environment.GetEnvironmentVariable("LICENCE_TEST_CHILD") IsNot Nothing Then
            Try
                body()
            Catch failure As Exception
                Console.Error.WriteLine(failure)
                Environment.Exit(3)
            End Try
            Environment.Exit(Environment.ExitCode)
        End If
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        For Each file As String In Directory.GetFiles(Path.GetDirectoryName(New Uri(GetType(LicenceTests).Assembly.CodeBase).LocalPath))
            IO.File.Copy(file, Path.Combine(folder, Path.GetFileName(file)))
        Next
        Dim start As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" -noshadow -method *.{2}",
                                          Environment.GetCommandLineArgs()(0), Path.Combine(folder, "App.Tests.dll"), test)) With {.UseShellExecute = False}
        start.EnvironmentVariables("HOME") = folder
        start.EnvironmentVariables("LICENCE_TEST_CHILD") = "1"
        Try
            Using child As Process = Process.Start(start)
                If Not child.WaitForExit(60000) Then child.Kill()
                child.WaitForExit()
                Return child.ExitCode
            End Using
        Finally
            Directory.Delete(folder, True)
        End Try
    End Function
End Class
