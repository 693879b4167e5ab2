''' <summary>
''' Reports mouse activity on the current thread through the MouseMoveAction event. Constructing it
''' installs a mouse hook for the calling thread, and each hook callback raises MouseMoveAction
''' before passing the call down the hook chain. If installing the hook throws, a private message
''' filter is registered instead and feeds WM_MOUSEMOVE messages into the same callback, so
''' subscribers see one event either way. StopHook removes the native hook through the shared
''' handle.
''' </summary>
Public Class IdleDetector
    Declare Auto Function SetWindowsHookEx Lib "User32.dll" Alias "SetWindowsHookEx" (ByVal idHook As Integer, ByVal HookProc As CallBack, ByVal hInstance As IntPtr, ByVal wParam As Integer) As Integer
    Declare Auto Function CallNextHookEx Lib "User32.dll" Alias "CallNextHookEx" (ByVal idHook As Integer, ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As Integer
    Declare Auto Function UnhookWindowsHookEx Lib "User32.dll" Alias "UnhookWindowsHookEx" (ByVal idHook As Integer) As Boolean

    Public Delegate Function CallBack(ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As Integer

    Private Shared hHook As Integer = 0
    Private WH_MOUSE As Integer = 7
    Public Event MouseMoveAction()

    ''' <summary>
    ''' Kept in a field so the delegate handed to native code stays reachable and is not collected
    ''' while the hook is installed.
    ''' </summary>
    Private hookproc As CallBack

    Sub New()
        StartHook()
    End Sub
    Public Sub StopHook()
        Try
            UnhookWindowsHookEx(hHook)
        Catch ex As Exception
        End Try
    End Sub
    Public Sub StartHook()
        Try
            hookproc = AddressOf MouseHookProc
            ' With a zero module handle and the calling thread's id, the hook sees only mouse
            ' messages for this thread; the returned handle is needed by CallNextHookEx and
            ' UnhookWindowsHookEx.
            hHook = SetWindowsHookEx(WH_MOUSE, hookproc, IntPtr.Zero, AppDomain.GetCurrentThreadId())
        Catch ex As Exception
            ' No User32.dll here (Mono): the application's own mouse messages count as activity instead.
            If filter Is Nothing Then filter = New MouseFilter(Me) : Application.AddMessageFilter(filter)
        End Try
    End Sub
    Function MouseHookProc(ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As Integer
        Try
            RaiseEvent MouseMoveAction()
            Return CallNextHookEx(hHook, nCode, wParam, lParam)
        Catch ex As Exception
        End Try
    End Function
    Private filter As MouseFilter
    Private Class MouseFilter
        Implements IMessageFilter
        Private ReadOnly owner As IdleDetector
        Sub New(ByVal owner As IdleDetector)
            Me.owner = owner
        End Sub
        Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            If m.Msg = &H200 Then owner.MouseHookProc(0, IntPtr.Zero, IntPtr.Zero) ' WM_MOUSEMOVE
            ' Returning False lets every message continue to normal dispatch, so the filter only
            ' observes.
            Return False
        End Function
    End Class
End Class
