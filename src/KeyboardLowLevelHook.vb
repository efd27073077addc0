''' <summary>
''' A system-wide low-level keyboard hook: raises KeyDown and KeyUp for every key pressed anywhere, with Keys.Alt
''' and Keys.Shift added while those keys are held.
''' </summary>
Public Class KeyboardLowLevelHook

    Public Event KeyDown As KeyEventHandler
    Public Event KeyUp As KeyEventHandler

    Friend Delegate Function HookProc(ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr

    <StructLayout(LayoutKind.Sequential)> _
    Friend Structure KBDLLHOOKSTRUCT
        Public vkCode As Integer
        Public scanCode As Integer
        Public flags As Integer
        Public time As Integer
        Public dwExtraInfo As IntPtr
    End Structure

    Friend Const WH_KEYBOARD_LL As Integer = 13
    Friend Const WM_KEYDOWN As Integer = &H100
    Friend Const WM_KEYUP As Integer = &H101
    Friend Const WM_SYSKEYDOWN As Integer = &H104
    Friend Const WM_SYSKEYUP As Integer = &H105

    ' Kept in a field so the delegate handed to the system is not collected.
    Private ReadOnly m_Proc As HookProc
    Private ReadOnly m_HookHandle As IntPtr
    Private m_Alt As Boolean
    Private m_Shift As Boolean

    Public Sub New()
        m_Proc = AddressOf HookCallback
        m_HookHandle = NativeMethods.SetWindowsHookEx(WH_KEYBOARD_LL, m_Proc, NativeMethods.GetModuleHandle(Nothing), 0)
    End Sub

    Private Function HookCallback(ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
        If nCode >= 0 Then
            Dim key As Keys = CType(CType(Marshal.PtrToStructure(lParam, GetType(KBDLLHOOKSTRUCT)), KBDLLHOOKSTRUCT).vkCode, Keys)
            Dim msg As Integer = wParam.ToInt32()
            Dim down As Boolean = (msg = WM_KEYDOWN OrElse msg = WM_SYSKEYDOWN)
            If down OrElse msg = WM_KEYUP OrElse msg = WM_SYSKEYUP Then
                Select Case key
                    Case Keys.Menu, Keys.LMenu, Keys.RMenu : m_Alt = down
                    Case Keys.ShiftKey, Keys.LShiftKey, Keys.RShiftKey : m_Shift = down
                End Select
                If m_Alt Then key = key Or Keys.Alt
                If m_Shift Then key = key Or Keys.Shift
                If down Then
                    RaiseEvent KeyDown(Me, New KeyEventArgs(key))
                Else
                    RaiseEvent KeyUp(Me, New KeyEventArgs(key))
                End If
            End If
        End If
        Return NativeMethods.CallNextHookEx(m_HookHandle, nCode, wParam, lParam)
    End Function

End Class
