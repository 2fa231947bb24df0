<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LearnWords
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
    Friend WithEvents PicBox As System.Windows.Forms.GroupBox
    Friend WithEvents Pic01 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic02 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic03 As System.Windows.Forms.PictureBox
    Friend WithEvents LetterBTN As System.Windows.Forms.Button
    Friend WithEvents Pic04 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic05 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic10 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic09 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic08 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic07 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic06 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic15 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic14 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic13 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic12 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic11 As System.Windows.Forms.PictureBox
    Friend WithEvents BTN01 As System.Windows.Forms.Button
    Friend WithEvents BTN02 As System.Windows.Forms.Button
    Friend WithEvents BTN03 As System.Windows.Forms.Button
    Friend WithEvents BTN04 As System.Windows.Forms.Button
    Friend WithEvents BTN26 As System.Windows.Forms.Button
    Friend WithEvents BTN25 As System.Windows.Forms.Button
    Friend WithEvents BTN24 As System.Windows.Forms.Button
    Friend WithEvents BTN23 As System.Windows.Forms.Button
    Friend WithEvents BTN22 As System.Windows.Forms.Button
    Friend WithEvents BTN21 As System.Windows.Forms.Button
    Friend WithEvents BTN20 As System.Windows.Forms.Button
    Friend WithEvents BTN19 As System.Windows.Forms.Button
    Friend WithEvents BTN18 As System.Windows.Forms.Button
    Friend WithEvents BTN17 As System.Windows.Forms.Button
    Friend WithEvents BTN16 As System.Windows.Forms.Button
    Friend WithEvents BTN15 As System.Windows.Forms.Button
    Friend WithEvents BTN14 As System.Windows.Forms.Button
    Friend WithEvents BTN13 As System.Windows.Forms.Button
    Friend WithEvents BTN12 As System.Windows.Forms.Button
    Friend WithEvents BTN11 As System.Windows.Forms.Button
    Friend WithEvents BTN10 As System.Windows.Forms.Button
    Friend WithEvents BTN09 As System.Windows.Forms.Button
    Friend WithEvents BTN08 As System.Windows.Forms.Button
    Friend WithEvents BTN07 As System.Windows.Forms.Button
    Friend WithEvents BTN06 As System.Windows.Forms.Button
    Friend WithEvents BTN05 As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MSpeechChars As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents mAddPics As System.Windows.Forms.MenuItem
    Friend WithEvents DisplayBTN As System.Windows.Forms.Button
    Friend WithEvents DisplayPic As System.Windows.Forms.PictureBox
    Friend WithEvents mCursors As System.Windows.Forms.MenuItem
    Friend WithEvents mPlay As System.Windows.Forms.MenuItem
    Friend WithEvents mMoveAgent As System.Windows.Forms.MenuItem
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LearnWords))
        Me.MainBox = New System.Windows.Forms.GroupBox
        Me.AxMMControl1 = New AxMCI.AxMMControl
        Me.DisplayPic = New System.Windows.Forms.PictureBox
        Me.DisplayBTN = New System.Windows.Forms.Button
        Me.BTN26 = New System.Windows.Forms.Button
        Me.BTN25 = New System.Windows.Forms.Button
        Me.BTN24 = New System.Windows.Forms.Button
        Me.BTN23 = New System.Windows.Forms.Button
        Me.BTN22 = New System.Windows.Forms.Button
        Me.BTN21 = New System.Windows.Forms.Button
        Me.BTN20 = New System.Windows.Forms.Button
        Me.BTN19 = New System.Windows.Forms.Button
        Me.BTN18 = New System.Windows.Forms.Button
        Me.BTN17 = New System.Windows.Forms.Button
        Me.BTN16 = New System.Windows.Forms.Button
        Me.BTN15 = New System.Windows.Forms.Button
        Me.BTN14 = New System.Windows.Forms.Button
        Me.BTN13 = New System.Windows.Forms.Button
        Me.BTN12 = New System.Windows.Forms.Button
        Me.BTN11 = New System.Windows.Forms.Button
        Me.BTN10 = New System.Windows.Forms.Button
        Me.BTN09 = New System.Windows.Forms.Button
        Me.BTN08 = New System.Windows.Forms.Button
        Me.BTN07 = New System.Windows.Forms.Button
        Me.BTN06 = New System.Windows.Forms.Button
        Me.BTN05 = New System.Windows.Forms.Button
        Me.BTN04 = New System.Windows.Forms.Button
        Me.BTN03 = New System.Windows.Forms.Button
        Me.BTN02 = New System.Windows.Forms.Button
        Me.BTN01 = New System.Windows.Forms.Button
        Me.PicBox = New System.Windows.Forms.GroupBox
        Me.LetterBTN = New System.Windows.Forms.Button
        Me.Pic15 = New System.Windows.Forms.PictureBox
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
        Me.Pic03 = New System.Windows.Forms.PictureBox
        Me.Pic02 = New System.Windows.Forms.PictureBox
        Me.Pic01 = New System.Windows.Forms.PictureBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MSpeechChars = New System.Windows.Forms.MenuItem
        Me.mMoveAgent = New System.Windows.Forms.MenuItem
        Me.mCursors = New System.Windows.Forms.MenuItem
        Me.mPlay = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.mAddPics = New System.Windows.Forms.MenuItem
        Me.MnuHelp = New System.Windows.Forms.MenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.MainBox.SuspendLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisplayPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PicBox.SuspendLayout()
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
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainBox
        '
        Me.MainBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainBox.Controls.Add(Me.AxMMControl1)
        Me.MainBox.Controls.Add(Me.DisplayPic)
        Me.MainBox.Controls.Add(Me.DisplayBTN)
        Me.MainBox.Controls.Add(Me.BTN26)
        Me.MainBox.Controls.Add(Me.BTN25)
        Me.MainBox.Controls.Add(Me.BTN24)
        Me.MainBox.Controls.Add(Me.BTN23)
        Me.MainBox.Controls.Add(Me.BTN22)
        Me.MainBox.Controls.Add(Me.BTN21)
        Me.MainBox.Controls.Add(Me.BTN20)
        Me.MainBox.Controls.Add(Me.BTN19)
        Me.MainBox.Controls.Add(Me.BTN18)
        Me.MainBox.Controls.Add(Me.BTN17)
        Me.MainBox.Controls.Add(Me.BTN16)
        Me.MainBox.Controls.Add(Me.BTN15)
        Me.MainBox.Controls.Add(Me.BTN14)
        Me.MainBox.Controls.Add(Me.BTN13)
        Me.MainBox.Controls.Add(Me.BTN12)
        Me.MainBox.Controls.Add(Me.BTN11)
        Me.MainBox.Controls.Add(Me.BTN10)
        Me.MainBox.Controls.Add(Me.BTN09)
        Me.MainBox.Controls.Add(Me.BTN08)
        Me.MainBox.Controls.Add(Me.BTN07)
        Me.MainBox.Controls.Add(Me.BTN06)
        Me.MainBox.Controls.Add(Me.BTN05)
        Me.MainBox.Controls.Add(Me.BTN04)
        Me.MainBox.Controls.Add(Me.BTN03)
        Me.MainBox.Controls.Add(Me.BTN02)
        Me.MainBox.Controls.Add(Me.BTN01)
        Me.MainBox.Controls.Add(Me.PicBox)
        Me.MainBox.Location = New System.Drawing.Point(24, 43)
        Me.MainBox.Name = "MainBox"
        Me.MainBox.Size = New System.Drawing.Size(750, 510)
        Me.MainBox.TabIndex = 0
        Me.MainBox.TabStop = False
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(544, 448)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 22)
        Me.AxMMControl1.TabIndex = 29
        Me.AxMMControl1.Visible = False
        '
        'DisplayPic
        '
        Me.DisplayPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DisplayPic.Location = New System.Drawing.Point(536, 128)
        Me.DisplayPic.Name = "DisplayPic"
        Me.DisplayPic.Size = New System.Drawing.Size(200, 192)
        Me.DisplayPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DisplayPic.TabIndex = 28
        Me.DisplayPic.TabStop = False
        '
        'DisplayBTN
        '
        Me.DisplayBTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DisplayBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayBTN.Location = New System.Drawing.Point(536, 360)
        Me.DisplayBTN.Name = "DisplayBTN"
        Me.DisplayBTN.Size = New System.Drawing.Size(200, 56)
        Me.DisplayBTN.TabIndex = 27
        Me.DisplayBTN.UseVisualStyleBackColor = False
        '
        'BTN26
        '
        Me.BTN26.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN26.Location = New System.Drawing.Point(496, 472)
        Me.BTN26.Name = "BTN26"
        Me.BTN26.Size = New System.Drawing.Size(32, 24)
        Me.BTN26.TabIndex = 26
        Me.BTN26.Text = "Z"
        Me.BTN26.UseVisualStyleBackColor = False
        '
        'BTN25
        '
        Me.BTN25.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN25.Location = New System.Drawing.Point(456, 472)
        Me.BTN25.Name = "BTN25"
        Me.BTN25.Size = New System.Drawing.Size(32, 24)
        Me.BTN25.TabIndex = 25
        Me.BTN25.Text = "Y"
        Me.BTN25.UseVisualStyleBackColor = False
        '
        'BTN24
        '
        Me.BTN24.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN24.Location = New System.Drawing.Point(416, 472)
        Me.BTN24.Name = "BTN24"
        Me.BTN24.Size = New System.Drawing.Size(32, 24)
        Me.BTN24.TabIndex = 24
        Me.BTN24.Text = "X"
        Me.BTN24.UseVisualStyleBackColor = False
        '
        'BTN23
        '
        Me.BTN23.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN23.Location = New System.Drawing.Point(376, 472)
        Me.BTN23.Name = "BTN23"
        Me.BTN23.Size = New System.Drawing.Size(32, 24)
        Me.BTN23.TabIndex = 23
        Me.BTN23.Text = "W"
        Me.BTN23.UseVisualStyleBackColor = False
        '
        'BTN22
        '
        Me.BTN22.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN22.Location = New System.Drawing.Point(336, 472)
        Me.BTN22.Name = "BTN22"
        Me.BTN22.Size = New System.Drawing.Size(32, 24)
        Me.BTN22.TabIndex = 22
        Me.BTN22.Text = "V"
        Me.BTN22.UseVisualStyleBackColor = False
        '
        'BTN21
        '
        Me.BTN21.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN21.Location = New System.Drawing.Point(296, 472)
        Me.BTN21.Name = "BTN21"
        Me.BTN21.Size = New System.Drawing.Size(32, 24)
        Me.BTN21.TabIndex = 21
        Me.BTN21.Text = "U"
        Me.BTN21.UseVisualStyleBackColor = False
        '
        'BTN20
        '
        Me.BTN20.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN20.Location = New System.Drawing.Point(256, 472)
        Me.BTN20.Name = "BTN20"
        Me.BTN20.Size = New System.Drawing.Size(32, 24)
        Me.BTN20.TabIndex = 20
        Me.BTN20.Text = "T"
        Me.BTN20.UseVisualStyleBackColor = False
        '
        'BTN19
        '
        Me.BTN19.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN19.Location = New System.Drawing.Point(216, 472)
        Me.BTN19.Name = "BTN19"
        Me.BTN19.Size = New System.Drawing.Size(32, 24)
        Me.BTN19.TabIndex = 19
        Me.BTN19.Text = "S"
        Me.BTN19.UseVisualStyleBackColor = False
        '
        'BTN18
        '
        Me.BTN18.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN18.Location = New System.Drawing.Point(176, 472)
        Me.BTN18.Name = "BTN18"
        Me.BTN18.Size = New System.Drawing.Size(32, 24)
        Me.BTN18.TabIndex = 18
        Me.BTN18.Text = "R"
        Me.BTN18.UseVisualStyleBackColor = False
        '
        'BTN17
        '
        Me.BTN17.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN17.Location = New System.Drawing.Point(136, 472)
        Me.BTN17.Name = "BTN17"
        Me.BTN17.Size = New System.Drawing.Size(32, 24)
        Me.BTN17.TabIndex = 17
        Me.BTN17.Text = "Q"
        Me.BTN17.UseVisualStyleBackColor = False
        '
        'BTN16
        '
        Me.BTN16.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN16.Location = New System.Drawing.Point(96, 472)
        Me.BTN16.Name = "BTN16"
        Me.BTN16.Size = New System.Drawing.Size(32, 24)
        Me.BTN16.TabIndex = 16
        Me.BTN16.Text = "P"
        Me.BTN16.UseVisualStyleBackColor = False
        '
        'BTN15
        '
        Me.BTN15.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN15.Location = New System.Drawing.Point(56, 472)
        Me.BTN15.Name = "BTN15"
        Me.BTN15.Size = New System.Drawing.Size(32, 24)
        Me.BTN15.TabIndex = 15
        Me.BTN15.Text = "O"
        Me.BTN15.UseVisualStyleBackColor = False
        '
        'BTN14
        '
        Me.BTN14.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN14.Location = New System.Drawing.Point(16, 472)
        Me.BTN14.Name = "BTN14"
        Me.BTN14.Size = New System.Drawing.Size(32, 24)
        Me.BTN14.TabIndex = 14
        Me.BTN14.Text = "N"
        Me.BTN14.UseVisualStyleBackColor = False
        '
        'BTN13
        '
        Me.BTN13.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN13.Location = New System.Drawing.Point(496, 440)
        Me.BTN13.Name = "BTN13"
        Me.BTN13.Size = New System.Drawing.Size(32, 24)
        Me.BTN13.TabIndex = 13
        Me.BTN13.Text = "M"
        Me.BTN13.UseVisualStyleBackColor = False
        '
        'BTN12
        '
        Me.BTN12.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN12.Location = New System.Drawing.Point(456, 440)
        Me.BTN12.Name = "BTN12"
        Me.BTN12.Size = New System.Drawing.Size(32, 24)
        Me.BTN12.TabIndex = 12
        Me.BTN12.Text = "L"
        Me.BTN12.UseVisualStyleBackColor = False
        '
        'BTN11
        '
        Me.BTN11.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN11.Location = New System.Drawing.Point(416, 440)
        Me.BTN11.Name = "BTN11"
        Me.BTN11.Size = New System.Drawing.Size(32, 24)
        Me.BTN11.TabIndex = 11
        Me.BTN11.Text = "K"
        Me.BTN11.UseVisualStyleBackColor = False
        '
        'BTN10
        '
        Me.BTN10.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN10.Location = New System.Drawing.Point(376, 440)
        Me.BTN10.Name = "BTN10"
        Me.BTN10.Size = New System.Drawing.Size(32, 24)
        Me.BTN10.TabIndex = 10
        Me.BTN10.Text = "J"
        Me.BTN10.UseVisualStyleBackColor = False
        '
        'BTN09
        '
        Me.BTN09.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN09.Location = New System.Drawing.Point(336, 440)
        Me.BTN09.Name = "BTN09"
        Me.BTN09.Size = New System.Drawing.Size(32, 24)
        Me.BTN09.TabIndex = 9
        Me.BTN09.Text = "I"
        Me.BTN09.UseVisualStyleBackColor = False
        '
        'BTN08
        '
        Me.BTN08.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN08.Location = New System.Drawing.Point(296, 440)
        Me.BTN08.Name = "BTN08"
        Me.BTN08.Size = New System.Drawing.Size(32, 24)
        Me.BTN08.TabIndex = 8
        Me.BTN08.Text = "H"
        Me.BTN08.UseVisualStyleBackColor = False
        '
        'BTN07
        '
        Me.BTN07.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN07.Location = New System.Drawing.Point(256, 440)
        Me.BTN07.Name = "BTN07"
        Me.BTN07.Size = New System.Drawing.Size(32, 24)
        Me.BTN07.TabIndex = 7
        Me.BTN07.Text = "G"
        Me.BTN07.UseVisualStyleBackColor = False
        '
        'BTN06
        '
        Me.BTN06.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN06.Location = New System.Drawing.Point(216, 440)
        Me.BTN06.Name = "BTN06"
        Me.BTN06.Size = New System.Drawing.Size(32, 24)
        Me.BTN06.TabIndex = 6
        Me.BTN06.Text = "F"
        Me.BTN06.UseVisualStyleBackColor = False
        '
        'BTN05
        '
        Me.BTN05.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN05.Location = New System.Drawing.Point(176, 440)
        Me.BTN05.Name = "BTN05"
        Me.BTN05.Size = New System.Drawing.Size(32, 24)
        Me.BTN05.TabIndex = 5
        Me.BTN05.Text = "E"
        Me.BTN05.UseVisualStyleBackColor = False
        '
        'BTN04
        '
        Me.BTN04.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN04.Location = New System.Drawing.Point(136, 440)
        Me.BTN04.Name = "BTN04"
        Me.BTN04.Size = New System.Drawing.Size(32, 24)
        Me.BTN04.TabIndex = 4
        Me.BTN04.Text = "D"
        Me.BTN04.UseVisualStyleBackColor = False
        '
        'BTN03
        '
        Me.BTN03.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN03.Location = New System.Drawing.Point(96, 440)
        Me.BTN03.Name = "BTN03"
        Me.BTN03.Size = New System.Drawing.Size(32, 24)
        Me.BTN03.TabIndex = 3
        Me.BTN03.Text = "C"
        Me.BTN03.UseVisualStyleBackColor = False
        '
        'BTN02
        '
        Me.BTN02.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN02.Location = New System.Drawing.Point(56, 440)
        Me.BTN02.Name = "BTN02"
        Me.BTN02.Size = New System.Drawing.Size(32, 24)
        Me.BTN02.TabIndex = 2
        Me.BTN02.Text = "B"
        Me.BTN02.UseVisualStyleBackColor = False
        '
        'BTN01
        '
        Me.BTN01.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN01.Location = New System.Drawing.Point(16, 440)
        Me.BTN01.Name = "BTN01"
        Me.BTN01.Size = New System.Drawing.Size(32, 24)
        Me.BTN01.TabIndex = 1
        Me.BTN01.Text = "A"
        Me.BTN01.UseVisualStyleBackColor = False
        '
        'PicBox
        '
        Me.PicBox.Controls.Add(Me.LetterBTN)
        Me.PicBox.Controls.Add(Me.Pic15)
        Me.PicBox.Controls.Add(Me.Pic14)
        Me.PicBox.Controls.Add(Me.Pic13)
        Me.PicBox.Controls.Add(Me.Pic12)
        Me.PicBox.Controls.Add(Me.Pic11)
        Me.PicBox.Controls.Add(Me.Pic10)
        Me.PicBox.Controls.Add(Me.Pic09)
        Me.PicBox.Controls.Add(Me.Pic08)
        Me.PicBox.Controls.Add(Me.Pic07)
        Me.PicBox.Controls.Add(Me.Pic06)
        Me.PicBox.Controls.Add(Me.Pic05)
        Me.PicBox.Controls.Add(Me.Pic04)
        Me.PicBox.Controls.Add(Me.Pic03)
        Me.PicBox.Controls.Add(Me.Pic02)
        Me.PicBox.Controls.Add(Me.Pic01)
        Me.PicBox.Location = New System.Drawing.Point(16, 24)
        Me.PicBox.Name = "PicBox"
        Me.PicBox.Size = New System.Drawing.Size(512, 400)
        Me.PicBox.TabIndex = 0
        Me.PicBox.TabStop = False
        '
        'LetterBTN
        '
        Me.LetterBTN.BackColor = System.Drawing.Color.LawnGreen
        Me.LetterBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LetterBTN.Location = New System.Drawing.Point(224, 16)
        Me.LetterBTN.Name = "LetterBTN"
        Me.LetterBTN.Size = New System.Drawing.Size(64, 48)
        Me.LetterBTN.TabIndex = 15
        Me.LetterBTN.Text = "A"
        Me.LetterBTN.UseVisualStyleBackColor = False
        '
        'Pic15
        '
        Me.Pic15.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic15.Location = New System.Drawing.Point(408, 304)
        Me.Pic15.Name = "Pic15"
        Me.Pic15.Size = New System.Drawing.Size(80, 64)
        Me.Pic15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic15.TabIndex = 14
        Me.Pic15.TabStop = False
        '
        'Pic14
        '
        Me.Pic14.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic14.Location = New System.Drawing.Point(312, 304)
        Me.Pic14.Name = "Pic14"
        Me.Pic14.Size = New System.Drawing.Size(80, 64)
        Me.Pic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic14.TabIndex = 13
        Me.Pic14.TabStop = False
        '
        'Pic13
        '
        Me.Pic13.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic13.Location = New System.Drawing.Point(216, 304)
        Me.Pic13.Name = "Pic13"
        Me.Pic13.Size = New System.Drawing.Size(80, 64)
        Me.Pic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic13.TabIndex = 12
        Me.Pic13.TabStop = False
        '
        'Pic12
        '
        Me.Pic12.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic12.Location = New System.Drawing.Point(120, 304)
        Me.Pic12.Name = "Pic12"
        Me.Pic12.Size = New System.Drawing.Size(80, 64)
        Me.Pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic12.TabIndex = 11
        Me.Pic12.TabStop = False
        '
        'Pic11
        '
        Me.Pic11.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic11.Location = New System.Drawing.Point(24, 304)
        Me.Pic11.Name = "Pic11"
        Me.Pic11.Size = New System.Drawing.Size(80, 64)
        Me.Pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic11.TabIndex = 10
        Me.Pic11.TabStop = False
        '
        'Pic10
        '
        Me.Pic10.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic10.Location = New System.Drawing.Point(408, 200)
        Me.Pic10.Name = "Pic10"
        Me.Pic10.Size = New System.Drawing.Size(80, 64)
        Me.Pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic10.TabIndex = 9
        Me.Pic10.TabStop = False
        '
        'Pic09
        '
        Me.Pic09.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic09.Location = New System.Drawing.Point(312, 200)
        Me.Pic09.Name = "Pic09"
        Me.Pic09.Size = New System.Drawing.Size(80, 64)
        Me.Pic09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic09.TabIndex = 8
        Me.Pic09.TabStop = False
        '
        'Pic08
        '
        Me.Pic08.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic08.Location = New System.Drawing.Point(216, 200)
        Me.Pic08.Name = "Pic08"
        Me.Pic08.Size = New System.Drawing.Size(80, 64)
        Me.Pic08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic08.TabIndex = 7
        Me.Pic08.TabStop = False
        '
        'Pic07
        '
        Me.Pic07.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic07.Location = New System.Drawing.Point(120, 200)
        Me.Pic07.Name = "Pic07"
        Me.Pic07.Size = New System.Drawing.Size(80, 64)
        Me.Pic07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic07.TabIndex = 6
        Me.Pic07.TabStop = False
        '
        'Pic06
        '
        Me.Pic06.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic06.Location = New System.Drawing.Point(24, 200)
        Me.Pic06.Name = "Pic06"
        Me.Pic06.Size = New System.Drawing.Size(80, 64)
        Me.Pic06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic06.TabIndex = 5
        Me.Pic06.TabStop = False
        '
        'Pic05
        '
        Me.Pic05.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic05.Location = New System.Drawing.Point(408, 96)
        Me.Pic05.Name = "Pic05"
        Me.Pic05.Size = New System.Drawing.Size(80, 64)
        Me.Pic05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic05.TabIndex = 4
        Me.Pic05.TabStop = False
        '
        'Pic04
        '
        Me.Pic04.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic04.Location = New System.Drawing.Point(312, 96)
        Me.Pic04.Name = "Pic04"
        Me.Pic04.Size = New System.Drawing.Size(80, 64)
        Me.Pic04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic04.TabIndex = 3
        Me.Pic04.TabStop = False
        '
        'Pic03
        '
        Me.Pic03.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic03.Location = New System.Drawing.Point(216, 96)
        Me.Pic03.Name = "Pic03"
        Me.Pic03.Size = New System.Drawing.Size(80, 64)
        Me.Pic03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic03.TabIndex = 2
        Me.Pic03.TabStop = False
        '
        'Pic02
        '
        Me.Pic02.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic02.Location = New System.Drawing.Point(120, 96)
        Me.Pic02.Name = "Pic02"
        Me.Pic02.Size = New System.Drawing.Size(80, 64)
        Me.Pic02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic02.TabIndex = 1
        Me.Pic02.TabStop = False
        '
        'Pic01
        '
        Me.Pic01.BackColor = System.Drawing.Color.LawnGreen
        Me.Pic01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic01.Location = New System.Drawing.Point(24, 96)
        Me.Pic01.Name = "Pic01"
        Me.Pic01.Size = New System.Drawing.Size(80, 64)
        Me.Pic01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic01.TabIndex = 0
        Me.Pic01.TabStop = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem5, Me.MnuHelp})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MSpeechChars, Me.mMoveAgent, Me.mCursors, Me.mPlay})
        Me.MenuItem1.Text = "Setting"
        '
        'MSpeechChars
        '
        Me.MSpeechChars.Index = 0
        Me.MSpeechChars.Text = "Speech Characters"
        '
        'mMoveAgent
        '
        Me.mMoveAgent.Index = 1
        Me.mMoveAgent.Text = "Move Characters"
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
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mAddPics})
        Me.MenuItem5.Text = "Pictures"
        '
        'mAddPics
        '
        Me.mAddPics.Index = 0
        Me.mAddPics.Text = "Add  Pictures"
        '
        'MnuHelp
        '
        Me.MnuHelp.Index = 2
        Me.MnuHelp.Text = "Help"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(800, 25)
        Me.ToolStrip1.TabIndex = 9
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
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 571)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(800, 22)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(93, 17)
        Me.ToolStripStatusLabel1.Text = "Click on picture"
        '
        'LearnWords
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(800, 593)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MainBox)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "LearnWords"
        Me.Text = "Learn Words"
        Me.MainBox.ResumeLayout(False)
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisplayPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PicBox.ResumeLayout(False)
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
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
