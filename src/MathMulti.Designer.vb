<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MathMulti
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MathMulti))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.AxMMControl1 = New AxMCI.AxMMControl
        Me.MainPic = New System.Windows.Forms.PictureBox
        Me.DisplayBTN = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.MyPic = New System.Windows.Forms.PictureBox
        Me.MyPicBTN = New System.Windows.Forms.Button
        Me.Pic29 = New System.Windows.Forms.PictureBox
        Me.Pic28 = New System.Windows.Forms.PictureBox
        Me.Pic27 = New System.Windows.Forms.PictureBox
        Me.Pic26 = New System.Windows.Forms.PictureBox
        Me.Pic25 = New System.Windows.Forms.PictureBox
        Me.Pic24 = New System.Windows.Forms.PictureBox
        Me.Pic23 = New System.Windows.Forms.PictureBox
        Me.Pic21 = New System.Windows.Forms.PictureBox
        Me.Pic20 = New System.Windows.Forms.PictureBox
        Me.Pic19 = New System.Windows.Forms.PictureBox
        Me.Pic18 = New System.Windows.Forms.PictureBox
        Me.Pic17 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Pic14 = New System.Windows.Forms.PictureBox
        Me.Pic13 = New System.Windows.Forms.PictureBox
        Me.Pic12 = New System.Windows.Forms.PictureBox
        Me.Pic11 = New System.Windows.Forms.PictureBox
        Me.Pic10 = New System.Windows.Forms.PictureBox
        Me.Pic09 = New System.Windows.Forms.PictureBox
        Me.Pic08 = New System.Windows.Forms.PictureBox
        Me.Pic07 = New System.Windows.Forms.PictureBox
        Me.Pic06 = New System.Windows.Forms.PictureBox
        Me.Pic05 = New System.Windows.Forms.PictureBox
        Me.Pic04 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Pic02 = New System.Windows.Forms.PictureBox
        Me.Pic01 = New System.Windows.Forms.PictureBox
        Me.Pic15 = New System.Windows.Forms.PictureBox
        Me.Pic03 = New System.Windows.Forms.PictureBox
        Me.Pic22 = New System.Windows.Forms.PictureBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mSpeechChar = New System.Windows.Forms.MenuItem
        Me.mMoveagent = New System.Windows.Forms.MenuItem
        Me.mCursors = New System.Windows.Forms.MenuItem
        Me.mPlay = New System.Windows.Forms.MenuItem
        Me.MnuHelp = New System.Windows.Forms.MenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.MyPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Int32), CType(CType(192, Byte), Int32), CType(CType(255, Byte), Int32))
        Me.GroupBox1.Controls.Add(Me.AxMMControl1)
        Me.GroupBox1.Controls.Add(Me.MainPic)
        Me.GroupBox1.Controls.Add(Me.DisplayBTN)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(750, 510)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(560, 464)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 24)
        Me.AxMMControl1.TabIndex = 6
        Me.AxMMControl1.Visible = False
        '
        'MainPic
        '
        Me.MainPic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainPic.Location = New System.Drawing.Point(152, 88)
        Me.MainPic.Name = "MainPic"
        Me.MainPic.Size = New System.Drawing.Size(392, 344)
        Me.MainPic.TabIndex = 5
        Me.MainPic.TabStop = False
        '
        'DisplayBTN
        '
        Me.DisplayBTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(128, Byte), Int32), CType(CType(255, Byte), Int32))
        Me.DisplayBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayBTN.Location = New System.Drawing.Point(152, 440)
        Me.DisplayBTN.Name = "DisplayBTN"
        Me.DisplayBTN.Size = New System.Drawing.Size(392, 48)
        Me.DisplayBTN.TabIndex = 4
        Me.DisplayBTN.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Thistle
        Me.GroupBox3.Controls.Add(Me.Button20)
        Me.GroupBox3.Controls.Add(Me.Button19)
        Me.GroupBox3.Controls.Add(Me.Button18)
        Me.GroupBox3.Controls.Add(Me.Button17)
        Me.GroupBox3.Controls.Add(Me.Button16)
        Me.GroupBox3.Controls.Add(Me.Button15)
        Me.GroupBox3.Controls.Add(Me.Button14)
        Me.GroupBox3.Controls.Add(Me.Button13)
        Me.GroupBox3.Controls.Add(Me.Button12)
        Me.GroupBox3.Controls.Add(Me.Button11)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 88)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(136, 344)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Click here"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.LawnGreen
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(8, 304)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(120, 24)
        Me.Button20.TabIndex = 9
        Me.Button20.Text = "1 x 10 = "
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.LawnGreen
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(8, 272)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(120, 24)
        Me.Button19.TabIndex = 8
        Me.Button19.Text = "1 x 9 = "
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.LawnGreen
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(8, 240)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(120, 24)
        Me.Button18.TabIndex = 7
        Me.Button18.Text = "1 x 8 = "
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.LawnGreen
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(8, 208)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(120, 24)
        Me.Button17.TabIndex = 6
        Me.Button17.Text = "1 x 7 = "
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.LawnGreen
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(8, 176)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(120, 24)
        Me.Button16.TabIndex = 5
        Me.Button16.Text = "1 x 6 = "
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.LawnGreen
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(8, 144)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(120, 24)
        Me.Button15.TabIndex = 4
        Me.Button15.Text = "1 x 5 = "
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.LawnGreen
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(8, 112)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(120, 24)
        Me.Button14.TabIndex = 3
        Me.Button14.Text = "1 x 4 = "
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.LawnGreen
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(8, 80)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(120, 24)
        Me.Button13.TabIndex = 2
        Me.Button13.Text = "1 x 3 = "
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.LawnGreen
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(8, 48)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(120, 24)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "1 x 2 = "
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.LawnGreen
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(8, 16)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(120, 24)
        Me.Button11.TabIndex = 0
        Me.Button11.Text = "1 x 1 = "
        Me.Button11.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Int32), CType(CType(192, Byte), Int32), CType(CType(128, Byte), Int32))
        Me.GroupBox2.Controls.Add(Me.Button10)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(728, 64)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Multiplication Tables"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.LawnGreen
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(656, 24)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(32, 24)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "10"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.LawnGreen
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(608, 24)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(32, 24)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "9"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.LawnGreen
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(560, 24)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(32, 24)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "8"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.LawnGreen
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(512, 24)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(32, 24)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "7"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LawnGreen
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(464, 24)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(32, 24)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LawnGreen
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(240, 24)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(32, 24)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LawnGreen
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(192, 24)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(32, 24)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LawnGreen
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(144, 24)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 24)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LawnGreen
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(96, 24)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 24)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LawnGreen
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(48, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 24)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.MyPic)
        Me.GroupBox5.Controls.Add(Me.MyPicBTN)
        Me.GroupBox5.Controls.Add(Me.Pic29)
        Me.GroupBox5.Controls.Add(Me.Pic28)
        Me.GroupBox5.Controls.Add(Me.Pic27)
        Me.GroupBox5.Controls.Add(Me.Pic26)
        Me.GroupBox5.Controls.Add(Me.Pic25)
        Me.GroupBox5.Controls.Add(Me.Pic24)
        Me.GroupBox5.Controls.Add(Me.Pic23)
        Me.GroupBox5.Controls.Add(Me.Pic21)
        Me.GroupBox5.Controls.Add(Me.Pic20)
        Me.GroupBox5.Controls.Add(Me.Pic19)
        Me.GroupBox5.Controls.Add(Me.Pic18)
        Me.GroupBox5.Controls.Add(Me.Pic17)
        Me.GroupBox5.Controls.Add(Me.PictureBox4)
        Me.GroupBox5.Controls.Add(Me.PictureBox7)
        Me.GroupBox5.Controls.Add(Me.PictureBox8)
        Me.GroupBox5.Controls.Add(Me.PictureBox3)
        Me.GroupBox5.Controls.Add(Me.PictureBox5)
        Me.GroupBox5.Controls.Add(Me.PictureBox6)
        Me.GroupBox5.Controls.Add(Me.PictureBox1)
        Me.GroupBox5.Controls.Add(Me.Pic14)
        Me.GroupBox5.Controls.Add(Me.Pic13)
        Me.GroupBox5.Controls.Add(Me.Pic12)
        Me.GroupBox5.Controls.Add(Me.Pic11)
        Me.GroupBox5.Controls.Add(Me.Pic10)
        Me.GroupBox5.Controls.Add(Me.Pic09)
        Me.GroupBox5.Controls.Add(Me.Pic08)
        Me.GroupBox5.Controls.Add(Me.Pic07)
        Me.GroupBox5.Controls.Add(Me.Pic06)
        Me.GroupBox5.Controls.Add(Me.Pic05)
        Me.GroupBox5.Controls.Add(Me.Pic04)
        Me.GroupBox5.Controls.Add(Me.PictureBox2)
        Me.GroupBox5.Controls.Add(Me.Pic02)
        Me.GroupBox5.Controls.Add(Me.Pic01)
        Me.GroupBox5.Controls.Add(Me.Pic15)
        Me.GroupBox5.Controls.Add(Me.Pic03)
        Me.GroupBox5.Controls.Add(Me.Pic22)
        Me.GroupBox5.Location = New System.Drawing.Point(560, 88)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(176, 344)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Pictures"
        '
        'MyPic
        '
        Me.MyPic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MyPic.Location = New System.Drawing.Point(128, 304)
        Me.MyPic.Name = "MyPic"
        Me.MyPic.Size = New System.Drawing.Size(32, 32)
        Me.MyPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MyPic.TabIndex = 69
        Me.MyPic.TabStop = False
        '
        'MyPicBTN
        '
        Me.MyPicBTN.BackColor = System.Drawing.Color.LawnGreen
        Me.MyPicBTN.Location = New System.Drawing.Point(8, 304)
        Me.MyPicBTN.Name = "MyPicBTN"
        Me.MyPicBTN.Size = New System.Drawing.Size(112, 32)
        Me.MyPicBTN.TabIndex = 68
        Me.MyPicBTN.Text = "My Picture"
        Me.MyPicBTN.UseVisualStyleBackColor = False
        '
        'Pic29
        '
        Me.Pic29.BackgroundImage = CType(resources.GetObject("Pic29.BackgroundImage"), System.Drawing.Image)
        Me.Pic29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic29.Image = CType(resources.GetObject("Pic29.Image"), System.Drawing.Image)
        Me.Pic29.Location = New System.Drawing.Point(8, 144)
        Me.Pic29.Name = "Pic29"
        Me.Pic29.Size = New System.Drawing.Size(32, 32)
        Me.Pic29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic29.TabIndex = 67
        Me.Pic29.TabStop = False
        '
        'Pic28
        '
        Me.Pic28.BackgroundImage = CType(resources.GetObject("Pic28.BackgroundImage"), System.Drawing.Image)
        Me.Pic28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic28.Image = CType(resources.GetObject("Pic28.Image"), System.Drawing.Image)
        Me.Pic28.Location = New System.Drawing.Point(48, 64)
        Me.Pic28.Name = "Pic28"
        Me.Pic28.Size = New System.Drawing.Size(32, 32)
        Me.Pic28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic28.TabIndex = 66
        Me.Pic28.TabStop = False
        '
        'Pic27
        '
        Me.Pic27.BackgroundImage = CType(resources.GetObject("Pic27.BackgroundImage"), System.Drawing.Image)
        Me.Pic27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic27.Image = CType(resources.GetObject("Pic27.Image"), System.Drawing.Image)
        Me.Pic27.Location = New System.Drawing.Point(128, 184)
        Me.Pic27.Name = "Pic27"
        Me.Pic27.Size = New System.Drawing.Size(32, 32)
        Me.Pic27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic27.TabIndex = 65
        Me.Pic27.TabStop = False
        '
        'Pic26
        '
        Me.Pic26.BackgroundImage = CType(resources.GetObject("Pic26.BackgroundImage"), System.Drawing.Image)
        Me.Pic26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic26.Image = CType(resources.GetObject("Pic26.Image"), System.Drawing.Image)
        Me.Pic26.Location = New System.Drawing.Point(8, 264)
        Me.Pic26.Name = "Pic26"
        Me.Pic26.Size = New System.Drawing.Size(32, 32)
        Me.Pic26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic26.TabIndex = 64
        Me.Pic26.TabStop = False
        '
        'Pic25
        '
        Me.Pic25.BackgroundImage = CType(resources.GetObject("Pic25.BackgroundImage"), System.Drawing.Image)
        Me.Pic25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic25.Image = CType(resources.GetObject("Pic25.Image"), System.Drawing.Image)
        Me.Pic25.Location = New System.Drawing.Point(128, 104)
        Me.Pic25.Name = "Pic25"
        Me.Pic25.Size = New System.Drawing.Size(32, 32)
        Me.Pic25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic25.TabIndex = 63
        Me.Pic25.TabStop = False
        '
        'Pic24
        '
        Me.Pic24.BackgroundImage = CType(resources.GetObject("Pic24.BackgroundImage"), System.Drawing.Image)
        Me.Pic24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic24.Image = CType(resources.GetObject("Pic24.Image"), System.Drawing.Image)
        Me.Pic24.Location = New System.Drawing.Point(48, 224)
        Me.Pic24.Name = "Pic24"
        Me.Pic24.Size = New System.Drawing.Size(32, 32)
        Me.Pic24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic24.TabIndex = 62
        Me.Pic24.TabStop = False
        '
        'Pic23
        '
        Me.Pic23.BackgroundImage = CType(resources.GetObject("Pic23.BackgroundImage"), System.Drawing.Image)
        Me.Pic23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic23.Image = CType(resources.GetObject("Pic23.Image"), System.Drawing.Image)
        Me.Pic23.Location = New System.Drawing.Point(128, 24)
        Me.Pic23.Name = "Pic23"
        Me.Pic23.Size = New System.Drawing.Size(32, 32)
        Me.Pic23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic23.TabIndex = 61
        Me.Pic23.TabStop = False
        '
        'Pic21
        '
        Me.Pic21.BackgroundImage = CType(resources.GetObject("Pic21.BackgroundImage"), System.Drawing.Image)
        Me.Pic21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic21.Image = CType(resources.GetObject("Pic21.Image"), System.Drawing.Image)
        Me.Pic21.Location = New System.Drawing.Point(48, 104)
        Me.Pic21.Name = "Pic21"
        Me.Pic21.Size = New System.Drawing.Size(32, 32)
        Me.Pic21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic21.TabIndex = 59
        Me.Pic21.TabStop = False
        '
        'Pic20
        '
        Me.Pic20.BackgroundImage = CType(resources.GetObject("Pic20.BackgroundImage"), System.Drawing.Image)
        Me.Pic20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic20.Image = CType(resources.GetObject("Pic20.Image"), System.Drawing.Image)
        Me.Pic20.Location = New System.Drawing.Point(48, 264)
        Me.Pic20.Name = "Pic20"
        Me.Pic20.Size = New System.Drawing.Size(32, 32)
        Me.Pic20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic20.TabIndex = 58
        Me.Pic20.TabStop = False
        '
        'Pic19
        '
        Me.Pic19.BackgroundImage = CType(resources.GetObject("Pic19.BackgroundImage"), System.Drawing.Image)
        Me.Pic19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic19.Image = CType(resources.GetObject("Pic19.Image"), System.Drawing.Image)
        Me.Pic19.Location = New System.Drawing.Point(88, 184)
        Me.Pic19.Name = "Pic19"
        Me.Pic19.Size = New System.Drawing.Size(32, 32)
        Me.Pic19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic19.TabIndex = 57
        Me.Pic19.TabStop = False
        '
        'Pic18
        '
        Me.Pic18.BackgroundImage = CType(resources.GetObject("Pic18.BackgroundImage"), System.Drawing.Image)
        Me.Pic18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic18.Image = CType(resources.GetObject("Pic18.Image"), System.Drawing.Image)
        Me.Pic18.Location = New System.Drawing.Point(48, 184)
        Me.Pic18.Name = "Pic18"
        Me.Pic18.Size = New System.Drawing.Size(32, 32)
        Me.Pic18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic18.TabIndex = 56
        Me.Pic18.TabStop = False
        '
        'Pic17
        '
        Me.Pic17.BackgroundImage = CType(resources.GetObject("Pic17.BackgroundImage"), System.Drawing.Image)
        Me.Pic17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic17.Image = CType(resources.GetObject("Pic17.Image"), System.Drawing.Image)
        Me.Pic17.Location = New System.Drawing.Point(8, 184)
        Me.Pic17.Name = "Pic17"
        Me.Pic17.Size = New System.Drawing.Size(32, 32)
        Me.Pic17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic17.TabIndex = 55
        Me.Pic17.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(128, 64)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 54
        Me.PictureBox4.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(88, 144)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 53
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(48, 144)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 52
        Me.PictureBox8.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(88, 224)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 51
        Me.PictureBox3.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(128, 224)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 49
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(88, 264)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 48
        Me.PictureBox6.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(300, 156)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 47
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Pic14
        '
        Me.Pic14.BackgroundImage = CType(resources.GetObject("Pic14.BackgroundImage"), System.Drawing.Image)
        Me.Pic14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic14.Image = CType(resources.GetObject("Pic14.Image"), System.Drawing.Image)
        Me.Pic14.Location = New System.Drawing.Point(268, 156)
        Me.Pic14.Name = "Pic14"
        Me.Pic14.Size = New System.Drawing.Size(32, 32)
        Me.Pic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic14.TabIndex = 46
        Me.Pic14.TabStop = False
        Me.Pic14.Visible = False
        '
        'Pic13
        '
        Me.Pic13.BackgroundImage = CType(resources.GetObject("Pic13.BackgroundImage"), System.Drawing.Image)
        Me.Pic13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic13.Image = CType(resources.GetObject("Pic13.Image"), System.Drawing.Image)
        Me.Pic13.Location = New System.Drawing.Point(236, 156)
        Me.Pic13.Name = "Pic13"
        Me.Pic13.Size = New System.Drawing.Size(32, 32)
        Me.Pic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic13.TabIndex = 45
        Me.Pic13.TabStop = False
        Me.Pic13.Visible = False
        '
        'Pic12
        '
        Me.Pic12.BackgroundImage = CType(resources.GetObject("Pic12.BackgroundImage"), System.Drawing.Image)
        Me.Pic12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic12.Image = CType(resources.GetObject("Pic12.Image"), System.Drawing.Image)
        Me.Pic12.Location = New System.Drawing.Point(204, 156)
        Me.Pic12.Name = "Pic12"
        Me.Pic12.Size = New System.Drawing.Size(32, 32)
        Me.Pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic12.TabIndex = 44
        Me.Pic12.TabStop = False
        Me.Pic12.Visible = False
        '
        'Pic11
        '
        Me.Pic11.BackgroundImage = CType(resources.GetObject("Pic11.BackgroundImage"), System.Drawing.Image)
        Me.Pic11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic11.Image = CType(resources.GetObject("Pic11.Image"), System.Drawing.Image)
        Me.Pic11.Location = New System.Drawing.Point(8, 104)
        Me.Pic11.Name = "Pic11"
        Me.Pic11.Size = New System.Drawing.Size(32, 32)
        Me.Pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic11.TabIndex = 43
        Me.Pic11.TabStop = False
        '
        'Pic10
        '
        Me.Pic10.BackgroundImage = CType(resources.GetObject("Pic10.BackgroundImage"), System.Drawing.Image)
        Me.Pic10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic10.Image = CType(resources.GetObject("Pic10.Image"), System.Drawing.Image)
        Me.Pic10.Location = New System.Drawing.Point(88, 24)
        Me.Pic10.Name = "Pic10"
        Me.Pic10.Size = New System.Drawing.Size(32, 32)
        Me.Pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic10.TabIndex = 42
        Me.Pic10.TabStop = False
        '
        'Pic09
        '
        Me.Pic09.BackgroundImage = CType(resources.GetObject("Pic09.BackgroundImage"), System.Drawing.Image)
        Me.Pic09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic09.Image = CType(resources.GetObject("Pic09.Image"), System.Drawing.Image)
        Me.Pic09.Location = New System.Drawing.Point(88, 64)
        Me.Pic09.Name = "Pic09"
        Me.Pic09.Size = New System.Drawing.Size(32, 32)
        Me.Pic09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic09.TabIndex = 41
        Me.Pic09.TabStop = False
        '
        'Pic08
        '
        Me.Pic08.BackgroundImage = CType(resources.GetObject("Pic08.BackgroundImage"), System.Drawing.Image)
        Me.Pic08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic08.Image = CType(resources.GetObject("Pic08.Image"), System.Drawing.Image)
        Me.Pic08.Location = New System.Drawing.Point(128, 264)
        Me.Pic08.Name = "Pic08"
        Me.Pic08.Size = New System.Drawing.Size(32, 32)
        Me.Pic08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic08.TabIndex = 40
        Me.Pic08.TabStop = False
        '
        'Pic07
        '
        Me.Pic07.BackgroundImage = CType(resources.GetObject("Pic07.BackgroundImage"), System.Drawing.Image)
        Me.Pic07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic07.Image = CType(resources.GetObject("Pic07.Image"), System.Drawing.Image)
        Me.Pic07.Location = New System.Drawing.Point(8, 64)
        Me.Pic07.Name = "Pic07"
        Me.Pic07.Size = New System.Drawing.Size(32, 32)
        Me.Pic07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic07.TabIndex = 39
        Me.Pic07.TabStop = False
        '
        'Pic06
        '
        Me.Pic06.BackgroundImage = CType(resources.GetObject("Pic06.BackgroundImage"), System.Drawing.Image)
        Me.Pic06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic06.Image = CType(resources.GetObject("Pic06.Image"), System.Drawing.Image)
        Me.Pic06.Location = New System.Drawing.Point(88, 104)
        Me.Pic06.Name = "Pic06"
        Me.Pic06.Size = New System.Drawing.Size(32, 32)
        Me.Pic06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic06.TabIndex = 38
        Me.Pic06.TabStop = False
        '
        'Pic05
        '
        Me.Pic05.BackgroundImage = CType(resources.GetObject("Pic05.BackgroundImage"), System.Drawing.Image)
        Me.Pic05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic05.Image = CType(resources.GetObject("Pic05.Image"), System.Drawing.Image)
        Me.Pic05.Location = New System.Drawing.Point(8, 224)
        Me.Pic05.Name = "Pic05"
        Me.Pic05.Size = New System.Drawing.Size(32, 32)
        Me.Pic05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic05.TabIndex = 37
        Me.Pic05.TabStop = False
        '
        'Pic04
        '
        Me.Pic04.BackgroundImage = CType(resources.GetObject("Pic04.BackgroundImage"), System.Drawing.Image)
        Me.Pic04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic04.Image = CType(resources.GetObject("Pic04.Image"), System.Drawing.Image)
        Me.Pic04.Location = New System.Drawing.Point(-52, 156)
        Me.Pic04.Name = "Pic04"
        Me.Pic04.Size = New System.Drawing.Size(40, 32)
        Me.Pic04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic04.TabIndex = 36
        Me.Pic04.TabStop = False
        Me.Pic04.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(-84, 156)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(40, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 35
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Pic02
        '
        Me.Pic02.BackgroundImage = CType(resources.GetObject("Pic02.BackgroundImage"), System.Drawing.Image)
        Me.Pic02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic02.Image = CType(resources.GetObject("Pic02.Image"), System.Drawing.Image)
        Me.Pic02.Location = New System.Drawing.Point(-116, 156)
        Me.Pic02.Name = "Pic02"
        Me.Pic02.Size = New System.Drawing.Size(40, 32)
        Me.Pic02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic02.TabIndex = 34
        Me.Pic02.TabStop = False
        Me.Pic02.Visible = False
        '
        'Pic01
        '
        Me.Pic01.BackgroundImage = CType(resources.GetObject("Pic01.BackgroundImage"), System.Drawing.Image)
        Me.Pic01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic01.Image = CType(resources.GetObject("Pic01.Image"), System.Drawing.Image)
        Me.Pic01.Location = New System.Drawing.Point(-148, 156)
        Me.Pic01.Name = "Pic01"
        Me.Pic01.Size = New System.Drawing.Size(40, 32)
        Me.Pic01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic01.TabIndex = 33
        Me.Pic01.TabStop = False
        Me.Pic01.Visible = False
        '
        'Pic15
        '
        Me.Pic15.BackgroundImage = CType(resources.GetObject("Pic15.BackgroundImage"), System.Drawing.Image)
        Me.Pic15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic15.Image = CType(resources.GetObject("Pic15.Image"), System.Drawing.Image)
        Me.Pic15.Location = New System.Drawing.Point(128, 144)
        Me.Pic15.Name = "Pic15"
        Me.Pic15.Size = New System.Drawing.Size(32, 32)
        Me.Pic15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic15.TabIndex = 32
        Me.Pic15.TabStop = False
        '
        'Pic03
        '
        Me.Pic03.BackgroundImage = CType(resources.GetObject("Pic03.BackgroundImage"), System.Drawing.Image)
        Me.Pic03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic03.Image = CType(resources.GetObject("Pic03.Image"), System.Drawing.Image)
        Me.Pic03.Location = New System.Drawing.Point(48, 24)
        Me.Pic03.Name = "Pic03"
        Me.Pic03.Size = New System.Drawing.Size(32, 32)
        Me.Pic03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic03.TabIndex = 31
        Me.Pic03.TabStop = False
        '
        'Pic22
        '
        Me.Pic22.BackgroundImage = CType(resources.GetObject("Pic22.BackgroundImage"), System.Drawing.Image)
        Me.Pic22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic22.Image = CType(resources.GetObject("Pic22.Image"), System.Drawing.Image)
        Me.Pic22.Location = New System.Drawing.Point(8, 24)
        Me.Pic22.Name = "Pic22"
        Me.Pic22.Size = New System.Drawing.Size(32, 32)
        Me.Pic22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic22.TabIndex = 30
        Me.Pic22.TabStop = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MnuHelp})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mSpeechChar, Me.mMoveagent, Me.mCursors, Me.mPlay})
        Me.MenuItem1.Text = "Settings"
        '
        'mSpeechChar
        '
        Me.mSpeechChar.Index = 0
        Me.mSpeechChar.Text = "Speech Characters"
        '
        'mMoveagent
        '
        Me.mMoveagent.Index = 1
        Me.mMoveagent.Text = "Move Characters"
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 550)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(180, 17)
        Me.ToolStripStatusLabel1.Text = "Select Table and Click on Table"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(784, 25)
        Me.ToolStrip1.TabIndex = 11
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
        'MathMulti
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(784, 572)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "MathMulti"
        Me.Text = "Math Multiplication"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.MyPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic22 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic03 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic14 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic13 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic12 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic11 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic10 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic09 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic08 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic07 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic06 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic05 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic04 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic02 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic01 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic21 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic20 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic19 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic18 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic17 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic26 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic25 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic24 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic23 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic29 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic28 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic27 As System.Windows.Forms.PictureBox
    Friend WithEvents DisplayBTN As System.Windows.Forms.Button
    Friend WithEvents MyPicBTN As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MyPic As System.Windows.Forms.PictureBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mSpeechChar As System.Windows.Forms.MenuItem
    Friend WithEvents mCursors As System.Windows.Forms.MenuItem
    Friend WithEvents mMoveagent As System.Windows.Forms.MenuItem
    Friend WithEvents mPlay As System.Windows.Forms.MenuItem
    Friend WithEvents MainPic As System.Windows.Forms.PictureBox
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem
End Class
