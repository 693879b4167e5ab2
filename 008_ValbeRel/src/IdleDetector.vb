' Installs a Win32 mouse hook for the calling thread on construction, raises MouseMoveAction on
' every hook call, then passes the message on down the hook chain. StopHook releases the handle
' that StartHook stored. Exceptions in these methods are caught and dropped.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Public Class IdleDetector

    Public Delegate Function CallBack(ByVal nCode As Integer, ByVal wParam As System.IntPtr, ByVal lParam As System.IntPtr) As Integer
    Dim WH_MOUSE As Int32 = 7
    ''' <summary>
    ''' Kept in a field so the delegate handed to unmanaged code is not collected while the hook is
    ''' installed.
    ''' </summary>
    Dim hookCallback As CallBack

    <DllImport("User32.dll", CharSet:=CharSet.Auto, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function SetWindowsHookEx(ByVal idHook As Integer, ByVal HookProc As CallBack, ByVal hInstance As IntPtr, ByVal wParam As Integer) As Integer
    End Function

    <DllImport("User32.dll", CharSet:=CharSet.Auto, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function CallNextHookEx(ByVal idHook As Integer, ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As Integer
    End Function

    <DllImport("User32.dll", CharSet:=CharSet.Auto, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function UnhookWindowsHookEx(ByVal idHook As Integer) As Boolean
    End Function

    <DllImport("kernel32.dll")> _
    Private Shared Function GetCurrentThreadId() As Integer
    End Function

    Public Event MouseMoveAction()
    ''' <summary>
    ''' Shared, so a second instance's StartHook replaces the handle that the first instance would
    ''' unhook.
    ''' </summary>
    Private Shared hHook As Int32 = 0

    Sub New()
        StartHook()
    End Sub

    Sub StopHook()
        Try
            If UnhookWindowsHookEx(hHook) Then
            End If
        Catch ex As Exception

        End Try


    End Sub
    Sub StartHook()
        Try
            hookCallback = New CallBack(AddressOf Me.MouseHookProc)
            ' A zero module handle with the current thread id limits the hook to this thread's
            ' mouse messages.
            hHook = SetWindowsHookEx(WH_MOUSE, hookCallback, IntPtr.Zero, GetCurrentThreadId())
        Catch ex As Exception

        End Try
    End Sub

    Function MouseHookProc(ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As Integer
        Try
            RaiseEvent MouseMoveAction()
            Return CallNextHookEx(hHook, nCode, wParam, lParam)
        Catch ex As Exception

        End Try
    End Function
End Class
