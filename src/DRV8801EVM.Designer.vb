<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRV8801EVM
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRV8801EVM))
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.rctMode2 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.rctEnable = New System.Windows.Forms.PictureBox
        Me.rctnSleep = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.rctPhase = New System.Windows.Forms.PictureBox
        Me.rctMode1 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape16 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.rdSlow = New System.Windows.Forms.RadioButton
        Me.rdFast = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.rdForward = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.radClockwise = New System.Windows.Forms.RadioButton
        Me.radCounterClockwise = New System.Windows.Forms.RadioButton
        Me.rdReverse = New System.Windows.Forms.RadioButton
        Me.btnENABLE = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblPWMphase = New System.Windows.Forms.Label
        Me.lblPWMenable = New System.Windows.Forms.Label
        Me.btnPWMphase = New System.Windows.Forms.Button
        Me.btnPWMenable = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.numPWMphase = New System.Windows.Forms.TrackBar
        Me.numPWMenable = New System.Windows.Forms.TrackBar
        Me.grpBoxDebug = New System.Windows.Forms.GroupBox
        Me.btnDebugSend = New System.Windows.Forms.Button
        Me.txtByte1 = New System.Windows.Forms.TextBox
        Me.txtByte4 = New System.Windows.Forms.TextBox
        Me.txtByte2 = New System.Windows.Forms.TextBox
        Me.txtByte3 = New System.Windows.Forms.TextBox
        Me.txtByte0 = New System.Windows.Forms.TextBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.stsComAck = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DRV880001ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DRV8801ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.cmbComPorts = New System.Windows.Forms.ComboBox
        Me.SerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rctMode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rctEnable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rctnSleep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rctPhase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rctMode1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.numPWMphase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPWMenable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBoxDebug.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(813, 498)
        Me.ShapeContainer1.TabIndex = 34
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.FillGradientColor = System.Drawing.Color.Red
        Me.RectangleShape1.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.RectangleShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape1.Location = New System.Drawing.Point(219, 24)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(593, 79)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.PictureBox6)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.PictureBox22)
        Me.GroupBox1.Controls.Add(Me.PictureBox21)
        Me.GroupBox1.Controls.Add(Me.PictureBox20)
        Me.GroupBox1.Controls.Add(Me.rctMode2)
        Me.GroupBox1.Controls.Add(Me.PictureBox18)
        Me.GroupBox1.Controls.Add(Me.PictureBox17)
        Me.GroupBox1.Controls.Add(Me.PictureBox16)
        Me.GroupBox1.Controls.Add(Me.PictureBox15)
        Me.GroupBox1.Controls.Add(Me.PictureBox14)
        Me.GroupBox1.Controls.Add(Me.PictureBox13)
        Me.GroupBox1.Controls.Add(Me.PictureBox12)
        Me.GroupBox1.Controls.Add(Me.PictureBox11)
        Me.GroupBox1.Controls.Add(Me.PictureBox10)
        Me.GroupBox1.Controls.Add(Me.rctEnable)
        Me.GroupBox1.Controls.Add(Me.rctnSleep)
        Me.GroupBox1.Controls.Add(Me.PictureBox7)
        Me.GroupBox1.Controls.Add(Me.rctPhase)
        Me.GroupBox1.Controls.Add(Me.rctMode1)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox1.Location = New System.Drawing.Point(26, 125)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(512, 343)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Pin Information/Control"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(298, 311)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(77, 13)
        Me.Label36.TabIndex = 63
        Me.Label36.Text = "Control Pin (Hi)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(412, 311)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(79, 13)
        Me.Label35.TabIndex = 62
        Me.Label35.Text = "Control Pin (Lo)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(43, 313)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Non-Control Pin"
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Red
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox22.Location = New System.Drawing.Point(383, 312)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(23, 12)
        Me.PictureBox22.TabIndex = 56
        Me.PictureBox22.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox21.Location = New System.Drawing.Point(269, 312)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(23, 12)
        Me.PictureBox21.TabIndex = 55
        Me.PictureBox21.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox20.Location = New System.Drawing.Point(13, 313)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 12)
        Me.PictureBox20.TabIndex = 54
        Me.PictureBox20.TabStop = False
        '
        'rctMode2
        '
        Me.rctMode2.BackColor = System.Drawing.Color.DarkGray
        Me.rctMode2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rctMode2.Location = New System.Drawing.Point(382, 51)
        Me.rctMode2.Name = "rctMode2"
        Me.rctMode2.Size = New System.Drawing.Size(24, 13)
        Me.rctMode2.TabIndex = 52
        Me.rctMode2.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox18.Location = New System.Drawing.Point(382, 82)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 12)
        Me.PictureBox18.TabIndex = 51
        Me.PictureBox18.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox17.Location = New System.Drawing.Point(382, 112)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(24, 12)
        Me.PictureBox17.TabIndex = 50
        Me.PictureBox17.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox16.Location = New System.Drawing.Point(382, 142)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 13)
        Me.PictureBox16.TabIndex = 49
        Me.PictureBox16.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox15.Location = New System.Drawing.Point(382, 173)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 12)
        Me.PictureBox15.TabIndex = 48
        Me.PictureBox15.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox14.Location = New System.Drawing.Point(382, 203)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 12)
        Me.PictureBox14.TabIndex = 47
        Me.PictureBox14.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox13.Location = New System.Drawing.Point(382, 233)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 13)
        Me.PictureBox13.TabIndex = 46
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox12.Location = New System.Drawing.Point(382, 264)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(24, 12)
        Me.PictureBox12.TabIndex = 45
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox11.Location = New System.Drawing.Point(99, 264)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(23, 12)
        Me.PictureBox11.TabIndex = 44
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Location = New System.Drawing.Point(99, 233)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(23, 13)
        Me.PictureBox10.TabIndex = 43
        Me.PictureBox10.TabStop = False
        '
        'rctEnable
        '
        Me.rctEnable.BackColor = System.Drawing.Color.Red
        Me.rctEnable.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rctEnable.Location = New System.Drawing.Point(99, 203)
        Me.rctEnable.Name = "rctEnable"
        Me.rctEnable.Size = New System.Drawing.Size(23, 12)
        Me.rctEnable.TabIndex = 42
        Me.rctEnable.TabStop = False
        '
        'rctnSleep
        '
        Me.rctnSleep.BackColor = System.Drawing.Color.LimeGreen
        Me.rctnSleep.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rctnSleep.Location = New System.Drawing.Point(99, 173)
        Me.rctnSleep.Name = "rctnSleep"
        Me.rctnSleep.Size = New System.Drawing.Size(23, 12)
        Me.rctnSleep.TabIndex = 41
        Me.rctnSleep.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Location = New System.Drawing.Point(99, 142)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(23, 13)
        Me.PictureBox7.TabIndex = 40
        Me.PictureBox7.TabStop = False
        '
        'rctPhase
        '
        Me.rctPhase.BackColor = System.Drawing.Color.Red
        Me.rctPhase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rctPhase.Location = New System.Drawing.Point(99, 112)
        Me.rctPhase.Name = "rctPhase"
        Me.rctPhase.Size = New System.Drawing.Size(23, 12)
        Me.rctPhase.TabIndex = 39
        Me.rctPhase.TabStop = False
        '
        'rctMode1
        '
        Me.rctMode1.BackColor = System.Drawing.Color.Red
        Me.rctMode1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rctMode1.Location = New System.Drawing.Point(99, 82)
        Me.rctMode1.Name = "rctMode1"
        Me.rctMode1.Size = New System.Drawing.Size(23, 12)
        Me.rctMode1.TabIndex = 38
        Me.rctMode1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Location = New System.Drawing.Point(99, 51)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(23, 13)
        Me.PictureBox4.TabIndex = 37
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.DRV8801
        Me.PictureBox3.Location = New System.Drawing.Point(24, 26)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(467, 270)
        Me.PictureBox3.TabIndex = 36
        Me.PictureBox3.TabStop = False
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape16, Me.RectangleShape15, Me.RectangleShape14})
        Me.ShapeContainer2.Size = New System.Drawing.Size(506, 324)
        Me.ShapeContainer2.TabIndex = 53
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape16
        '
        Me.RectangleShape16.FillColor = System.Drawing.SystemColors.ControlDarkDark
        Me.RectangleShape16.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape16.Location = New System.Drawing.Point(113, 149)
        Me.RectangleShape16.Name = "RectangleShape16"
        Me.RectangleShape16.Size = New System.Drawing.Size(34, 13)
        '
        'RectangleShape15
        '
        Me.RectangleShape15.FillColor = System.Drawing.Color.Red
        Me.RectangleShape15.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape15.Location = New System.Drawing.Point(235, 149)
        Me.RectangleShape15.Name = "RectangleShape15"
        Me.RectangleShape15.Size = New System.Drawing.Size(34, 13)
        '
        'RectangleShape14
        '
        Me.RectangleShape14.FillColor = System.Drawing.Color.LimeGreen
        Me.RectangleShape14.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape14.Location = New System.Drawing.Point(359, 149)
        Me.RectangleShape14.Name = "RectangleShape14"
        Me.RectangleShape14.Size = New System.Drawing.Size(34, 13)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.btnENABLE)
        Me.GroupBox2.Location = New System.Drawing.Point(544, 125)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(244, 169)
        Me.GroupBox2.TabIndex = 54
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Motor Controls"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rdSlow)
        Me.Panel3.Controls.Add(Me.rdFast)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(141, 80)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(84, 58)
        Me.Panel3.TabIndex = 12
        '
        'rdSlow
        '
        Me.rdSlow.AutoSize = True
        Me.rdSlow.Location = New System.Drawing.Point(4, 38)
        Me.rdSlow.Name = "rdSlow"
        Me.rdSlow.Size = New System.Drawing.Size(48, 17)
        Me.rdSlow.TabIndex = 12
        Me.rdSlow.Text = "Slow"
        Me.rdSlow.UseVisualStyleBackColor = True
        '
        'rdFast
        '
        Me.rdFast.AutoSize = True
        Me.rdFast.Checked = True
        Me.rdFast.Location = New System.Drawing.Point(4, 19)
        Me.rdFast.Name = "rdFast"
        Me.rdFast.Size = New System.Drawing.Size(45, 17)
        Me.rdFast.TabIndex = 11
        Me.rdFast.TabStop = True
        Me.rdFast.Text = "Fast"
        Me.rdFast.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Decay Control"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.rdForward)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.rdReverse)
        Me.Panel2.Location = New System.Drawing.Point(16, 80)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(124, 58)
        Me.Panel2.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Motor Direction"
        '
        'rdForward
        '
        Me.rdForward.AutoSize = True
        Me.rdForward.Location = New System.Drawing.Point(6, 18)
        Me.rdForward.Name = "rdForward"
        Me.rdForward.Size = New System.Drawing.Size(63, 17)
        Me.rdForward.TabIndex = 1
        Me.rdForward.Text = "Forward"
        Me.rdForward.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.radClockwise)
        Me.Panel1.Controls.Add(Me.radCounterClockwise)
        Me.Panel1.Location = New System.Drawing.Point(123, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(87, 58)
        Me.Panel1.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Motor Direction"
        '
        'radClockwise
        '
        Me.radClockwise.AutoSize = True
        Me.radClockwise.Checked = True
        Me.radClockwise.Location = New System.Drawing.Point(6, 18)
        Me.radClockwise.Name = "radClockwise"
        Me.radClockwise.Size = New System.Drawing.Size(73, 17)
        Me.radClockwise.TabIndex = 1
        Me.radClockwise.TabStop = True
        Me.radClockwise.Text = "Clockwise"
        Me.radClockwise.UseVisualStyleBackColor = True
        '
        'radCounterClockwise
        '
        Me.radCounterClockwise.AutoSize = True
        Me.radCounterClockwise.Location = New System.Drawing.Point(6, 38)
        Me.radCounterClockwise.Name = "radCounterClockwise"
        Me.radCounterClockwise.Size = New System.Drawing.Size(113, 17)
        Me.radCounterClockwise.TabIndex = 0
        Me.radCounterClockwise.Text = "Counter Clockwise"
        Me.radCounterClockwise.UseVisualStyleBackColor = True
        '
        'rdReverse
        '
        Me.rdReverse.AutoSize = True
        Me.rdReverse.Checked = True
        Me.rdReverse.Location = New System.Drawing.Point(6, 38)
        Me.rdReverse.Name = "rdReverse"
        Me.rdReverse.Size = New System.Drawing.Size(65, 17)
        Me.rdReverse.TabIndex = 0
        Me.rdReverse.TabStop = True
        Me.rdReverse.Text = "Reverse"
        Me.rdReverse.UseVisualStyleBackColor = True
        '
        'btnENABLE
        '
        Me.btnENABLE.Location = New System.Drawing.Point(80, 31)
        Me.btnENABLE.Name = "btnENABLE"
        Me.btnENABLE.Size = New System.Drawing.Size(90, 29)
        Me.btnENABLE.TabIndex = 9
        Me.btnENABLE.Text = "Enable Motor"
        Me.btnENABLE.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblPWMphase)
        Me.GroupBox3.Controls.Add(Me.lblPWMenable)
        Me.GroupBox3.Controls.Add(Me.btnPWMphase)
        Me.GroupBox3.Controls.Add(Me.btnPWMenable)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.numPWMphase)
        Me.GroupBox3.Controls.Add(Me.numPWMenable)
        Me.GroupBox3.Location = New System.Drawing.Point(544, 300)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(244, 168)
        Me.GroupBox3.TabIndex = 55
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PWM"
        '
        'lblPWMphase
        '
        Me.lblPWMphase.AutoSize = True
        Me.lblPWMphase.Location = New System.Drawing.Point(106, 137)
        Me.lblPWMphase.Name = "lblPWMphase"
        Me.lblPWMphase.Size = New System.Drawing.Size(75, 13)
        Me.lblPWMphase.TabIndex = 11
        Me.lblPWMphase.Text = "0% Duty Cycle"
        '
        'lblPWMenable
        '
        Me.lblPWMenable.AutoSize = True
        Me.lblPWMenable.Location = New System.Drawing.Point(103, 67)
        Me.lblPWMenable.Name = "lblPWMenable"
        Me.lblPWMenable.Size = New System.Drawing.Size(75, 13)
        Me.lblPWMenable.TabIndex = 10
        Me.lblPWMenable.Text = "0% Duty Cycle"
        '
        'btnPWMphase
        '
        Me.btnPWMphase.Location = New System.Drawing.Point(6, 132)
        Me.btnPWMphase.Name = "btnPWMphase"
        Me.btnPWMphase.Size = New System.Drawing.Size(75, 23)
        Me.btnPWMphase.TabIndex = 9
        Me.btnPWMphase.Text = "Enable"
        Me.btnPWMphase.UseVisualStyleBackColor = True
        '
        'btnPWMenable
        '
        Me.btnPWMenable.Location = New System.Drawing.Point(9, 62)
        Me.btnPWMenable.Name = "btnPWMenable"
        Me.btnPWMenable.Size = New System.Drawing.Size(75, 23)
        Me.btnPWMenable.TabIndex = 8
        Me.btnPWMenable.Text = "Disable"
        Me.btnPWMenable.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Phase"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Enable"
        '
        'numPWMphase
        '
        Me.numPWMphase.Enabled = False
        Me.numPWMphase.LargeChange = 100
        Me.numPWMphase.Location = New System.Drawing.Point(46, 94)
        Me.numPWMphase.Maximum = 255
        Me.numPWMphase.Name = "numPWMphase"
        Me.numPWMphase.Size = New System.Drawing.Size(180, 45)
        Me.numPWMphase.TabIndex = 5
        Me.numPWMphase.TickFrequency = 10
        '
        'numPWMenable
        '
        Me.numPWMenable.LargeChange = 100
        Me.numPWMenable.Location = New System.Drawing.Point(46, 24)
        Me.numPWMenable.Maximum = 255
        Me.numPWMenable.Name = "numPWMenable"
        Me.numPWMenable.Size = New System.Drawing.Size(180, 45)
        Me.numPWMenable.TabIndex = 4
        Me.numPWMenable.TickFrequency = 10
        '
        'grpBoxDebug
        '
        Me.grpBoxDebug.BackColor = System.Drawing.Color.Transparent
        Me.grpBoxDebug.Controls.Add(Me.btnDebugSend)
        Me.grpBoxDebug.Controls.Add(Me.txtByte1)
        Me.grpBoxDebug.Controls.Add(Me.txtByte4)
        Me.grpBoxDebug.Controls.Add(Me.txtByte2)
        Me.grpBoxDebug.Controls.Add(Me.txtByte3)
        Me.grpBoxDebug.Controls.Add(Me.txtByte0)
        Me.grpBoxDebug.Location = New System.Drawing.Point(547, 57)
        Me.grpBoxDebug.Name = "grpBoxDebug"
        Me.grpBoxDebug.Size = New System.Drawing.Size(266, 47)
        Me.grpBoxDebug.TabIndex = 64
        Me.grpBoxDebug.TabStop = False
        Me.grpBoxDebug.Text = "Debug"
        Me.grpBoxDebug.Visible = False
        '
        'btnDebugSend
        '
        Me.btnDebugSend.Location = New System.Drawing.Point(164, 14)
        Me.btnDebugSend.Name = "btnDebugSend"
        Me.btnDebugSend.Size = New System.Drawing.Size(85, 24)
        Me.btnDebugSend.TabIndex = 5
        Me.btnDebugSend.Text = "Send"
        Me.btnDebugSend.UseVisualStyleBackColor = True
        '
        'txtByte1
        '
        Me.txtByte1.Location = New System.Drawing.Point(47, 16)
        Me.txtByte1.Name = "txtByte1"
        Me.txtByte1.Size = New System.Drawing.Size(21, 20)
        Me.txtByte1.TabIndex = 4
        Me.txtByte1.Text = "0"
        '
        'txtByte4
        '
        Me.txtByte4.Location = New System.Drawing.Point(128, 16)
        Me.txtByte4.Name = "txtByte4"
        Me.txtByte4.Size = New System.Drawing.Size(21, 20)
        Me.txtByte4.TabIndex = 3
        Me.txtByte4.Text = "0"
        '
        'txtByte2
        '
        Me.txtByte2.Location = New System.Drawing.Point(74, 16)
        Me.txtByte2.Name = "txtByte2"
        Me.txtByte2.Size = New System.Drawing.Size(21, 20)
        Me.txtByte2.TabIndex = 2
        Me.txtByte2.Text = "0"
        '
        'txtByte3
        '
        Me.txtByte3.Location = New System.Drawing.Point(101, 16)
        Me.txtByte3.Name = "txtByte3"
        Me.txtByte3.Size = New System.Drawing.Size(21, 20)
        Me.txtByte3.TabIndex = 1
        Me.txtByte3.Text = "0"
        '
        'txtByte0
        '
        Me.txtByte0.Location = New System.Drawing.Point(20, 16)
        Me.txtByte0.Name = "txtByte0"
        Me.txtByte0.Size = New System.Drawing.Size(21, 20)
        Me.txtByte0.TabIndex = 0
        Me.txtByte0.Text = "0"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stsComAck, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 476)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(813, 22)
        Me.StatusStrip1.TabIndex = 65
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'stsComAck
        '
        Me.stsComAck.Name = "stsComAck"
        Me.stsComAck.Size = New System.Drawing.Size(24, 17)
        Me.stsComAck.Text = " - - "
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(101, 17)
        Me.ToolStripStatusLabel1.Text = "Release - July 2011"
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'Timer3
        '
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ConnectToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(813, 24)
        Me.MenuStrip2.TabIndex = 66
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DRV880001ToolStripMenuItem, Me.DRV8801ToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.ToolStripMenuItem1.Text = "Schematics"
        '
        'DRV880001ToolStripMenuItem
        '
        Me.DRV880001ToolStripMenuItem.Name = "DRV880001ToolStripMenuItem"
        Me.DRV880001ToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.DRV880001ToolStripMenuItem.Text = "DRV8800"
        '
        'DRV8801ToolStripMenuItem
        '
        Me.DRV8801ToolStripMenuItem.Name = "DRV8801ToolStripMenuItem"
        Me.DRV8801ToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.DRV8801ToolStripMenuItem.Text = "DRV8801"
        '
        'ConnectToolStripMenuItem
        '
        Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
        Me.ConnectToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ConnectToolStripMenuItem.Text = "Connect"
        '
        'cmbComPorts
        '
        Me.cmbComPorts.FormattingEnabled = True
        Me.cmbComPorts.Location = New System.Drawing.Point(161, 2)
        Me.cmbComPorts.Name = "cmbComPorts"
        Me.cmbComPorts.Size = New System.Drawing.Size(121, 21)
        Me.cmbComPorts.TabIndex = 67
        '
        'SerialPort
        '
        Me.SerialPort.ReadTimeout = 100
        Me.SerialPort.WriteTimeout = 100
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Location = New System.Drawing.Point(19, 36)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(10, 11)
        Me.PictureBox5.TabIndex = 64
        Me.PictureBox5.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.CalteZaLogo
        Me.PictureBox1.Location = New System.Drawing.Point(1, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(217, 61)
        Me.PictureBox1.TabIndex = 33
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ControlText
        Me.PictureBox2.Location = New System.Drawing.Point(0, 24)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(221, 80)
        Me.PictureBox2.TabIndex = 31
        Me.PictureBox2.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(162, 311)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 13)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Control Pin (Open)"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Orange
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(130, 312)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 12)
        Me.PictureBox6.TabIndex = 64
        Me.PictureBox6.TabStop = False
        '
        'DRV8801EVM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 498)
        Me.Controls.Add(Me.cmbComPorts)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.grpBoxDebug)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DRV8801EVM"
        Me.Text = "DRV 8800-01 EVM"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rctMode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rctEnable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rctnSleep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rctPhase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rctMode1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.numPWMphase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPWMenable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBoxDebug.ResumeLayout(False)
        Me.grpBoxDebug.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents rctMode1 As System.Windows.Forms.PictureBox
    Friend WithEvents rctPhase As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents rctnSleep As System.Windows.Forms.PictureBox
    Friend WithEvents rctEnable As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents rctMode2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape16 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape14 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnENABLE As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents radClockwise As System.Windows.Forms.RadioButton
    Friend WithEvents radCounterClockwise As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents numPWMphase As System.Windows.Forms.TrackBar
    Friend WithEvents numPWMenable As System.Windows.Forms.TrackBar
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rdForward As System.Windows.Forms.RadioButton
    Friend WithEvents rdReverse As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents rdSlow As System.Windows.Forms.RadioButton
    Friend WithEvents rdFast As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnPWMphase As System.Windows.Forms.Button
    Friend WithEvents btnPWMenable As System.Windows.Forms.Button
    Friend WithEvents grpBoxDebug As System.Windows.Forms.GroupBox
    Friend WithEvents btnDebugSend As System.Windows.Forms.Button
    Friend WithEvents txtByte1 As System.Windows.Forms.TextBox
    Friend WithEvents txtByte4 As System.Windows.Forms.TextBox
    Friend WithEvents txtByte2 As System.Windows.Forms.TextBox
    Friend WithEvents txtByte3 As System.Windows.Forms.TextBox
    Friend WithEvents txtByte0 As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents stsComAck As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmbComPorts As System.Windows.Forms.ComboBox
    Friend WithEvents SerialPort As System.IO.Ports.SerialPort
    Friend WithEvents lblPWMenable As System.Windows.Forms.Label
    Friend WithEvents lblPWMphase As System.Windows.Forms.Label
    Friend WithEvents DRV880001ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents DRV8801ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox

End Class
