Namespace My

    ''' <summary>
    ''' The start: the compiler's My template supplies Sub Main, which runs this application with Form1 as its main form.
    ''' </summary>
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(ApplicationServices.AuthenticationMode.Windows)
            Me.ShutdownStyle = ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AutoTypewriter.Form1
        End Sub
    End Class
End Namespace
