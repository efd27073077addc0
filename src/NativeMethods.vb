''' <summary>
''' The user32 and kernel32 functions that KeyboardLowLevelHook calls.
''' </summary>
Friend Module NativeMethods

    <DllImport("user32.dll", SetLastError:=True)> _
    Friend Function SetWindowsHookEx(ByVal idHook As Integer, ByVal lpfn As KeyboardLowLevelHook.HookProc, ByVal hMod As IntPtr, ByVal dwThreadId As UInteger) As IntPtr
    End Function

    <DllImport("user32.dll")> _
    Friend Function CallNextHookEx(ByVal hhk As IntPtr, ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function

    <DllImport("kernel32.dll", CharSet:=CharSet.Auto)> _
    Friend Function GetModuleHandle(ByVal lpModuleName As String) As IntPtr
    End Function

End Module
