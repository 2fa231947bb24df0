<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MemorySkill
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MemorySkill))
        Me.MainBox = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.AxMMControl1 = New AxMCI.AxMMControl
        Me.Button1 = New System.Windows.Forms.Button
        Me.PicBox = New System.Windows.Forms.GroupBox
        Me.Pic32 = New System.Windows.Forms.PictureBox
        Me.Pic24 = New System.Windows.Forms.PictureBox
        Me.Pic16 = New System.Windows.Forms.PictureBox
        Me.Pic08 = New System.Windows.Forms.PictureBox
        Me.Pic31 = New System.Windows.Forms.PictureBox
        Me.Pic30 = New System.Windows.Forms.PictureBox
        Me.Pic29 = New System.Windows.Forms.PictureBox
        Me.Pic28 = New System.Windows.Forms.PictureBox
        Me.Pic27 = New System.Windows.Forms.PictureBox
        Me.Pic26 = New System.Windows.Forms.PictureBox
        Me.Pic25 = New System.Windows.Forms.PictureBox
        Me.Pic23 = New System.Windows.Forms.PictureBox
        Me.Pic22 = New System.Windows.Forms.PictureBox
        Me.Pic21 = New System.Windows.Forms.PictureBox
        Me.Pic20 = New System.Windows.Forms.PictureBox
        Me.Pic19 = New System.Windows.Forms.PictureBox
        Me.Pic18 = New System.Windows.Forms.PictureBox
        Me.Pic17 = New System.Windows.Forms.PictureBox
        Me.Pic15 = New System.Windows.Forms.PictureBox
        Me.Pic14 = New System.Windows.Forms.PictureBox
        Me.Pic13 = New System.Windows.Forms.PictureBox
        Me.Pic12 = New System.Windows.Forms.PictureBox
        Me.Pic11 = New System.Windows.Forms.PictureBox
        Me.Pic10 = New System.Windows.Forms.PictureBox
        Me.Pic09 = New System.Windows.Forms.PictureBox
        Me.Pic07 = New System.Windows.Forms.PictureBox
        Me.Pic06 = New System.Windows.Forms.PictureBox
        Me.Pic05 = New System.Windows.Forms.PictureBox
        Me.Pic04 = New System.Windows.Forms.PictureBox
        Me.Pic03 = New System.Windows.Forms.PictureBox
        Me.Pic02 = New System.Windows.Forms.PictureBox
        Me.Pic01 = New System.Windows.Forms.PictureBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mSpeechChar = New System.Windows.Forms.MenuItem
        Me.mMoveAgent = New System.Windows.Forms.MenuItem
        Me.mCursor = New System.Windows.Forms.MenuItem
        Me.mPlay = New System.Windows.Forms.MenuItem
        Me.MnuHelp = New System.Windows.Forms.MenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.MainBox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PicBox.SuspendLayout()
        CType(Me.Pic32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic09, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.MainBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainBox.Controls.Add(Me.PictureBox1)
        Me.MainBox.Controls.Add(Me.AxMMControl1)
        Me.MainBox.Controls.Add(Me.Button1)
        Me.MainBox.Controls.Add(Me.PicBox)
        Me.MainBox.Location = New System.Drawing.Point(24, 38)
        Me.MainBox.Name = "MainBox"
        Me.MainBox.Size = New System.Drawing.Size(750, 525)
        Me.MainBox.TabIndex = 0
        Me.MainBox.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(340, 424)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 95)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(21, 419)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 24)
        Me.AxMMControl1.TabIndex = 2
        Me.AxMMControl1.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LawnGreen
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(560, 424)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 24)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Play Again"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PicBox
        '
        Me.PicBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PicBox.Controls.Add(Me.Pic32)
        Me.PicBox.Controls.Add(Me.Pic24)
        Me.PicBox.Controls.Add(Me.Pic16)
        Me.PicBox.Controls.Add(Me.Pic08)
        Me.PicBox.Controls.Add(Me.Pic31)
        Me.PicBox.Controls.Add(Me.Pic30)
        Me.PicBox.Controls.Add(Me.Pic29)
        Me.PicBox.Controls.Add(Me.Pic28)
        Me.PicBox.Controls.Add(Me.Pic27)
        Me.PicBox.Controls.Add(Me.Pic26)
        Me.PicBox.Controls.Add(Me.Pic25)
        Me.PicBox.Controls.Add(Me.Pic23)
        Me.PicBox.Controls.Add(Me.Pic22)
        Me.PicBox.Controls.Add(Me.Pic21)
        Me.PicBox.Controls.Add(Me.Pic20)
        Me.PicBox.Controls.Add(Me.Pic19)
        Me.PicBox.Controls.Add(Me.Pic18)
        Me.PicBox.Controls.Add(Me.Pic17)
        Me.PicBox.Controls.Add(Me.Pic15)
        Me.PicBox.Controls.Add(Me.Pic14)
        Me.PicBox.Controls.Add(Me.Pic13)
        Me.PicBox.Controls.Add(Me.Pic12)
        Me.PicBox.Controls.Add(Me.Pic11)
        Me.PicBox.Controls.Add(Me.Pic10)
        Me.PicBox.Controls.Add(Me.Pic09)
        Me.PicBox.Controls.Add(Me.Pic07)
        Me.PicBox.Controls.Add(Me.Pic06)
        Me.PicBox.Controls.Add(Me.Pic05)
        Me.PicBox.Controls.Add(Me.Pic04)
        Me.PicBox.Controls.Add(Me.Pic03)
        Me.PicBox.Controls.Add(Me.Pic02)
        Me.PicBox.Controls.Add(Me.Pic01)
        Me.PicBox.Location = New System.Drawing.Point(16, 16)
        Me.PicBox.Name = "PicBox"
        Me.PicBox.Size = New System.Drawing.Size(664, 400)
        Me.PicBox.TabIndex = 0
        Me.PicBox.TabStop = False
        '
        'Pic32
        '
        Me.Pic32.BackColor = System.Drawing.Color.White
        Me.Pic32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic32.Location = New System.Drawing.Point(576, 288)
        Me.Pic32.Name = "Pic32"
        Me.Pic32.Size = New System.Drawing.Size(72, 80)
        Me.Pic32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic32.TabIndex = 31
        Me.Pic32.TabStop = False
        '
        'Pic24
        '
        Me.Pic24.BackColor = System.Drawing.Color.White
        Me.Pic24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic24.Location = New System.Drawing.Point(576, 200)
        Me.Pic24.Name = "Pic24"
        Me.Pic24.Size = New System.Drawing.Size(72, 80)
        Me.Pic24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic24.TabIndex = 30
        Me.Pic24.TabStop = False
        '
        'Pic16
        '
        Me.Pic16.BackColor = System.Drawing.Color.White
        Me.Pic16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic16.Location = New System.Drawing.Point(576, 112)
        Me.Pic16.Name = "Pic16"
        Me.Pic16.Size = New System.Drawing.Size(72, 80)
        Me.Pic16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic16.TabIndex = 29
        Me.Pic16.TabStop = False
        '
        'Pic08
        '
        Me.Pic08.BackColor = System.Drawing.Color.White
        Me.Pic08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic08.Location = New System.Drawing.Point(576, 24)
        Me.Pic08.Name = "Pic08"
        Me.Pic08.Size = New System.Drawing.Size(72, 80)
        Me.Pic08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic08.TabIndex = 28
        Me.Pic08.TabStop = False
        '
        'Pic31
        '
        Me.Pic31.BackColor = System.Drawing.Color.White
        Me.Pic31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic31.Location = New System.Drawing.Point(496, 288)
        Me.Pic31.Name = "Pic31"
        Me.Pic31.Size = New System.Drawing.Size(72, 80)
        Me.Pic31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic31.TabIndex = 27
        Me.Pic31.TabStop = False
        '
        'Pic30
        '
        Me.Pic30.BackColor = System.Drawing.Color.White
        Me.Pic30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic30.Location = New System.Drawing.Point(416, 288)
        Me.Pic30.Name = "Pic30"
        Me.Pic30.Size = New System.Drawing.Size(72, 80)
        Me.Pic30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic30.TabIndex = 26
        Me.Pic30.TabStop = False
        '
        'Pic29
        '
        Me.Pic29.BackColor = System.Drawing.Color.White
        Me.Pic29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic29.Location = New System.Drawing.Point(336, 288)
        Me.Pic29.Name = "Pic29"
        Me.Pic29.Size = New System.Drawing.Size(72, 80)
        Me.Pic29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic29.TabIndex = 25
        Me.Pic29.TabStop = False
        '
        'Pic28
        '
        Me.Pic28.BackColor = System.Drawing.Color.White
        Me.Pic28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic28.Location = New System.Drawing.Point(256, 288)
        Me.Pic28.Name = "Pic28"
        Me.Pic28.Size = New System.Drawing.Size(72, 80)
        Me.Pic28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic28.TabIndex = 24
        Me.Pic28.TabStop = False
        '
        'Pic27
        '
        Me.Pic27.BackColor = System.Drawing.Color.White
        Me.Pic27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic27.Location = New System.Drawing.Point(176, 288)
        Me.Pic27.Name = "Pic27"
        Me.Pic27.Size = New System.Drawing.Size(72, 80)
        Me.Pic27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic27.TabIndex = 23
        Me.Pic27.TabStop = False
        '
        'Pic26
        '
        Me.Pic26.BackColor = System.Drawing.Color.White
        Me.Pic26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic26.Location = New System.Drawing.Point(96, 288)
        Me.Pic26.Name = "Pic26"
        Me.Pic26.Size = New System.Drawing.Size(72, 80)
        Me.Pic26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic26.TabIndex = 22
        Me.Pic26.TabStop = False
        '
        'Pic25
        '
        Me.Pic25.BackColor = System.Drawing.Color.White
        Me.Pic25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic25.Location = New System.Drawing.Point(16, 288)
        Me.Pic25.Name = "Pic25"
        Me.Pic25.Size = New System.Drawing.Size(72, 80)
        Me.Pic25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic25.TabIndex = 21
        Me.Pic25.TabStop = False
        '
        'Pic23
        '
        Me.Pic23.BackColor = System.Drawing.Color.White
        Me.Pic23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic23.Location = New System.Drawing.Point(496, 200)
        Me.Pic23.Name = "Pic23"
        Me.Pic23.Size = New System.Drawing.Size(72, 80)
        Me.Pic23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic23.TabIndex = 20
        Me.Pic23.TabStop = False
        '
        'Pic22
        '
        Me.Pic22.BackColor = System.Drawing.Color.White
        Me.Pic22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic22.Location = New System.Drawing.Point(416, 200)
        Me.Pic22.Name = "Pic22"
        Me.Pic22.Size = New System.Drawing.Size(72, 80)
        Me.Pic22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic22.TabIndex = 19
        Me.Pic22.TabStop = False
        '
        'Pic21
        '
        Me.Pic21.BackColor = System.Drawing.Color.White
        Me.Pic21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic21.Location = New System.Drawing.Point(336, 200)
        Me.Pic21.Name = "Pic21"
        Me.Pic21.Size = New System.Drawing.Size(72, 80)
        Me.Pic21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic21.TabIndex = 18
        Me.Pic21.TabStop = False
        '
        'Pic20
        '
        Me.Pic20.BackColor = System.Drawing.Color.White
        Me.Pic20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic20.Location = New System.Drawing.Point(256, 200)
        Me.Pic20.Name = "Pic20"
        Me.Pic20.Size = New System.Drawing.Size(72, 80)
        Me.Pic20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic20.TabIndex = 17
        Me.Pic20.TabStop = False
        '
        'Pic19
        '
        Me.Pic19.BackColor = System.Drawing.Color.White
        Me.Pic19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic19.Location = New System.Drawing.Point(176, 200)
        Me.Pic19.Name = "Pic19"
        Me.Pic19.Size = New System.Drawing.Size(72, 80)
        Me.Pic19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic19.TabIndex = 16
        Me.Pic19.TabStop = False
        '
        'Pic18
        '
        Me.Pic18.BackColor = System.Drawing.Color.White
        Me.Pic18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic18.Location = New System.Drawing.Point(96, 200)
        Me.Pic18.Name = "Pic18"
        Me.Pic18.Size = New System.Drawing.Size(72, 80)
        Me.Pic18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic18.TabIndex = 15
        Me.Pic18.TabStop = False
        '
        'Pic17
        '
        Me.Pic17.BackColor = System.Drawing.Color.White
        Me.Pic17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic17.Location = New System.Drawing.Point(16, 200)
        Me.Pic17.Name = "Pic17"
        Me.Pic17.Size = New System.Drawing.Size(72, 80)
        Me.Pic17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic17.TabIndex = 14
        Me.Pic17.TabStop = False
        '
        'Pic15
        '
        Me.Pic15.BackColor = System.Drawing.Color.White
        Me.Pic15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic15.Location = New System.Drawing.Point(496, 112)
        Me.Pic15.Name = "Pic15"
        Me.Pic15.Size = New System.Drawing.Size(72, 80)
        Me.Pic15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic15.TabIndex = 13
        Me.Pic15.TabStop = False
        '
        'Pic14
        '
        Me.Pic14.BackColor = System.Drawing.Color.White
        Me.Pic14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic14.Location = New System.Drawing.Point(416, 112)
        Me.Pic14.Name = "Pic14"
        Me.Pic14.Size = New System.Drawing.Size(72, 80)
        Me.Pic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic14.TabIndex = 12
        Me.Pic14.TabStop = False
        '
        'Pic13
        '
        Me.Pic13.BackColor = System.Drawing.Color.White
        Me.Pic13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic13.Location = New System.Drawing.Point(336, 112)
        Me.Pic13.Name = "Pic13"
        Me.Pic13.Size = New System.Drawing.Size(72, 80)
        Me.Pic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic13.TabIndex = 11
        Me.Pic13.TabStop = False
        '
        'Pic12
        '
        Me.Pic12.BackColor = System.Drawing.Color.White
        Me.Pic12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic12.Location = New System.Drawing.Point(256, 112)
        Me.Pic12.Name = "Pic12"
        Me.Pic12.Size = New System.Drawing.Size(72, 80)
        Me.Pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic12.TabIndex = 10
        Me.Pic12.TabStop = False
        '
        'Pic11
        '
        Me.Pic11.BackColor = System.Drawing.Color.White
        Me.Pic11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic11.Location = New System.Drawing.Point(176, 112)
        Me.Pic11.Name = "Pic11"
        Me.Pic11.Size = New System.Drawing.Size(72, 80)
        Me.Pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic11.TabIndex = 9
        Me.Pic11.TabStop = False
        '
        'Pic10
        '
        Me.Pic10.BackColor = System.Drawing.Color.White
        Me.Pic10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic10.Location = New System.Drawing.Point(96, 112)
        Me.Pic10.Name = "Pic10"
        Me.Pic10.Size = New System.Drawing.Size(72, 80)
        Me.Pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic10.TabIndex = 8
        Me.Pic10.TabStop = False
        '
        'Pic09
        '
        Me.Pic09.BackColor = System.Drawing.Color.White
        Me.Pic09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic09.Location = New System.Drawing.Point(16, 112)
        Me.Pic09.Name = "Pic09"
        Me.Pic09.Size = New System.Drawing.Size(72, 80)
        Me.Pic09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic09.TabIndex = 7
        Me.Pic09.TabStop = False
        '
        'Pic07
        '
        Me.Pic07.BackColor = System.Drawing.Color.White
        Me.Pic07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic07.Location = New System.Drawing.Point(496, 24)
        Me.Pic07.Name = "Pic07"
        Me.Pic07.Size = New System.Drawing.Size(72, 80)
        Me.Pic07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic07.TabIndex = 6
        Me.Pic07.TabStop = False
        '
        'Pic06
        '
        Me.Pic06.BackColor = System.Drawing.Color.White
        Me.Pic06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic06.Location = New System.Drawing.Point(416, 24)
        Me.Pic06.Name = "Pic06"
        Me.Pic06.Size = New System.Drawing.Size(72, 80)
        Me.Pic06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic06.TabIndex = 5
        Me.Pic06.TabStop = False
        '
        'Pic05
        '
        Me.Pic05.BackColor = System.Drawing.Color.White
        Me.Pic05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic05.Location = New System.Drawing.Point(336, 24)
        Me.Pic05.Name = "Pic05"
        Me.Pic05.Size = New System.Drawing.Size(72, 80)
        Me.Pic05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic05.TabIndex = 4
        Me.Pic05.TabStop = False
        '
        'Pic04
        '
        Me.Pic04.BackColor = System.Drawing.Color.White
        Me.Pic04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic04.Location = New System.Drawing.Point(256, 24)
        Me.Pic04.Name = "Pic04"
        Me.Pic04.Size = New System.Drawing.Size(72, 80)
        Me.Pic04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic04.TabIndex = 3
        Me.Pic04.TabStop = False
        '
        'Pic03
        '
        Me.Pic03.BackColor = System.Drawing.Color.White
        Me.Pic03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic03.Location = New System.Drawing.Point(176, 24)
        Me.Pic03.Name = "Pic03"
        Me.Pic03.Size = New System.Drawing.Size(72, 80)
        Me.Pic03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic03.TabIndex = 2
        Me.Pic03.TabStop = False
        '
        'Pic02
        '
        Me.Pic02.BackColor = System.Drawing.Color.White
        Me.Pic02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic02.Location = New System.Drawing.Point(96, 24)
        Me.Pic02.Name = "Pic02"
        Me.Pic02.Size = New System.Drawing.Size(72, 80)
        Me.Pic02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic02.TabIndex = 1
        Me.Pic02.TabStop = False
        '
        'Pic01
        '
        Me.Pic01.BackColor = System.Drawing.Color.White
        Me.Pic01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic01.Location = New System.Drawing.Point(16, 24)
        Me.Pic01.Name = "Pic01"
        Me.Pic01.Size = New System.Drawing.Size(72, 80)
        Me.Pic01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic01.TabIndex = 0
        Me.Pic01.TabStop = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MnuHelp})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mSpeechChar, Me.mMoveAgent, Me.mCursor, Me.mPlay})
        Me.MenuItem1.Text = "Settings"
        '
        'mSpeechChar
        '
        Me.mSpeechChar.Index = 0
        Me.mSpeechChar.Text = "Speech Characters"
        '
        'mMoveAgent
        '
        Me.mMoveAgent.Index = 1
        Me.mMoveAgent.Text = "Move Characters"
        '
        'mCursor
        '
        Me.mCursor.Index = 2
        Me.mCursor.Text = "Cursors"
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 566)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(800, 22)
        Me.StatusStrip1.TabIndex = 12
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(87, 17)
        Me.ToolStripStatusLabel1.Text = "Click on boxes"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(800, 25)
        Me.ToolStrip1.TabIndex = 13
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Play and stop the music"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Cursors"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Animation Characters"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Help"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Start Again"
        '
        'MemorySkill
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(800, 588)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MainBox)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "MemorySkill"
        Me.Text = "Memory Test"
        Me.MainBox.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PicBox.ResumeLayout(False)
        CType(Me.Pic32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic09, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents MainBox As System.Windows.Forms.GroupBox
    Friend WithEvents Pic31 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic30 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic29 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic28 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic27 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic26 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic25 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic23 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic22 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic21 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic20 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic19 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic18 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic17 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic15 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic14 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic13 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic12 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic11 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic10 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic09 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic07 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic06 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic05 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic04 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic03 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic02 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic01 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic08 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic16 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic24 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic32 As System.Windows.Forms.PictureBox
    Friend WithEvents PicBox As System.Windows.Forms.GroupBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mSpeechChar As System.Windows.Forms.MenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents mCursor As System.Windows.Forms.MenuItem
    Friend WithEvents mPlay As System.Windows.Forms.MenuItem
    Friend WithEvents mMoveAgent As System.Windows.Forms.MenuItem
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem
End Class
