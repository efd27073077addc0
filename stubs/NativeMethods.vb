''' <summary>
''' Stand-in for user32 and kernel32, compiled in place of src/NativeMethods.vb where Windows is not: the installed
''' low-level keyboard hook is fed the keys that arrive as lines on standard input, each a Keys name with optional
''' "Alt+" and "Shift+" before it (F9, Alt+F10, Shift+Alt+PrintScreen), delivered as the system would.
''' </summary>
Friend Module NativeMethods

    Friend Function SetWindowsHookEx(ByVal idHook As Integer, ByVal lpfn As KeyboardLowLevelHook.HookProc, ByVal hMod As IntPtr, ByVal dwThreadId As UInteger) As IntPtr
        Dim input As IO.TextReader = Console.In
        Dim lines As New Collections.Concurrent.ConcurrentQueue(Of String)
        Dim reader As New Threading.Thread(Sub()
                                               Dim line As String = input.ReadLine()
                                               Do While line IsNot Nothing
                                                   lines.Enqueue(line)
                                                   line = input.ReadLine()
                                               Loop
                                           End Sub)
        reader.IsBackground = True
        reader.Start()
        ' The timer ticks on the installing thread, as the system calls a hook on the thread that installed it.
        Dim pump As New Timer With {.Interval = 20}
        AddHandler pump.Tick, Sub()
                                  Dim line As String = Nothing
                                  Do While lines.TryDequeue(line)
                                      Press(lpfn, line)
                                  Loop
                              End Sub
        pump.Start()
        Return GCHandle.ToIntPtr(GCHandle.Alloc(lpfn))
    End Function

    Friend Function CallNextHookEx(ByVal hhk As IntPtr, ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
        Return IntPtr.Zero
    End Function

    Friend Function GetModuleHandle(ByVal lpModuleName As String) As IntPtr
        Return Marshal.GetHINSTANCE(GetType(NativeMethods).Module)
    End Function

    ' Modifiers go down in the order named and come up in reverse, around the key's own down and up.
    Private Sub Press(ByVal proc As KeyboardLowLevelHook.HookProc, ByVal line As String)
        Dim names() As String = line.Trim().Split("+"c)
        Dim keyName As String = names(names.Length - 1)
        Dim keysDown As New List(Of Keys)
        For Each modifier As String In names.Take(names.Length - 1)
            If modifier = "Alt" Then
                keysDown.Add(Keys.LMenu)
            ElseIf modifier = "Shift" Then
                keysDown.Add(Keys.LShiftKey)
            Else
                keyName = Nothing
            End If
        Next
        If keyName Is Nothing OrElse Not [Enum].IsDefined(GetType(Keys), keyName) Then
            Console.Error.WriteLine("Not a key: " & line)
            Return
        End If
        keysDown.Add(CType([Enum].Parse(GetType(Keys), keyName), Keys))
        Dim alt As Boolean = False
        For Each key As Keys In keysDown
            If key = Keys.LMenu Then alt = True
            Send(proc, If(alt, KeyboardLowLevelHook.WM_SYSKEYDOWN, KeyboardLowLevelHook.WM_KEYDOWN), key)
        Next
        For i As Integer = keysDown.Count - 1 To 0 Step -1
            Send(proc, If(alt, KeyboardLowLevelHook.WM_SYSKEYUP, KeyboardLowLevelHook.WM_KEYUP), keysDown(i))
            If keysDown(i) = Keys.LMenu Then alt = False
        Next
    End Sub

    Private Sub Send(ByVal proc As KeyboardLowLevelHook.HookProc, ByVal msg As Integer, ByVal key As Keys)
        Dim data As New KeyboardLowLevelHook.KBDLLHOOKSTRUCT With {.vkCode = key, .time = Environment.TickCount}
        Dim ptr As IntPtr = Marshal.AllocHGlobal(Marshal.SizeOf(data))
        Try
            Marshal.StructureToPtr(data, ptr, False)
            proc(0, New IntPtr(msg), ptr)
        Finally
            Marshal.FreeHGlobal(ptr)
        End Try
    End Sub

End Module
