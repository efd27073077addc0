<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.cmbxKey5 = New System.Windows.Forms.ComboBox()
        Me.cmbxKey4 = New System.Windows.Forms.ComboBox()
        Me.cmbxKey3 = New System.Windows.Forms.ComboBox()
        Me.cmbxKey2 = New System.Windows.Forms.ComboBox()
        Me.cmbxKey1 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ckbxShift5 = New System.Windows.Forms.CheckBox()
        Me.ckbxShift4 = New System.Windows.Forms.CheckBox()
        Me.ckbxShift3 = New System.Windows.Forms.CheckBox()
        Me.ckbxShift2 = New System.Windows.Forms.CheckBox()
        Me.ckbxShift1 = New System.Windows.Forms.CheckBox()
        Me.ckbxAlt5 = New System.Windows.Forms.CheckBox()
        Me.ckbxAlt4 = New System.Windows.Forms.CheckBox()
        Me.ckbxAlt3 = New System.Windows.Forms.CheckBox()
        Me.ckbxAlt2 = New System.Windows.Forms.CheckBox()
        Me.ckbxAlt1 = New System.Windows.Forms.CheckBox()
        Me.ckbxEnable5 = New System.Windows.Forms.CheckBox()
        Me.ckbxEnable4 = New System.Windows.Forms.CheckBox()
        Me.ckbxEnable3 = New System.Windows.Forms.CheckBox()
        Me.ckbxEnable2 = New System.Windows.Forms.CheckBox()
        Me.ckbxEnable1 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.btnHide = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ckbxDebugMode = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TimerEnableMainButton = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txt5)
        Me.GroupBox1.Controls.Add(Me.txt4)
        Me.GroupBox1.Controls.Add(Me.txt3)
        Me.GroupBox1.Controls.Add(Me.txt2)
        Me.GroupBox1.Controls.Add(Me.txt1)
        Me.GroupBox1.Controls.Add(Me.cmbxKey5)
        Me.GroupBox1.Controls.Add(Me.cmbxKey4)
        Me.GroupBox1.Controls.Add(Me.cmbxKey3)
        Me.GroupBox1.Controls.Add(Me.cmbxKey2)
        Me.GroupBox1.Controls.Add(Me.cmbxKey1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ckbxShift5)
        Me.GroupBox1.Controls.Add(Me.ckbxShift4)
        Me.GroupBox1.Controls.Add(Me.ckbxShift3)
        Me.GroupBox1.Controls.Add(Me.ckbxShift2)
        Me.GroupBox1.Controls.Add(Me.ckbxShift1)
        Me.GroupBox1.Controls.Add(Me.ckbxAlt5)
        Me.GroupBox1.Controls.Add(Me.ckbxAlt4)
        Me.GroupBox1.Controls.Add(Me.ckbxAlt3)
        Me.GroupBox1.Controls.Add(Me.ckbxAlt2)
        Me.GroupBox1.Controls.Add(Me.ckbxAlt1)
        Me.GroupBox1.Controls.Add(Me.ckbxEnable5)
        Me.GroupBox1.Controls.Add(Me.ckbxEnable4)
        Me.GroupBox1.Controls.Add(Me.ckbxEnable3)
        Me.GroupBox1.Controls.Add(Me.ckbxEnable2)
        Me.GroupBox1.Controls.Add(Me.ckbxEnable1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(653, 166)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'txt5
        '
        Me.txt5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "myText5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txt5.Enabled = False
        Me.txt5.Location = New System.Drawing.Point(199, 140)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(448, 20)
        Me.txt5.TabIndex = 44
        Me.txt5.Text = My.MySettings.Default.myText5
        '
        'txt4
        '
        Me.txt4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "myText4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txt4.Enabled = False
        Me.txt4.Location = New System.Drawing.Point(199, 113)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(448, 20)
        Me.txt4.TabIndex = 43
        Me.txt4.Text = My.MySettings.Default.myText4
        '
        'txt3
        '
        Me.txt3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "myText3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txt3.Enabled = False
        Me.txt3.Location = New System.Drawing.Point(199, 86)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(448, 20)
        Me.txt3.TabIndex = 42
        Me.txt3.Text = My.MySettings.Default.myText3
        '
        'txt2
        '
        Me.txt2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "myText2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txt2.Enabled = False
        Me.txt2.Location = New System.Drawing.Point(199, 59)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(448, 20)
        Me.txt2.TabIndex = 41
        Me.txt2.Text = My.MySettings.Default.myText2
        '
        'txt1
        '
        Me.txt1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "myText1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txt1.Enabled = False
        Me.txt1.Location = New System.Drawing.Point(199, 32)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(448, 20)
        Me.txt1.TabIndex = 6
        Me.txt1.Text = My.MySettings.Default.myText1
        '
        'cmbxKey5
        '
        Me.cmbxKey5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "myKey5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cmbxKey5.Enabled = False
        Me.cmbxKey5.FormattingEnabled = True
        Me.cmbxKey5.Items.AddRange(New Object() {"---", "F9", "F10", "F11", "F12", "PrintScreen", "Pause"})
        Me.cmbxKey5.Location = New System.Drawing.Point(101, 140)
        Me.cmbxKey5.Name = "cmbxKey5"
        Me.cmbxKey5.Size = New System.Drawing.Size(92, 21)
        Me.cmbxKey5.TabIndex = 40
        Me.cmbxKey5.Text = My.MySettings.Default.myKey5
        '
        'cmbxKey4
        '
        Me.cmbxKey4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "myKey4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cmbxKey4.Enabled = False
        Me.cmbxKey4.FormattingEnabled = True
        Me.cmbxKey4.Items.AddRange(New Object() {"---", "F9", "F10", "F11", "F12", "PrintScreen", "Pause"})
        Me.cmbxKey4.Location = New System.Drawing.Point(101, 113)
        Me.cmbxKey4.Name = "cmbxKey4"
        Me.cmbxKey4.Size = New System.Drawing.Size(92, 21)
        Me.cmbxKey4.TabIndex = 39
        Me.cmbxKey4.Text = My.MySettings.Default.myKey4
        '
        'cmbxKey3
        '
        Me.cmbxKey3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "myKey3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cmbxKey3.Enabled = False
        Me.cmbxKey3.FormattingEnabled = True
        Me.cmbxKey3.Items.AddRange(New Object() {"---", "F9", "F10", "F11", "F12", "PrintScreen", "Pause"})
        Me.cmbxKey3.Location = New System.Drawing.Point(101, 86)
        Me.cmbxKey3.Name = "cmbxKey3"
        Me.cmbxKey3.Size = New System.Drawing.Size(92, 21)
        Me.cmbxKey3.TabIndex = 38
        Me.cmbxKey3.Text = My.MySettings.Default.myKey3
        '
        'cmbxKey2
        '
        Me.cmbxKey2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "myKey2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cmbxKey2.Enabled = False
        Me.cmbxKey2.FormattingEnabled = True
        Me.cmbxKey2.Items.AddRange(New Object() {"---", "F9", "F10", "F11", "F12", "PrintScreen", "Pause"})
        Me.cmbxKey2.Location = New System.Drawing.Point(101, 59)
        Me.cmbxKey2.Name = "cmbxKey2"
        Me.cmbxKey2.Size = New System.Drawing.Size(92, 21)
        Me.cmbxKey2.TabIndex = 37
        Me.cmbxKey2.Text = My.MySettings.Default.myKey2
        '
        'cmbxKey1
        '
        Me.cmbxKey1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "myKey1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cmbxKey1.Enabled = False
        Me.cmbxKey1.FormattingEnabled = True
        Me.cmbxKey1.Items.AddRange(New Object() {"---", "F9", "F10", "F11", "F12", "PrintScreen", "Pause"})
        Me.cmbxKey1.Location = New System.Drawing.Point(101, 32)
        Me.cmbxKey1.Name = "cmbxKey1"
        Me.cmbxKey1.Size = New System.Drawing.Size(92, 21)
        Me.cmbxKey1.TabIndex = 6
        Me.cmbxKey1.Text = My.MySettings.Default.myKey1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 143)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 13)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "5."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 116)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 13)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "4."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 13)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "3."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 13)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "2."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "1."
        '
        'ckbxShift5
        '
        Me.ckbxShift5.AutoSize = True
        Me.ckbxShift5.Checked = My.MySettings.Default.myShift5
        Me.ckbxShift5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myShift5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxShift5.Enabled = False
        Me.ckbxShift5.Location = New System.Drawing.Point(80, 143)
        Me.ckbxShift5.Name = "ckbxShift5"
        Me.ckbxShift5.Size = New System.Drawing.Size(15, 14)
        Me.ckbxShift5.TabIndex = 30
        Me.ckbxShift5.UseVisualStyleBackColor = True
        '
        'ckbxShift4
        '
        Me.ckbxShift4.AutoSize = True
        Me.ckbxShift4.Checked = My.MySettings.Default.myShift4
        Me.ckbxShift4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myShift4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxShift4.Enabled = False
        Me.ckbxShift4.Location = New System.Drawing.Point(80, 116)
        Me.ckbxShift4.Name = "ckbxShift4"
        Me.ckbxShift4.Size = New System.Drawing.Size(15, 14)
        Me.ckbxShift4.TabIndex = 29
        Me.ckbxShift4.UseVisualStyleBackColor = True
        '
        'ckbxShift3
        '
        Me.ckbxShift3.AutoSize = True
        Me.ckbxShift3.Checked = My.MySettings.Default.myShift3
        Me.ckbxShift3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myShift3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxShift3.Enabled = False
        Me.ckbxShift3.Location = New System.Drawing.Point(80, 89)
        Me.ckbxShift3.Name = "ckbxShift3"
        Me.ckbxShift3.Size = New System.Drawing.Size(15, 14)
        Me.ckbxShift3.TabIndex = 28
        Me.ckbxShift3.UseVisualStyleBackColor = True
        '
        'ckbxShift2
        '
        Me.ckbxShift2.AutoSize = True
        Me.ckbxShift2.Checked = My.MySettings.Default.myShift2
        Me.ckbxShift2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myShift2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxShift2.Enabled = False
        Me.ckbxShift2.Location = New System.Drawing.Point(80, 62)
        Me.ckbxShift2.Name = "ckbxShift2"
        Me.ckbxShift2.Size = New System.Drawing.Size(15, 14)
        Me.ckbxShift2.TabIndex = 27
        Me.ckbxShift2.UseVisualStyleBackColor = True
        '
        'ckbxShift1
        '
        Me.ckbxShift1.AutoSize = True
        Me.ckbxShift1.Checked = My.MySettings.Default.myShift1
        Me.ckbxShift1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myShift1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxShift1.Enabled = False
        Me.ckbxShift1.Location = New System.Drawing.Point(80, 35)
        Me.ckbxShift1.Name = "ckbxShift1"
        Me.ckbxShift1.Size = New System.Drawing.Size(15, 14)
        Me.ckbxShift1.TabIndex = 26
        Me.ckbxShift1.UseVisualStyleBackColor = True
        '
        'ckbxAlt5
        '
        Me.ckbxAlt5.AutoSize = True
        Me.ckbxAlt5.Checked = My.MySettings.Default.myAlt5
        Me.ckbxAlt5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myAlt5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxAlt5.Enabled = False
        Me.ckbxAlt5.Location = New System.Drawing.Point(54, 143)
        Me.ckbxAlt5.Name = "ckbxAlt5"
        Me.ckbxAlt5.Size = New System.Drawing.Size(15, 14)
        Me.ckbxAlt5.TabIndex = 25
        Me.ckbxAlt5.UseVisualStyleBackColor = True
        '
        'ckbxAlt4
        '
        Me.ckbxAlt4.AutoSize = True
        Me.ckbxAlt4.Checked = My.MySettings.Default.myAlt4
        Me.ckbxAlt4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myAlt4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxAlt4.Enabled = False
        Me.ckbxAlt4.Location = New System.Drawing.Point(54, 116)
        Me.ckbxAlt4.Name = "ckbxAlt4"
        Me.ckbxAlt4.Size = New System.Drawing.Size(15, 14)
        Me.ckbxAlt4.TabIndex = 24
        Me.ckbxAlt4.UseVisualStyleBackColor = True
        '
        'ckbxAlt3
        '
        Me.ckbxAlt3.AutoSize = True
        Me.ckbxAlt3.Checked = My.MySettings.Default.myAlt3
        Me.ckbxAlt3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myAlt3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxAlt3.Enabled = False
        Me.ckbxAlt3.Location = New System.Drawing.Point(54, 89)
        Me.ckbxAlt3.Name = "ckbxAlt3"
        Me.ckbxAlt3.Size = New System.Drawing.Size(15, 14)
        Me.ckbxAlt3.TabIndex = 23
        Me.ckbxAlt3.UseVisualStyleBackColor = True
        '
        'ckbxAlt2
        '
        Me.ckbxAlt2.AutoSize = True
        Me.ckbxAlt2.Checked = My.MySettings.Default.myAlt2
        Me.ckbxAlt2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myAlt2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxAlt2.Enabled = False
        Me.ckbxAlt2.Location = New System.Drawing.Point(54, 62)
        Me.ckbxAlt2.Name = "ckbxAlt2"
        Me.ckbxAlt2.Size = New System.Drawing.Size(15, 14)
        Me.ckbxAlt2.TabIndex = 22
        Me.ckbxAlt2.UseVisualStyleBackColor = True
        '
        'ckbxAlt1
        '
        Me.ckbxAlt1.AutoSize = True
        Me.ckbxAlt1.Checked = My.MySettings.Default.myAlt1
        Me.ckbxAlt1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myAlt1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxAlt1.Enabled = False
        Me.ckbxAlt1.Location = New System.Drawing.Point(54, 35)
        Me.ckbxAlt1.Name = "ckbxAlt1"
        Me.ckbxAlt1.Size = New System.Drawing.Size(15, 14)
        Me.ckbxAlt1.TabIndex = 21
        Me.ckbxAlt1.UseVisualStyleBackColor = True
        '
        'ckbxEnable5
        '
        Me.ckbxEnable5.AutoSize = True
        Me.ckbxEnable5.Checked = My.MySettings.Default.myEnabled5
        Me.ckbxEnable5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myEnabled5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxEnable5.Location = New System.Drawing.Point(28, 143)
        Me.ckbxEnable5.Name = "ckbxEnable5"
        Me.ckbxEnable5.Size = New System.Drawing.Size(15, 14)
        Me.ckbxEnable5.TabIndex = 15
        Me.ckbxEnable5.UseVisualStyleBackColor = True
        '
        'ckbxEnable4
        '
        Me.ckbxEnable4.AutoSize = True
        Me.ckbxEnable4.Checked = My.MySettings.Default.myEnabled4
        Me.ckbxEnable4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myEnabled4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxEnable4.Location = New System.Drawing.Point(28, 116)
        Me.ckbxEnable4.Name = "ckbxEnable4"
        Me.ckbxEnable4.Size = New System.Drawing.Size(15, 14)
        Me.ckbxEnable4.TabIndex = 14
        Me.ckbxEnable4.UseVisualStyleBackColor = True
        '
        'ckbxEnable3
        '
        Me.ckbxEnable3.AutoSize = True
        Me.ckbxEnable3.Checked = My.MySettings.Default.myEnabled3
        Me.ckbxEnable3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myEnabled3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxEnable3.Location = New System.Drawing.Point(28, 89)
        Me.ckbxEnable3.Name = "ckbxEnable3"
        Me.ckbxEnable3.Size = New System.Drawing.Size(15, 14)
        Me.ckbxEnable3.TabIndex = 13
        Me.ckbxEnable3.UseVisualStyleBackColor = True
        '
        'ckbxEnable2
        '
        Me.ckbxEnable2.AutoSize = True
        Me.ckbxEnable2.Checked = My.MySettings.Default.myEnabled2
        Me.ckbxEnable2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myEnabled2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxEnable2.Location = New System.Drawing.Point(28, 62)
        Me.ckbxEnable2.Name = "ckbxEnable2"
        Me.ckbxEnable2.Size = New System.Drawing.Size(15, 14)
        Me.ckbxEnable2.TabIndex = 12
        Me.ckbxEnable2.UseVisualStyleBackColor = True
        '
        'ckbxEnable1
        '
        Me.ckbxEnable1.AutoSize = True
        Me.ckbxEnable1.Checked = My.MySettings.Default.myEnabled1
        Me.ckbxEnable1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myEnabled1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxEnable1.Location = New System.Drawing.Point(28, 35)
        Me.ckbxEnable1.Name = "ckbxEnable1"
        Me.ckbxEnable1.Size = New System.Drawing.Size(15, 14)
        Me.ckbxEnable1.TabIndex = 6
        Me.ckbxEnable1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.Location = New System.Drawing.Point(206, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Text"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.Location = New System.Drawing.Point(107, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Key"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.Location = New System.Drawing.Point(73, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Shift"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.Location = New System.Drawing.Point(51, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Alt"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Enable"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(595, 9)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(35, 13)
        Me.LinkLabel1.TabIndex = 7
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "About"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(636, 9)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(29, 13)
        Me.LinkLabel2.TabIndex = 8
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Help"
        '
        'btnHide
        '
        Me.btnHide.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnHide.BackColor = System.Drawing.Color.LightGreen
        Me.btnHide.Enabled = False
        Me.btnHide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnHide.Location = New System.Drawing.Point(486, 234)
        Me.btnHide.Name = "btnHide"
        Me.btnHide.Size = New System.Drawing.Size(179, 60)
        Me.btnHide.TabIndex = 9
        Me.btnHide.Text = "Save changes and minimize to tray"
        Me.btnHide.UseVisualStyleBackColor = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "AutoTypewriter"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(104, 48)
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        Me.ShowToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ShowToolStripMenuItem.Text = "Show"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ckbxDebugMode
        '
        Me.ckbxDebugMode.AutoSize = True
        Me.ckbxDebugMode.Checked = My.MySettings.Default.myDebugMode
        Me.ckbxDebugMode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "myDebugMode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ckbxDebugMode.Location = New System.Drawing.Point(12, 12)
        Me.ckbxDebugMode.Name = "ckbxDebugMode"
        Me.ckbxDebugMode.Size = New System.Drawing.Size(88, 17)
        Me.ckbxDebugMode.TabIndex = 6
        Me.ckbxDebugMode.Text = "Debug Mode"
        Me.ckbxDebugMode.UseVisualStyleBackColor = True
        Me.ckbxDebugMode.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(508, 26)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "AutoTypewriter identifies typing or pressing a defined key combination, and type " & _
            "accordingly, automatically," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pre-set text where the cursor is." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowNavigation = False
        Me.WebBrowser1.AllowWebBrowserDrop = False
        Me.WebBrowser1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.WebBrowser1.Location = New System.Drawing.Point(12, 234)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(468, 60)
        Me.WebBrowser1.TabIndex = 11
        Me.WebBrowser1.Url = New System.Uri("http://milazo.example/sponsors/autotypewriter.htm", System.UriKind.Absolute)
        '
        'TimerEnableMainButton
        '
        Me.TimerEnableMainButton.Enabled = True
        Me.TimerEnableMainButton.Interval = 4500
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(677, 306)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.btnHide)
        Me.Controls.Add(Me.ckbxDebugMode)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "AutoTypewriter"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ckbxShift5 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbxShift4 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbxShift3 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbxShift2 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbxShift1 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbxAlt5 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbxAlt4 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbxAlt3 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbxAlt2 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbxAlt1 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbxEnable5 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbxEnable4 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbxEnable3 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbxEnable2 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbxEnable1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbxKey5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbxKey4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbxKey3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbxKey2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbxKey1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents ckbxDebugMode As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnHide As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents TimerEnableMainButton As System.Windows.Forms.Timer
End Class
