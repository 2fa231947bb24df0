<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MyCanvas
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
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MusicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MyCanvas))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.PicturesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewPictureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenPictureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavePictureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MusicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonOthers = New System.Windows.Forms.Button()
        Me.ButtonOrange = New System.Windows.Forms.Button()
        Me.ButtonPurple = New System.Windows.Forms.Button()
        Me.ButtonMagenta = New System.Windows.Forms.Button()
        Me.ButtonYellow = New System.Windows.Forms.Button()
        Me.ButtonBrown = New System.Windows.Forms.Button()
        Me.ButtonBlack = New System.Windows.Forms.Button()
        Me.ButtonBlue = New System.Windows.Forms.Button()
        Me.ButtonGreen = New System.Windows.Forms.Button()
        Me.ButtonRed = New System.Windows.Forms.Button()
        Me.ButtonTool1 = New System.Windows.Forms.Button()
        Me.ButtonTool2 = New System.Windows.Forms.Button()
        Me.ButtonTool3 = New System.Windows.Forms.Button()
        Me.ButtonKit1 = New System.Windows.Forms.Button()
        Me.ButtonKit2 = New System.Windows.Forms.Button()
        Me.ButtonKit3 = New System.Windows.Forms.Button()
        Me.ButtonKit4 = New System.Windows.Forms.Button()
        Me.Mainpic = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.AxMMControl1 = New AxMCI.AxMMControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButtonKit16 = New System.Windows.Forms.Button()
        Me.ButtonKit15 = New System.Windows.Forms.Button()
        Me.ButtonKit14 = New System.Windows.Forms.Button()
        Me.ButtonKit13 = New System.Windows.Forms.Button()
        Me.ButtonKit12 = New System.Windows.Forms.Button()
        Me.ButtonKit11 = New System.Windows.Forms.Button()
        Me.ButtonKit10 = New System.Windows.Forms.Button()
        Me.ButtonKit9 = New System.Windows.Forms.Button()
        Me.ButtonKit8 = New System.Windows.Forms.Button()
        Me.ButtonKit7 = New System.Windows.Forms.Button()
        Me.ButtonKit6 = New System.Windows.Forms.Button()
        Me.ButtonKit5 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.Mainpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PicturesToolStripMenuItem, Me.SettingsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(831, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'PicturesToolStripMenuItem
        '
        Me.PicturesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewPictureToolStripMenuItem, Me.OpenPictureToolStripMenuItem, Me.SavePictureToolStripMenuItem, Me.ExitToolStripMenuItem1})
        Me.PicturesToolStripMenuItem.Name = "PicturesToolStripMenuItem"
        Me.PicturesToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.PicturesToolStripMenuItem.Text = "File"
        '
        'NewPictureToolStripMenuItem
        '
        Me.NewPictureToolStripMenuItem.Name = "NewPictureToolStripMenuItem"
        Me.NewPictureToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.NewPictureToolStripMenuItem.Text = "New"
        '
        'OpenPictureToolStripMenuItem
        '
        Me.OpenPictureToolStripMenuItem.Name = "OpenPictureToolStripMenuItem"
        Me.OpenPictureToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.OpenPictureToolStripMenuItem.Text = "Open"
        '
        'SavePictureToolStripMenuItem
        '
        Me.SavePictureToolStripMenuItem.Name = "SavePictureToolStripMenuItem"
        Me.SavePictureToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.SavePictureToolStripMenuItem.Text = "Save"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MusicToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'MusicToolStripMenuItem
        '
        Me.MusicToolStripMenuItem.Name = "MusicToolStripMenuItem"
        Me.MusicToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.MusicToolStripMenuItem.Text = "Music"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 676)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(831, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton7, Me.ToolStripButton6, Me.ToolStripButton11, Me.ToolStripButton1, Me.ToolStripButton4, Me.ToolStripButton5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(831, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "ToolStripButton7"
        Me.ToolStripButton7.ToolTipText = "New Canvas"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.ToolTipText = "Open my canvas"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "ToolStripButton11"
        Me.ToolStripButton11.ToolTipText = "Store my canvas"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Play and stop music"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "Help"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.ToolTipText = "Start again"
        '
        'ButtonOthers
        '
        Me.ButtonOthers.BackColor = System.Drawing.Color.White
        Me.ButtonOthers.BackgroundImage = CType(resources.GetObject("ButtonOthers.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOthers.Location = New System.Drawing.Point(433, 24)
        Me.ButtonOthers.Name = "ButtonOthers"
        Me.ButtonOthers.Size = New System.Drawing.Size(28, 24)
        Me.ButtonOthers.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.ButtonOthers, "Select your color")
        Me.ButtonOthers.UseVisualStyleBackColor = False
        '
        'ButtonOrange
        '
        Me.ButtonOrange.BackColor = System.Drawing.Color.Orange
        Me.ButtonOrange.Location = New System.Drawing.Point(395, 24)
        Me.ButtonOrange.Name = "ButtonOrange"
        Me.ButtonOrange.Size = New System.Drawing.Size(28, 24)
        Me.ButtonOrange.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.ButtonOrange, "Orange Color")
        Me.ButtonOrange.UseVisualStyleBackColor = False
        '
        'ButtonPurple
        '
        Me.ButtonPurple.BackColor = System.Drawing.Color.Purple
        Me.ButtonPurple.Location = New System.Drawing.Point(361, 24)
        Me.ButtonPurple.Name = "ButtonPurple"
        Me.ButtonPurple.Size = New System.Drawing.Size(28, 24)
        Me.ButtonPurple.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.ButtonPurple, "Purple Color")
        Me.ButtonPurple.UseVisualStyleBackColor = False
        '
        'ButtonMagenta
        '
        Me.ButtonMagenta.BackColor = System.Drawing.Color.Magenta
        Me.ButtonMagenta.Location = New System.Drawing.Point(327, 24)
        Me.ButtonMagenta.Name = "ButtonMagenta"
        Me.ButtonMagenta.Size = New System.Drawing.Size(28, 24)
        Me.ButtonMagenta.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.ButtonMagenta, "Magenta Color")
        Me.ButtonMagenta.UseVisualStyleBackColor = False
        '
        'ButtonYellow
        '
        Me.ButtonYellow.BackColor = System.Drawing.Color.Yellow
        Me.ButtonYellow.Location = New System.Drawing.Point(293, 24)
        Me.ButtonYellow.Name = "ButtonYellow"
        Me.ButtonYellow.Size = New System.Drawing.Size(28, 24)
        Me.ButtonYellow.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.ButtonYellow, "Yellow Color")
        Me.ButtonYellow.UseVisualStyleBackColor = False
        '
        'ButtonBrown
        '
        Me.ButtonBrown.BackColor = System.Drawing.Color.Brown
        Me.ButtonBrown.Location = New System.Drawing.Point(249, 24)
        Me.ButtonBrown.Name = "ButtonBrown"
        Me.ButtonBrown.Size = New System.Drawing.Size(28, 24)
        Me.ButtonBrown.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ButtonBrown, "Brown Color")
        Me.ButtonBrown.UseVisualStyleBackColor = False
        '
        'ButtonBlack
        '
        Me.ButtonBlack.BackColor = System.Drawing.Color.Black
        Me.ButtonBlack.Location = New System.Drawing.Point(203, 24)
        Me.ButtonBlack.Name = "ButtonBlack"
        Me.ButtonBlack.Size = New System.Drawing.Size(28, 24)
        Me.ButtonBlack.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.ButtonBlack, "Black Color")
        Me.ButtonBlack.UseVisualStyleBackColor = False
        '
        'ButtonBlue
        '
        Me.ButtonBlue.BackColor = System.Drawing.Color.Blue
        Me.ButtonBlue.Location = New System.Drawing.Point(156, 24)
        Me.ButtonBlue.Name = "ButtonBlue"
        Me.ButtonBlue.Size = New System.Drawing.Size(28, 24)
        Me.ButtonBlue.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.ButtonBlue, "Blue Color")
        Me.ButtonBlue.UseVisualStyleBackColor = False
        '
        'ButtonGreen
        '
        Me.ButtonGreen.BackColor = System.Drawing.Color.Green
        Me.ButtonGreen.Location = New System.Drawing.Point(109, 24)
        Me.ButtonGreen.Name = "ButtonGreen"
        Me.ButtonGreen.Size = New System.Drawing.Size(28, 24)
        Me.ButtonGreen.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.ButtonGreen, "Green Color")
        Me.ButtonGreen.UseVisualStyleBackColor = False
        '
        'ButtonRed
        '
        Me.ButtonRed.BackColor = System.Drawing.Color.Red
        Me.ButtonRed.Location = New System.Drawing.Point(63, 24)
        Me.ButtonRed.Name = "ButtonRed"
        Me.ButtonRed.Size = New System.Drawing.Size(28, 24)
        Me.ButtonRed.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ButtonRed, "Red Color")
        Me.ButtonRed.UseVisualStyleBackColor = False
        '
        'ButtonTool1
        '
        Me.ButtonTool1.BackgroundImage = CType(resources.GetObject("ButtonTool1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonTool1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonTool1.Location = New System.Drawing.Point(30, 19)
        Me.ButtonTool1.Name = "ButtonTool1"
        Me.ButtonTool1.Size = New System.Drawing.Size(43, 39)
        Me.ButtonTool1.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.ButtonTool1, "Painting")
        Me.ButtonTool1.UseVisualStyleBackColor = True
        '
        'ButtonTool2
        '
        Me.ButtonTool2.BackgroundImage = CType(resources.GetObject("ButtonTool2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonTool2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonTool2.Location = New System.Drawing.Point(30, 76)
        Me.ButtonTool2.Name = "ButtonTool2"
        Me.ButtonTool2.Size = New System.Drawing.Size(43, 39)
        Me.ButtonTool2.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.ButtonTool2, "Back Ground")
        Me.ButtonTool2.UseVisualStyleBackColor = True
        '
        'ButtonTool3
        '
        Me.ButtonTool3.BackgroundImage = CType(resources.GetObject("ButtonTool3.BackgroundImage"), System.Drawing.Image)
        Me.ButtonTool3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonTool3.Location = New System.Drawing.Point(30, 139)
        Me.ButtonTool3.Name = "ButtonTool3"
        Me.ButtonTool3.Size = New System.Drawing.Size(43, 39)
        Me.ButtonTool3.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.ButtonTool3, "Shapes")
        Me.ButtonTool3.UseVisualStyleBackColor = True
        Me.ButtonTool3.Visible = False
        '
        'ButtonKit1
        '
        Me.ButtonKit1.BackgroundImage = CType(resources.GetObject("ButtonKit1.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonKit1.Location = New System.Drawing.Point(6, 19)
        Me.ButtonKit1.Name = "ButtonKit1"
        Me.ButtonKit1.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit1.TabIndex = 19
        Me.ButtonKit1.UseVisualStyleBackColor = True
        '
        'ButtonKit2
        '
        Me.ButtonKit2.BackgroundImage = CType(resources.GetObject("ButtonKit2.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonKit2.Location = New System.Drawing.Point(68, 19)
        Me.ButtonKit2.Name = "ButtonKit2"
        Me.ButtonKit2.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit2.TabIndex = 20
        Me.ButtonKit2.UseVisualStyleBackColor = True
        '
        'ButtonKit3
        '
        Me.ButtonKit3.BackgroundImage = CType(resources.GetObject("ButtonKit3.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonKit3.Location = New System.Drawing.Point(6, 76)
        Me.ButtonKit3.Name = "ButtonKit3"
        Me.ButtonKit3.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit3.TabIndex = 21
        Me.ButtonKit3.UseVisualStyleBackColor = True
        '
        'ButtonKit4
        '
        Me.ButtonKit4.BackgroundImage = CType(resources.GetObject("ButtonKit4.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonKit4.Location = New System.Drawing.Point(68, 76)
        Me.ButtonKit4.Name = "ButtonKit4"
        Me.ButtonKit4.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit4.TabIndex = 22
        Me.ButtonKit4.UseVisualStyleBackColor = True
        '
        'Mainpic
        '
        Me.Mainpic.BackColor = System.Drawing.Color.White
        Me.Mainpic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Mainpic.Location = New System.Drawing.Point(144, 61)
        Me.Mainpic.Name = "Mainpic"
        Me.Mainpic.Size = New System.Drawing.Size(540, 532)
        Me.Mainpic.TabIndex = 3
        Me.Mainpic.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox2.Controls.Add(Me.ButtonOthers)
        Me.GroupBox2.Controls.Add(Me.ButtonOrange)
        Me.GroupBox2.Controls.Add(Me.ButtonPurple)
        Me.GroupBox2.Controls.Add(Me.ButtonMagenta)
        Me.GroupBox2.Controls.Add(Me.ButtonYellow)
        Me.GroupBox2.Controls.Add(Me.ButtonBrown)
        Me.GroupBox2.Controls.Add(Me.ButtonBlack)
        Me.GroupBox2.Controls.Add(Me.ButtonBlue)
        Me.GroupBox2.Controls.Add(Me.ButtonGreen)
        Me.GroupBox2.Controls.Add(Me.ButtonRed)
        Me.GroupBox2.Location = New System.Drawing.Point(144, 600)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(540, 70)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Color Box"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonTool3)
        Me.GroupBox1.Controls.Add(Me.ButtonTool2)
        Me.GroupBox1.Controls.Add(Me.ButtonTool1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(117, 512)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tools"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ButtonKit16)
        Me.GroupBox3.Controls.Add(Me.ButtonKit15)
        Me.GroupBox3.Controls.Add(Me.ButtonKit14)
        Me.GroupBox3.Controls.Add(Me.ButtonKit13)
        Me.GroupBox3.Controls.Add(Me.ButtonKit12)
        Me.GroupBox3.Controls.Add(Me.ButtonKit11)
        Me.GroupBox3.Controls.Add(Me.ButtonKit10)
        Me.GroupBox3.Controls.Add(Me.ButtonKit9)
        Me.GroupBox3.Controls.Add(Me.ButtonKit8)
        Me.GroupBox3.Controls.Add(Me.ButtonKit7)
        Me.GroupBox3.Controls.Add(Me.ButtonKit6)
        Me.GroupBox3.Controls.Add(Me.ButtonKit5)
        Me.GroupBox3.Controls.Add(Me.ButtonKit4)
        Me.GroupBox3.Controls.Add(Me.ButtonKit3)
        Me.GroupBox3.Controls.Add(Me.ButtonKit2)
        Me.GroupBox3.Controls.Add(Me.ButtonKit1)
        Me.GroupBox3.Location = New System.Drawing.Point(701, 61)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(117, 499)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Kit"
        '
        'ButtonKit16
        '
        Me.ButtonKit16.BackgroundImage = CType(resources.GetObject("ButtonKit16.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonKit16.Location = New System.Drawing.Point(68, 439)
        Me.ButtonKit16.Name = "ButtonKit16"
        Me.ButtonKit16.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit16.TabIndex = 34
        Me.ButtonKit16.UseVisualStyleBackColor = True
        '
        'ButtonKit15
        '
        Me.ButtonKit15.BackgroundImage = CType(resources.GetObject("ButtonKit15.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonKit15.Location = New System.Drawing.Point(6, 439)
        Me.ButtonKit15.Name = "ButtonKit15"
        Me.ButtonKit15.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit15.TabIndex = 33
        Me.ButtonKit15.UseVisualStyleBackColor = True
        '
        'ButtonKit14
        '
        Me.ButtonKit14.BackgroundImage = CType(resources.GetObject("ButtonKit14.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonKit14.Location = New System.Drawing.Point(68, 381)
        Me.ButtonKit14.Name = "ButtonKit14"
        Me.ButtonKit14.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit14.TabIndex = 32
        Me.ButtonKit14.UseVisualStyleBackColor = True
        '
        'ButtonKit13
        '
        Me.ButtonKit13.BackgroundImage = CType(resources.GetObject("ButtonKit13.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonKit13.Location = New System.Drawing.Point(6, 381)
        Me.ButtonKit13.Name = "ButtonKit13"
        Me.ButtonKit13.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit13.TabIndex = 31
        Me.ButtonKit13.UseVisualStyleBackColor = True
        '
        'ButtonKit12
        '
        Me.ButtonKit12.BackgroundImage = CType(resources.GetObject("ButtonKit12.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonKit12.Location = New System.Drawing.Point(68, 323)
        Me.ButtonKit12.Name = "ButtonKit12"
        Me.ButtonKit12.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit12.TabIndex = 30
        Me.ButtonKit12.UseVisualStyleBackColor = True
        '
        'ButtonKit11
        '
        Me.ButtonKit11.BackgroundImage = CType(resources.GetObject("ButtonKit11.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonKit11.Location = New System.Drawing.Point(6, 323)
        Me.ButtonKit11.Name = "ButtonKit11"
        Me.ButtonKit11.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit11.TabIndex = 29
        Me.ButtonKit11.UseVisualStyleBackColor = True
        '
        'ButtonKit10
        '
        Me.ButtonKit10.BackgroundImage = CType(resources.GetObject("ButtonKit10.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonKit10.Location = New System.Drawing.Point(68, 263)
        Me.ButtonKit10.Name = "ButtonKit10"
        Me.ButtonKit10.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit10.TabIndex = 28
        Me.ButtonKit10.UseVisualStyleBackColor = True
        '
        'ButtonKit9
        '
        Me.ButtonKit9.BackgroundImage = CType(resources.GetObject("ButtonKit9.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonKit9.Location = New System.Drawing.Point(6, 263)
        Me.ButtonKit9.Name = "ButtonKit9"
        Me.ButtonKit9.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit9.TabIndex = 27
        Me.ButtonKit9.UseVisualStyleBackColor = True
        '
        'ButtonKit8
        '
        Me.ButtonKit8.BackgroundImage = CType(resources.GetObject("ButtonKit8.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonKit8.Location = New System.Drawing.Point(68, 204)
        Me.ButtonKit8.Name = "ButtonKit8"
        Me.ButtonKit8.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit8.TabIndex = 26
        Me.ButtonKit8.UseVisualStyleBackColor = True
        '
        'ButtonKit7
        '
        Me.ButtonKit7.BackgroundImage = CType(resources.GetObject("ButtonKit7.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonKit7.Location = New System.Drawing.Point(6, 204)
        Me.ButtonKit7.Name = "ButtonKit7"
        Me.ButtonKit7.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit7.TabIndex = 25
        Me.ButtonKit7.UseVisualStyleBackColor = True
        '
        'ButtonKit6
        '
        Me.ButtonKit6.BackgroundImage = CType(resources.GetObject("ButtonKit6.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonKit6.Location = New System.Drawing.Point(68, 139)
        Me.ButtonKit6.Name = "ButtonKit6"
        Me.ButtonKit6.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit6.TabIndex = 24
        Me.ButtonKit6.UseVisualStyleBackColor = True
        '
        'ButtonKit5
        '
        Me.ButtonKit5.BackgroundImage = CType(resources.GetObject("ButtonKit5.BackgroundImage"), System.Drawing.Image)
        Me.ButtonKit5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonKit5.Location = New System.Drawing.Point(6, 139)
        Me.ButtonKit5.Name = "ButtonKit5"
        Me.ButtonKit5.Size = New System.Drawing.Size(43, 39)
        Me.ButtonKit5.TabIndex = 23
        Me.ButtonKit5.UseVisualStyleBackColor = True
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(305, 296)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 32)
        Me.AxMMControl1.TabIndex = 47
        Me.AxMMControl1.Visible = False
        '
        'MyCanvas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(831, 698)
        Me.Controls.Add(Me.AxMMControl1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Mainpic)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MyCanvas"
        Me.Text = "My Canvas"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.Mainpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Mainpic As System.Windows.Forms.PictureBox
    Friend WithEvents PicturesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents NewPictureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenPictureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonOthers As System.Windows.Forms.Button
    Friend WithEvents ButtonOrange As System.Windows.Forms.Button
    Friend WithEvents ButtonPurple As System.Windows.Forms.Button
    Friend WithEvents ButtonMagenta As System.Windows.Forms.Button
    Friend WithEvents ButtonYellow As System.Windows.Forms.Button
    Friend WithEvents ButtonBrown As System.Windows.Forms.Button
    Friend WithEvents ButtonBlack As System.Windows.Forms.Button
    Friend WithEvents ButtonBlue As System.Windows.Forms.Button
    Friend WithEvents ButtonGreen As System.Windows.Forms.Button
    Friend WithEvents ButtonRed As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SavePictureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonTool1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonKit3 As System.Windows.Forms.Button
    Friend WithEvents ButtonKit2 As System.Windows.Forms.Button
    Friend WithEvents ButtonKit1 As System.Windows.Forms.Button
    Friend WithEvents ButtonKit4 As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonKit8 As System.Windows.Forms.Button
    Friend WithEvents ButtonKit7 As System.Windows.Forms.Button
    Friend WithEvents ButtonKit6 As System.Windows.Forms.Button
    Friend WithEvents ButtonKit5 As System.Windows.Forms.Button
    Friend WithEvents ButtonTool2 As System.Windows.Forms.Button
    Friend WithEvents ButtonKit16 As System.Windows.Forms.Button
    Friend WithEvents ButtonKit15 As System.Windows.Forms.Button
    Friend WithEvents ButtonKit14 As System.Windows.Forms.Button
    Friend WithEvents ButtonKit13 As System.Windows.Forms.Button
    Friend WithEvents ButtonKit12 As System.Windows.Forms.Button
    Friend WithEvents ButtonKit11 As System.Windows.Forms.Button
    Friend WithEvents ButtonKit10 As System.Windows.Forms.Button
    Friend WithEvents ButtonKit9 As System.Windows.Forms.Button
    Friend WithEvents ButtonTool3 As System.Windows.Forms.Button
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
End Class
