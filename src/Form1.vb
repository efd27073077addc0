Public Class Form1

    ''' <summary>
    ''' Index i holds the controls of row i + 1, five rows in all.
    ''' </summary>
    Dim enables(4) As CheckBox
    Dim alts(4) As CheckBox
    Dim shifts(4) As CheckBox
    Dim cmbxs(4) As ComboBox
    Dim txts(4) As TextBox

    Dim objectsInitialed As Boolean = False

    Private WithEvents m_Hook As New KeyboardLowLevelHook

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.AppStarting

            InitialArrays()
            Me.Text = My.Application.Info.Title & "  v" & My.Application.Info.Version.ToString

        Catch ex As Exception
            ' Errors are swallowed throughout this form unless myDebugMode is set.
            If My.Settings.myDebugMode Then MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        AboutBox1.ShowDialog()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            System.Diagnostics.Process.Start("http://milazo.example/projects/autotypewriter.html")
        Catch ex As Exception
            If My.Settings.myDebugMode Then MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHide.Click
        Try
            ' Bindings already update settings on each change; Save writes them out before the
            ' form is hidden.
            My.Settings.Save()
            Me.WindowState = FormWindowState.Minimized
            Me.Visible = False
            NotifyIcon1.Visible = True
        Catch ex As Exception
            If My.Settings.myDebugMode Then MsgBox(ex.Message)
        End Try
    End Sub

    '## BEGIN KEY EVENTS ##

    Private Sub m_Hook_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles m_Hook.KeyDown
        Try

            For i As UShort = 0 To 4
                If enables(i).Checked Then
                    ' An unchecked Alt or Shift box means that modifier is ignored, not that it
                    ' must be released.
                    If (alts(i).Checked And e.Alt) Or Not alts(i).Checked Then
                        If (shifts(i).Checked And e.Shift) Or Not shifts(i).Checked Then
                            ' Compares against the Keys name, for example "F9" or "PrintScreen";
                            ' "---" never matches. The loop does not stop at a hit, so every
                            ' enabled row matching the same key types its text.
                            If cmbxs(i).Text = e.KeyCode.ToString() Then
                                TypeText(txts(i).Text)
                            End If
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            If My.Settings.myDebugMode Then MsgBox(ex.Message)
        End Try
    End Sub
    '## EMD KEY EVENTS ##

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ShowForm()
    End Sub

    Private Sub ShowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowToolStripMenuItem.Click
        ShowForm()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub m_Hook_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles m_Hook.KeyUp
    End Sub

    Private Sub CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbxEnable1.CheckedChanged, ckbxEnable2.CheckedChanged, ckbxEnable3.CheckedChanged, ckbxEnable4.CheckedChanged, ckbxEnable5.CheckedChanged
        Try
            ' The designer assigns saved Checked values before Load runs, which fires this handler
            ' early, so the arrays are filled here on first use.
            If objectsInitialed = False Then InitialArrays()

            Dim index As UShort = 0
            Dim chked As Boolean
            If sender Is ckbxEnable1 Then index = 0
            If sender Is ckbxEnable2 Then index = 1
            If sender Is ckbxEnable3 Then index = 2
            If sender Is ckbxEnable4 Then index = 3
            If sender Is ckbxEnable5 Then index = 4

            ' Row controls start disabled in the designer; only a row whose enable box turns on
            ' gets its controls re-enabled.
            chked = enables(index).Checked
            alts(index).Enabled = chked
            shifts(index).Enabled = chked
            cmbxs(index).Enabled = chked
            txts(index).Enabled = chked
        Catch ex As Exception
            If My.Settings.myDebugMode Then MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub InitialArrays()
        Try
            enables(0) = ckbxEnable1
            enables(1) = ckbxEnable2
            enables(2) = ckbxEnable3
            enables(3) = ckbxEnable4
            enables(4) = ckbxEnable5

            alts(0) = ckbxAlt1
            alts(1) = ckbxAlt2
            alts(2) = ckbxAlt3
            alts(3) = ckbxAlt4
            alts(4) = ckbxAlt5

            shifts(0) = ckbxShift1
            shifts(1) = ckbxShift2
            shifts(2) = ckbxShift3
            shifts(3) = ckbxShift4
            shifts(4) = ckbxShift5

            cmbxs(0) = cmbxKey1
            cmbxs(1) = cmbxKey2
            cmbxs(2) = cmbxKey3
            cmbxs(3) = cmbxKey4
            cmbxs(4) = cmbxKey5

            txts(0) = txt1
            txts(1) = txt2
            txts(2) = txt3
            txts(3) = txt4
            txts(4) = txt5

            objectsInitialed = True
        Catch ex As Exception
            If My.Settings.myDebugMode Then MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ShowForm()
        Try
            If Me.Visible = False Then Me.Visible = True
            If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
            Me.Activate()
            NotifyIcon1.Visible = False
        Catch ex As Exception
            If My.Settings.myDebugMode Then MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TypeText(ByVal str As String)
        Try
            ' SendKeys reads + ^ % ~ braces and parentheses as key codes, so such characters in a
            ' snippet are not typed literally.
            SendKeys.Send(str)
        Catch ex As Exception
            If My.Settings.myDebugMode Then MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TimerEnableMainButton_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerEnableMainButton.Tick
        ' Stopping here makes the 4500 ms timer fire only once; the hide button stays disabled and
        ' the busy cursor stays until then.
        TimerEnableMainButton.Stop()
        Me.Cursor = Cursors.Default
        btnHide.Enabled = True
    End Sub

End Class
