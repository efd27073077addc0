Public Class FormTests

    <Fact>
    Public Sub StartShowsTitleAndSavedRowsAndEnablesHideOnTimerTick()
        Using form As Form1 = OpenForm({False, False, False, "---", ""}, {True, True, False, "F10", "Hi"})
            Assert.Equal("AutoTypewriter  v" & GetType(Form1).Assembly.GetName().Version.ToString(), form.Text)
            Assert.Equal("F10", form.cmbxKey2.Text)
            Assert.Equal("Hi", form.txt2.Text)
            Assert.True(form.ckbxAlt2.Checked)
            Assert.True(form.ckbxAlt2.Enabled AndAlso form.ckbxShift2.Enabled AndAlso form.cmbxKey2.Enabled AndAlso form.txt2.Enabled)
            Assert.False(form.txt1.Enabled)
            Assert.False(form.btnHide.Enabled)
            Assert.True(Pump(Function() form.btnHide.Enabled, 8000))
        End Using
    End Sub

    <Fact>
    Public Sub EnablingARowEnablesOnlyItsControls()
        Using form As Form1 = OpenForm()
            form.ckbxEnable3.Checked = True
            Assert.True(form.ckbxAlt3.Enabled AndAlso form.ckbxShift3.Enabled AndAlso form.cmbxKey3.Enabled AndAlso form.txt3.Enabled)
            Assert.False(form.txt2.Enabled OrElse form.txt4.Enabled)
            form.ckbxEnable3.Checked = False
            Assert.False(form.ckbxAlt3.Enabled OrElse form.ckbxShift3.Enabled OrElse form.cmbxKey3.Enabled OrElse form.txt3.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub HideSavesSettingsAndTheTrayBringsTheFormBack()
        Using form As Form1 = OpenForm()
            form.ckbxEnable1.Checked = True
            form.txt1.Text = "typed"
            Assert.True(Pump(Function() form.btnHide.Enabled, 8000))
            form.btnHide.PerformClick()
            Dim saved As New MySettings()
            Assert.Equal("typed", saved.myText1)
            Assert.True(saved.myEnabled1)
            Assert.False(form.Visible)
            Assert.True(form.NotifyIcon1.Visible)

            form.ShowToolStripMenuItem.PerformClick()
            Assert.True(form.Visible)
            Assert.Equal(FormWindowState.Normal, form.WindowState)
            Assert.False(form.NotifyIcon1.Visible)

            form.ExitToolStripMenuItem.PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub HelpLinkStartsItsPage()
        ' Mono's shell execute looks the address up as a program on PATH, and hands it to no browser; a script at
        ' that place on PATH records that the link started exactly this address.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim page As String = IO.Path.Combine(folder, "http:", "milazo.example", "projects", "autotypewriter.html")
        Dim started As String = IO.Path.Combine(folder, "started")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(page))
        IO.File.WriteAllText(page, "#!/bin/sh" & vbLf & "touch '" & started & "'" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & page).WaitForExit()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
        Try
            Using form As Form1 = OpenForm()
                ClickLink(form.LinkLabel2)
                Assert.True(Pump(Function() IO.File.Exists(started)))
            End Using
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub

    <Fact>
    Public Sub AboutLinkShowsTitleAndVersionAndOkCloses()
        Using form As Form1 = OpenForm()
            Dim shown As String = Nothing
            Dim closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        Dim about As AboutBox1 = Application.OpenForms.OfType(Of AboutBox1)().FirstOrDefault()
                                        If about Is Nothing OrElse Not about.Visible Then Return
                                        closer.Stop()
                                        shown = about.LabelProductName.Text & " " & about.LabelVersion.Text
                                        about.OKButton.PerformClick()
                                    End Sub
            closer.Start()
            ClickLink(form.LinkLabel1)
            closer.Dispose()
            Assert.Equal("AutoTypewriter Version " & GetType(Form1).Assembly.GetName().Version.ToString(), shown)
        End Using
    End Sub

    Private Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

End Class
