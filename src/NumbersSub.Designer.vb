<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NumbersSub
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents MainBox As System.Windows.Forms.GroupBox
    Friend WithEvents AnswerBox As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Pic05 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic04 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic03 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic02 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic01 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic06 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic07 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic08 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic09 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic10 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic11 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic12 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic13 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic14 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic15 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic23 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic22 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic21 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic20 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic19 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic18 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic17 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic16 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic30 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic29 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic28 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic27 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic26 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic25 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic24 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mSpeechChar As System.Windows.Forms.MenuItem
    Friend WithEvents mPlay As System.Windows.Forms.MenuItem
    Friend WithEvents mMoveagent As System.Windows.Forms.MenuItem
    Friend WithEvents mCursors As System.Windows.Forms.MenuItem
    Friend WithEvents MainPic As System.Windows.Forms.PictureBox
    Friend WithEvents AddBTN1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents AddBTN2 As System.Windows.Forms.Button
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NumbersSub))
        Me.MainBox = New System.Windows.Forms.GroupBox()
        Me.AxMMControl1 = New AxMCI.AxMMControl()
        Me.AddBTN2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.AddBTN1 = New System.Windows.Forms.Button()
        Me.MainPic = New System.Windows.Forms.PictureBox()
        Me.Pic30 = New System.Windows.Forms.PictureBox()
        Me.Pic29 = New System.Windows.Forms.PictureBox()
        Me.Pic28 = New System.Windows.Forms.PictureBox()
        Me.Pic27 = New System.Windows.Forms.PictureBox()
        Me.Pic26 = New System.Windows.Forms.PictureBox()
        Me.Pic25 = New System.Windows.Forms.PictureBox()
        Me.Pic24 = New System.Windows.Forms.PictureBox()
        Me.Pic23 = New System.Windows.Forms.PictureBox()
        Me.Pic22 = New System.Windows.Forms.PictureBox()
        Me.Pic21 = New System.Windows.Forms.PictureBox()
        Me.Pic20 = New System.Windows.Forms.PictureBox()
        Me.Pic19 = New System.Windows.Forms.PictureBox()
        Me.Pic18 = New System.Windows.Forms.PictureBox()
        Me.Pic17 = New System.Windows.Forms.PictureBox()
        Me.Pic16 = New System.Windows.Forms.PictureBox()
        Me.Pic15 = New System.Windows.Forms.PictureBox()
        Me.Pic14 = New System.Windows.Forms.PictureBox()
        Me.Pic13 = New System.Windows.Forms.PictureBox()
        Me.Pic12 = New System.Windows.Forms.PictureBox()
        Me.Pic11 = New System.Windows.Forms.PictureBox()
        Me.Pic10 = New System.Windows.Forms.PictureBox()
        Me.Pic09 = New System.Windows.Forms.PictureBox()
        Me.Pic08 = New System.Windows.Forms.PictureBox()
        Me.Pic07 = New System.Windows.Forms.PictureBox()
        Me.Pic06 = New System.Windows.Forms.PictureBox()
        Me.Pic05 = New System.Windows.Forms.PictureBox()
        Me.Pic04 = New System.Windows.Forms.PictureBox()
        Me.Pic03 = New System.Windows.Forms.PictureBox()
        Me.Pic02 = New System.Windows.Forms.PictureBox()
        Me.Pic01 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.AnswerBox = New System.Windows.Forms.GroupBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mSpeechChar = New System.Windows.Forms.MenuItem()
        Me.mMoveagent = New System.Windows.Forms.MenuItem()
        Me.mCursors = New System.Windows.Forms.MenuItem()
        Me.mPlay = New System.Windows.Forms.MenuItem()
        Me.MnuHelp = New System.Windows.Forms.MenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.MainBox.SuspendLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainBox
        '
        Me.MainBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainBox.Controls.Add(Me.AxMMControl1)
        Me.MainBox.Controls.Add(Me.AddBTN2)
        Me.MainBox.Controls.Add(Me.Button4)
        Me.MainBox.Controls.Add(Me.AddBTN1)
        Me.MainBox.Controls.Add(Me.MainPic)
        Me.MainBox.Controls.Add(Me.Pic30)
        Me.MainBox.Controls.Add(Me.Pic29)
        Me.MainBox.Controls.Add(Me.Pic28)
        Me.MainBox.Controls.Add(Me.Pic27)
        Me.MainBox.Controls.Add(Me.Pic26)
        Me.MainBox.Controls.Add(Me.Pic25)
        Me.MainBox.Controls.Add(Me.Pic24)
        Me.MainBox.Controls.Add(Me.Pic23)
        Me.MainBox.Controls.Add(Me.Pic22)
        Me.MainBox.Controls.Add(Me.Pic21)
        Me.MainBox.Controls.Add(Me.Pic20)
        Me.MainBox.Controls.Add(Me.Pic19)
        Me.MainBox.Controls.Add(Me.Pic18)
        Me.MainBox.Controls.Add(Me.Pic17)
        Me.MainBox.Controls.Add(Me.Pic16)
        Me.MainBox.Controls.Add(Me.Pic15)
        Me.MainBox.Controls.Add(Me.Pic14)
        Me.MainBox.Controls.Add(Me.Pic13)
        Me.MainBox.Controls.Add(Me.Pic12)
        Me.MainBox.Controls.Add(Me.Pic11)
        Me.MainBox.Controls.Add(Me.Pic10)
        Me.MainBox.Controls.Add(Me.Pic09)
        Me.MainBox.Controls.Add(Me.Pic08)
        Me.MainBox.Controls.Add(Me.Pic07)
        Me.MainBox.Controls.Add(Me.Pic06)
        Me.MainBox.Controls.Add(Me.Pic05)
        Me.MainBox.Controls.Add(Me.Pic04)
        Me.MainBox.Controls.Add(Me.Pic03)
        Me.MainBox.Controls.Add(Me.Pic02)
        Me.MainBox.Controls.Add(Me.Pic01)
        Me.MainBox.Controls.Add(Me.Button3)
        Me.MainBox.Controls.Add(Me.Button2)
        Me.MainBox.Controls.Add(Me.AnswerBox)
        Me.MainBox.Location = New System.Drawing.Point(24, 39)
        Me.MainBox.Name = "MainBox"
        Me.MainBox.Size = New System.Drawing.Size(750, 510)
        Me.MainBox.TabIndex = 0
        Me.MainBox.TabStop = False
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(536, 448)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 32)
        Me.AxMMControl1.TabIndex = 46
        Me.AxMMControl1.Visible = False
        '
        'AddBTN2
        '
        Me.AddBTN2.BackColor = System.Drawing.Color.Silver
        Me.AddBTN2.Location = New System.Drawing.Point(56, 312)
        Me.AddBTN2.Name = "AddBTN2"
        Me.AddBTN2.Size = New System.Drawing.Size(32, 32)
        Me.AddBTN2.TabIndex = 45
        Me.AddBTN2.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(72, 240)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(24, 24)
        Me.Button4.TabIndex = 44
        Me.Button4.UseVisualStyleBackColor = False
        '
        'AddBTN1
        '
        Me.AddBTN1.BackColor = System.Drawing.Color.Silver
        Me.AddBTN1.Location = New System.Drawing.Point(56, 56)
        Me.AddBTN1.Name = "AddBTN1"
        Me.AddBTN1.Size = New System.Drawing.Size(32, 32)
        Me.AddBTN1.TabIndex = 43
        Me.AddBTN1.UseVisualStyleBackColor = False
        '
        'MainPic
        '
        Me.MainPic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainPic.Location = New System.Drawing.Point(40, 32)
        Me.MainPic.Name = "MainPic"
        Me.MainPic.Size = New System.Drawing.Size(472, 472)
        Me.MainPic.TabIndex = 42
        Me.MainPic.TabStop = False
        '
        'Pic30
        '
        Me.Pic30.BackgroundImage = CType(resources.GetObject("Pic30.BackgroundImage"), System.Drawing.Image)
        Me.Pic30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic30.Location = New System.Drawing.Point(688, 280)
        Me.Pic30.Name = "Pic30"
        Me.Pic30.Size = New System.Drawing.Size(32, 32)
        Me.Pic30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic30.TabIndex = 37
        Me.Pic30.TabStop = False
        Me.Pic30.Visible = False
        '
        'Pic29
        '
        Me.Pic29.BackgroundImage = CType(resources.GetObject("Pic29.BackgroundImage"), System.Drawing.Image)
        Me.Pic29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic29.Location = New System.Drawing.Point(656, 280)
        Me.Pic29.Name = "Pic29"
        Me.Pic29.Size = New System.Drawing.Size(32, 32)
        Me.Pic29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic29.TabIndex = 36
        Me.Pic29.TabStop = False
        Me.Pic29.Visible = False
        '
        'Pic28
        '
        Me.Pic28.BackgroundImage = CType(resources.GetObject("Pic28.BackgroundImage"), System.Drawing.Image)
        Me.Pic28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic28.Location = New System.Drawing.Point(624, 280)
        Me.Pic28.Name = "Pic28"
        Me.Pic28.Size = New System.Drawing.Size(32, 32)
        Me.Pic28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic28.TabIndex = 35
        Me.Pic28.TabStop = False
        Me.Pic28.Visible = False
        '
        'Pic27
        '
        Me.Pic27.BackgroundImage = CType(resources.GetObject("Pic27.BackgroundImage"), System.Drawing.Image)
        Me.Pic27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic27.Location = New System.Drawing.Point(592, 280)
        Me.Pic27.Name = "Pic27"
        Me.Pic27.Size = New System.Drawing.Size(32, 32)
        Me.Pic27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic27.TabIndex = 34
        Me.Pic27.TabStop = False
        Me.Pic27.Visible = False
        '
        'Pic26
        '
        Me.Pic26.BackgroundImage = CType(resources.GetObject("Pic26.BackgroundImage"), System.Drawing.Image)
        Me.Pic26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic26.Location = New System.Drawing.Point(560, 280)
        Me.Pic26.Name = "Pic26"
        Me.Pic26.Size = New System.Drawing.Size(32, 32)
        Me.Pic26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic26.TabIndex = 33
        Me.Pic26.TabStop = False
        Me.Pic26.Visible = False
        '
        'Pic25
        '
        Me.Pic25.BackgroundImage = CType(resources.GetObject("Pic25.BackgroundImage"), System.Drawing.Image)
        Me.Pic25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic25.Location = New System.Drawing.Point(528, 280)
        Me.Pic25.Name = "Pic25"
        Me.Pic25.Size = New System.Drawing.Size(32, 32)
        Me.Pic25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic25.TabIndex = 32
        Me.Pic25.TabStop = False
        Me.Pic25.Visible = False
        '
        'Pic24
        '
        Me.Pic24.BackgroundImage = CType(resources.GetObject("Pic24.BackgroundImage"), System.Drawing.Image)
        Me.Pic24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic24.Location = New System.Drawing.Point(592, 240)
        Me.Pic24.Name = "Pic24"
        Me.Pic24.Size = New System.Drawing.Size(32, 32)
        Me.Pic24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic24.TabIndex = 31
        Me.Pic24.TabStop = False
        Me.Pic24.Visible = False
        '
        'Pic23
        '
        Me.Pic23.BackgroundImage = CType(resources.GetObject("Pic23.BackgroundImage"), System.Drawing.Image)
        Me.Pic23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic23.Location = New System.Drawing.Point(560, 240)
        Me.Pic23.Name = "Pic23"
        Me.Pic23.Size = New System.Drawing.Size(32, 32)
        Me.Pic23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic23.TabIndex = 30
        Me.Pic23.TabStop = False
        Me.Pic23.Visible = False
        '
        'Pic22
        '
        Me.Pic22.BackgroundImage = CType(resources.GetObject("Pic22.BackgroundImage"), System.Drawing.Image)
        Me.Pic22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic22.Location = New System.Drawing.Point(528, 240)
        Me.Pic22.Name = "Pic22"
        Me.Pic22.Size = New System.Drawing.Size(32, 32)
        Me.Pic22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic22.TabIndex = 29
        Me.Pic22.TabStop = False
        Me.Pic22.Visible = False
        '
        'Pic21
        '
        Me.Pic21.BackgroundImage = CType(resources.GetObject("Pic21.BackgroundImage"), System.Drawing.Image)
        Me.Pic21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic21.Location = New System.Drawing.Point(704, 344)
        Me.Pic21.Name = "Pic21"
        Me.Pic21.Size = New System.Drawing.Size(32, 32)
        Me.Pic21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic21.TabIndex = 28
        Me.Pic21.TabStop = False
        Me.Pic21.Visible = False
        '
        'Pic20
        '
        Me.Pic20.BackgroundImage = CType(resources.GetObject("Pic20.BackgroundImage"), System.Drawing.Image)
        Me.Pic20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic20.Location = New System.Drawing.Point(672, 344)
        Me.Pic20.Name = "Pic20"
        Me.Pic20.Size = New System.Drawing.Size(32, 32)
        Me.Pic20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic20.TabIndex = 27
        Me.Pic20.TabStop = False
        Me.Pic20.Visible = False
        '
        'Pic19
        '
        Me.Pic19.BackgroundImage = CType(resources.GetObject("Pic19.BackgroundImage"), System.Drawing.Image)
        Me.Pic19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic19.Location = New System.Drawing.Point(640, 344)
        Me.Pic19.Name = "Pic19"
        Me.Pic19.Size = New System.Drawing.Size(32, 32)
        Me.Pic19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic19.TabIndex = 26
        Me.Pic19.TabStop = False
        Me.Pic19.Visible = False
        '
        'Pic18
        '
        Me.Pic18.BackgroundImage = CType(resources.GetObject("Pic18.BackgroundImage"), System.Drawing.Image)
        Me.Pic18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic18.Location = New System.Drawing.Point(608, 344)
        Me.Pic18.Name = "Pic18"
        Me.Pic18.Size = New System.Drawing.Size(32, 32)
        Me.Pic18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic18.TabIndex = 25
        Me.Pic18.TabStop = False
        Me.Pic18.Visible = False
        '
        'Pic17
        '
        Me.Pic17.BackgroundImage = CType(resources.GetObject("Pic17.BackgroundImage"), System.Drawing.Image)
        Me.Pic17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic17.Location = New System.Drawing.Point(576, 344)
        Me.Pic17.Name = "Pic17"
        Me.Pic17.Size = New System.Drawing.Size(32, 32)
        Me.Pic17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic17.TabIndex = 24
        Me.Pic17.TabStop = False
        Me.Pic17.Visible = False
        '
        'Pic16
        '
        Me.Pic16.BackgroundImage = CType(resources.GetObject("Pic16.BackgroundImage"), System.Drawing.Image)
        Me.Pic16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic16.Location = New System.Drawing.Point(544, 344)
        Me.Pic16.Name = "Pic16"
        Me.Pic16.Size = New System.Drawing.Size(32, 32)
        Me.Pic16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic16.TabIndex = 23
        Me.Pic16.TabStop = False
        Me.Pic16.Visible = False
        '
        'Pic15
        '
        Me.Pic15.BackgroundImage = CType(resources.GetObject("Pic15.BackgroundImage"), System.Drawing.Image)
        Me.Pic15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic15.Location = New System.Drawing.Point(616, 160)
        Me.Pic15.Name = "Pic15"
        Me.Pic15.Size = New System.Drawing.Size(32, 32)
        Me.Pic15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic15.TabIndex = 22
        Me.Pic15.TabStop = False
        Me.Pic15.Visible = False
        '
        'Pic14
        '
        Me.Pic14.BackgroundImage = CType(resources.GetObject("Pic14.BackgroundImage"), System.Drawing.Image)
        Me.Pic14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic14.Location = New System.Drawing.Point(584, 160)
        Me.Pic14.Name = "Pic14"
        Me.Pic14.Size = New System.Drawing.Size(32, 32)
        Me.Pic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic14.TabIndex = 21
        Me.Pic14.TabStop = False
        Me.Pic14.Visible = False
        '
        'Pic13
        '
        Me.Pic13.BackgroundImage = CType(resources.GetObject("Pic13.BackgroundImage"), System.Drawing.Image)
        Me.Pic13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic13.Location = New System.Drawing.Point(552, 160)
        Me.Pic13.Name = "Pic13"
        Me.Pic13.Size = New System.Drawing.Size(32, 32)
        Me.Pic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic13.TabIndex = 20
        Me.Pic13.TabStop = False
        Me.Pic13.Visible = False
        '
        'Pic12
        '
        Me.Pic12.BackgroundImage = CType(resources.GetObject("Pic12.BackgroundImage"), System.Drawing.Image)
        Me.Pic12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic12.Location = New System.Drawing.Point(520, 160)
        Me.Pic12.Name = "Pic12"
        Me.Pic12.Size = New System.Drawing.Size(32, 32)
        Me.Pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic12.TabIndex = 19
        Me.Pic12.TabStop = False
        Me.Pic12.Visible = False
        '
        'Pic11
        '
        Me.Pic11.BackgroundImage = CType(resources.GetObject("Pic11.BackgroundImage"), System.Drawing.Image)
        Me.Pic11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic11.Location = New System.Drawing.Point(648, 200)
        Me.Pic11.Name = "Pic11"
        Me.Pic11.Size = New System.Drawing.Size(32, 32)
        Me.Pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic11.TabIndex = 18
        Me.Pic11.TabStop = False
        Me.Pic11.Visible = False
        '
        'Pic10
        '
        Me.Pic10.BackgroundImage = CType(resources.GetObject("Pic10.BackgroundImage"), System.Drawing.Image)
        Me.Pic10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic10.Location = New System.Drawing.Point(616, 200)
        Me.Pic10.Name = "Pic10"
        Me.Pic10.Size = New System.Drawing.Size(32, 32)
        Me.Pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic10.TabIndex = 17
        Me.Pic10.TabStop = False
        Me.Pic10.Visible = False
        '
        'Pic09
        '
        Me.Pic09.BackgroundImage = CType(resources.GetObject("Pic09.BackgroundImage"), System.Drawing.Image)
        Me.Pic09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic09.Location = New System.Drawing.Point(584, 200)
        Me.Pic09.Name = "Pic09"
        Me.Pic09.Size = New System.Drawing.Size(32, 32)
        Me.Pic09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic09.TabIndex = 16
        Me.Pic09.TabStop = False
        Me.Pic09.Visible = False
        '
        'Pic08
        '
        Me.Pic08.BackgroundImage = CType(resources.GetObject("Pic08.BackgroundImage"), System.Drawing.Image)
        Me.Pic08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic08.Location = New System.Drawing.Point(552, 200)
        Me.Pic08.Name = "Pic08"
        Me.Pic08.Size = New System.Drawing.Size(32, 32)
        Me.Pic08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic08.TabIndex = 15
        Me.Pic08.TabStop = False
        Me.Pic08.Visible = False
        '
        'Pic07
        '
        Me.Pic07.BackgroundImage = CType(resources.GetObject("Pic07.BackgroundImage"), System.Drawing.Image)
        Me.Pic07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic07.Location = New System.Drawing.Point(520, 200)
        Me.Pic07.Name = "Pic07"
        Me.Pic07.Size = New System.Drawing.Size(32, 32)
        Me.Pic07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic07.TabIndex = 14
        Me.Pic07.TabStop = False
        Me.Pic07.Visible = False
        '
        'Pic06
        '
        Me.Pic06.BackgroundImage = CType(resources.GetObject("Pic06.BackgroundImage"), System.Drawing.Image)
        Me.Pic06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic06.Location = New System.Drawing.Point(704, 384)
        Me.Pic06.Name = "Pic06"
        Me.Pic06.Size = New System.Drawing.Size(32, 32)
        Me.Pic06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic06.TabIndex = 13
        Me.Pic06.TabStop = False
        Me.Pic06.Visible = False
        '
        'Pic05
        '
        Me.Pic05.BackgroundImage = CType(resources.GetObject("Pic05.BackgroundImage"), System.Drawing.Image)
        Me.Pic05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic05.Location = New System.Drawing.Point(672, 384)
        Me.Pic05.Name = "Pic05"
        Me.Pic05.Size = New System.Drawing.Size(32, 32)
        Me.Pic05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic05.TabIndex = 12
        Me.Pic05.TabStop = False
        Me.Pic05.Visible = False
        '
        'Pic04
        '
        Me.Pic04.BackgroundImage = CType(resources.GetObject("Pic04.BackgroundImage"), System.Drawing.Image)
        Me.Pic04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic04.Location = New System.Drawing.Point(640, 384)
        Me.Pic04.Name = "Pic04"
        Me.Pic04.Size = New System.Drawing.Size(32, 32)
        Me.Pic04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic04.TabIndex = 11
        Me.Pic04.TabStop = False
        Me.Pic04.Visible = False
        '
        'Pic03
        '
        Me.Pic03.BackgroundImage = CType(resources.GetObject("Pic03.BackgroundImage"), System.Drawing.Image)
        Me.Pic03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic03.Location = New System.Drawing.Point(608, 384)
        Me.Pic03.Name = "Pic03"
        Me.Pic03.Size = New System.Drawing.Size(32, 32)
        Me.Pic03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic03.TabIndex = 10
        Me.Pic03.TabStop = False
        Me.Pic03.Visible = False
        '
        'Pic02
        '
        Me.Pic02.BackgroundImage = CType(resources.GetObject("Pic02.BackgroundImage"), System.Drawing.Image)
        Me.Pic02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic02.Location = New System.Drawing.Point(576, 384)
        Me.Pic02.Name = "Pic02"
        Me.Pic02.Size = New System.Drawing.Size(32, 32)
        Me.Pic02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic02.TabIndex = 9
        Me.Pic02.TabStop = False
        Me.Pic02.Visible = False
        '
        'Pic01
        '
        Me.Pic01.BackgroundImage = CType(resources.GetObject("Pic01.BackgroundImage"), System.Drawing.Image)
        Me.Pic01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic01.Location = New System.Drawing.Point(544, 384)
        Me.Pic01.Name = "Pic01"
        Me.Pic01.Size = New System.Drawing.Size(32, 32)
        Me.Pic01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic01.TabIndex = 7
        Me.Pic01.TabStop = False
        Me.Pic01.Visible = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LawnGreen
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(632, 64)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 32)
        Me.Button3.TabIndex = 6
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LawnGreen
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(544, 64)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 32)
        Me.Button2.TabIndex = 5
        Me.Button2.UseVisualStyleBackColor = False
        '
        'AnswerBox
        '
        Me.AnswerBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.AnswerBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnswerBox.Location = New System.Drawing.Point(528, 32)
        Me.AnswerBox.Name = "AnswerBox"
        Me.AnswerBox.Size = New System.Drawing.Size(176, 80)
        Me.AnswerBox.TabIndex = 3
        Me.AnswerBox.TabStop = False
        Me.AnswerBox.Text = "Answer Box"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MnuHelp})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mSpeechChar, Me.mMoveagent, Me.mCursors, Me.mPlay})
        Me.MenuItem1.Text = "Setting"
        '
        'mSpeechChar
        '
        Me.mSpeechChar.Index = 0
        Me.mSpeechChar.Text = "Speech Characters"
        '
        'mMoveagent
        '
        Me.mMoveagent.Index = 1
        Me.mMoveagent.Text = "Move characters"
        '
        'mCursors
        '
        Me.mCursors.Index = 2
        Me.mCursors.Text = "Cursors"
        '
        'mPlay
        '
        Me.mPlay.Index = 3
        Me.mPlay.Text = "Play Music - On"
        '
        'MnuHelp
        '
        Me.MnuHelp.Index = 1
        Me.MnuHelp.Text = "Help"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 565)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(800, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(124, 17)
        Me.ToolStripStatusLabel1.Text = "Click on right answer"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(800, 25)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Play and stop the music"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Cursors"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Animation Characters"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Help"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Start again"
        '
        'NumbersSub
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(800, 587)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MainBox)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "NumbersSub"
        Me.Text = "Subtraction"
        Me.MainBox.ResumeLayout(False)
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
