''' <summary>
''' Opens Form1 as the program does, on fresh settings, and pumps its messages while a test waits.
''' </summary>
Friend Module Ui

    Function Pump(ByVal done As Func(Of Boolean), Optional ByVal milliseconds As Integer = 3000) As Boolean
        Dim watch As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        Do Until done() OrElse watch.ElapsedMilliseconds > milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return done()
    End Function

    ' Each row is enabled, alt, shift, key, text; rows left out keep their defaults.
    Function OpenForm(ByVal ParamArray rows()() As Object) As Form1
        MySettings.Default.Reset()
        For i As Integer = 0 To rows.Length - 1
            Dim n As Integer = i + 1
            MySettings.Default("myEnabled" & n) = rows(i)(0)
            MySettings.Default("myAlt" & n) = rows(i)(1)
            MySettings.Default("myShift" & n) = rows(i)(2)
            MySettings.Default("myKey" & n) = rows(i)(3)
            MySettings.Default("myText" & n) = rows(i)(4)
        Next
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

End Module
