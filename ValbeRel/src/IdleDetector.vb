#Region "Imports"
Imports System.Runtime.InteropServices
#End Region

Public Class IdleDetector

#Region "API Declarations"
    Public Delegate Function CallBack(ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As Integer

    <DllImport("User32.dll", EntryPoint:="SetWindowsHookEx", CharSet:=CharSet.Auto, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function SetWindowsHookEx(ByVal idHook As Integer, ByVal HookProc As CallBack, ByVal hInstance As IntPtr, ByVal wParam As Integer) As Integer
    End Function

    <DllImport("User32.dll", EntryPoint:="CallNextHookEx", CharSet:=CharSet.Auto, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function CallNextHookEx(ByVal idHook As Integer, ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As Integer
    End Function

    <DllImport("User32.dll", EntryPoint:="UnhookWindowsHookEx", CharSet:=CharSet.Auto, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function UnhookWindowsHookEx(ByVal idHook As Integer) As Boolean
    End Function
#End Region

#Region "Declarations"
    Private WH_MOUSE As Integer
    Private hookproc As CallBack
    Private hHook As Integer = 0
#End Region

#Region "New"
    Public Sub New()
        WH_MOUSE = 7
        StartHook()
    End Sub
#End Region

#Region "Functions"
    ''' <summary>
    ''' Removes the Windows Hook
    ''' </summary>
    Public Sub StopHook()
        Try
            If UnhookWindowsHookEx(hHook) Then
                'Successful unhook
            End If

        Catch ex As Exception
            'Error UnHooking
        End Try
    End Sub

    ''' <summary>
    ''' Starts the Windows Hook
    ''' </summary>
    Public Sub StartHook()
        'Gets the Thread and puts the hook into it
        Try
            hookproc = AddressOf MouseHookProc
            hHook = SetWindowsHookEx(WH_MOUSE, hookproc, IntPtr.Zero, AppDomain.GetCurrentThreadId())
        Catch ex As Exception
            'Error Hooking Windows
        End Try
    End Sub

    ''' <summary>
    ''' Gets Executed with every Mouse Move
    ''' You basically need to return this function with some other function so
    ''' as to get the next Mouse Move
    ''' </summary>
    Public Function MouseHookProc(ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As Integer
        Try
            RaiseEvent MouseMoveAction()
            Return CallNextHookEx(hHook, nCode, wParam, lParam)
        Catch ex As Exception
            'Error in MouseHookProc
        End Try
    End Function
#End Region

#Region "Events"
    Public Event MouseMoveAction()
#End Region

End Class
