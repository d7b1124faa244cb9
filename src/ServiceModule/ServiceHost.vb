Namespace ServiceModule
    ''' <summary>
    ''' The program's service as the licence checks see it: its state, the icon it shows, its day and use
    ''' counts, and the main window, which a shut-down service disables.
    ''' </summary>
    Friend NotInheritable Class ServiceHost
        Private Shared ReadOnly Instance As New ServiceHost
        Private _state As ServiceState.StateKind = ServiceState.StateKind.Running
        Private _icon As DisplayIcon.IconKind = DisplayIcon.IconKind.Trial
        Friend DayCount As Integer
        Friend UsageCount As Integer

        Friend Shared Function Current() As ServiceHost
            Return Instance
        End Function

        Friend Shared Function GetInstance() As ServiceHost
            Return Current()
        End Function

        Friend Shared Sub Shutdown()
            Instance._state = ServiceState.StateKind.Stopped
            EnableMainWindow(Process.GetCurrentProcess().MainWindowHandle, False)
        End Sub

        ''' <summary>
        ''' The main window's thread, as the start names it: the licence's timers hand their window work and
        ''' the end of the run to it. Work sent before its message loop runs waits there for the main window.
        ''' </summary>
        Friend Shared WindowThread As Threading.SynchronizationContext

        ''' <summary>
        ''' Runs work on the main window's thread and waits for it; on this thread where the start named none.
        ''' </summary>
        Friend Shared Sub OnWindowThread(ByVal work As Action)
            If WindowThread Is Nothing Then
                work()
            Else
                WindowThread.Send(Sub(state) work(), Nothing)
            End If
        End Sub

        ''' <summary>
        ''' Enables or disables the window the handle names, else the first open form (Mono gives no main
        ''' window handle), on the main window's thread. Never throws.
        ''' </summary>
        Friend Shared Sub EnableMainWindow(ByVal handle As IntPtr, ByVal enabled As Boolean)
            OnWindowThread(Sub()
                               Dim window As Control = Control.FromHandle(handle)
                               If window Is Nothing AndAlso Application.OpenForms.Count > 0 Then window = Application.OpenForms(0)
                               If window IsNot Nothing AndAlso window.IsHandleCreated Then window.BeginInvoke(New MethodInvoker(Sub() window.Enabled = enabled))
                           End Sub)
        End Sub

        Friend Function GetState() As ServiceState.StateKind
            Return _state
        End Function

        Friend Function GetServiceName() As String
            Return Application.ProductName
        End Function

        Friend Sub SetIcon(ByVal icon As DisplayIcon.IconKind)
            _icon = icon
        End Sub

        Friend Sub SetIcon(ByVal icon As DisplayIcon.IconStyle)
            _icon = CType(icon, DisplayIcon.IconKind)
        End Sub

        Friend Function CurrentIcon() As DisplayIcon.IconKind
            Return _icon
        End Function

        Friend Sub UpdateRunning(ByVal icon As DisplayIcon.IconKind)
            _icon = icon
        End Sub

        Friend Sub UpdatePaused(ByVal icon As DisplayIcon.IconKind)
            _icon = icon
        End Sub

        Friend Sub StopService(ByVal name As String)
            _state = ServiceState.StateKind.Stopped
        End Sub

        Friend Sub DisableService(ByVal name As String)
            _state = ServiceState.StateKind.Stopped
        End Sub

        Friend Sub UpdateDayCount(ByVal days As Integer)
            DayCount = days
        End Sub

        Friend Sub UpdateUsageCount(ByVal uses As Integer)
            UsageCount = uses
        End Sub
    End Class
End Namespace

Namespace ServiceState
    Friend Enum StateKind
        Stopped
        Running
        Paused
    End Enum
End Namespace

Namespace DisplayIcon
    Friend Enum IconKind
        Trial
        Activated
        Expired
    End Enum

    ''' <summary>
    ''' The same icons under the names one version of the checks uses.
    ''' </summary>
    Friend Enum IconStyle
        Activating = IconKind.Activated
        Expired = IconKind.Expired
    End Enum
End Namespace
