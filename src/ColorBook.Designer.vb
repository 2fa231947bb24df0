<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ColorBook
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ColorBook))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.PicturesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NextPictureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreviousPictureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnyPictureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavePictureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mPlay = New System.Windows.Forms.ToolStripMenuItem()
        Me.CursorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnimationCharactersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cbBTNothers = New System.Windows.Forms.Button()
        Me.cbBTNorange = New System.Windows.Forms.Button()
        Me.cbBTNpurple = New System.Windows.Forms.Button()
        Me.cbBTNspg = New System.Windows.Forms.Button()
        Me.cbBTNyellow = New System.Windows.Forms.Button()
        Me.cbBTNbrown = New System.Windows.Forms.Button()
        Me.cbBTNblack = New System.Windows.Forms.Button()
        Me.cbBTNblue = New System.Windows.Forms.Button()
        Me.cbBTNlime = New System.Windows.Forms.Button()
        Me.cbBTNred = New System.Windows.Forms.Button()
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
        Me.Mainpic = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.BTNPicNo = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.AxMMControl1 = New AxMCI.AxMMControl()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.Mainpic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PicturesToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(846, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'PicturesToolStripMenuItem
        '
        Me.PicturesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NextPictureToolStripMenuItem, Me.PreviousPictureToolStripMenuItem, Me.AnyPictureToolStripMenuItem, Me.SavePictureToolStripMenuItem})
        Me.PicturesToolStripMenuItem.Name = "PicturesToolStripMenuItem"
        Me.PicturesToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.PicturesToolStripMenuItem.Text = "Paintings"
        '
        'NextPictureToolStripMenuItem
        '
        Me.NextPictureToolStripMenuItem.Name = "NextPictureToolStripMenuItem"
        Me.NextPictureToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.NextPictureToolStripMenuItem.Text = "Next Painting"
        '
        'PreviousPictureToolStripMenuItem
        '
        Me.PreviousPictureToolStripMenuItem.Name = "PreviousPictureToolStripMenuItem"
        Me.PreviousPictureToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.PreviousPictureToolStripMenuItem.Text = "Previous Painting"
        '
        'AnyPictureToolStripMenuItem
        '
        Me.AnyPictureToolStripMenuItem.Name = "AnyPictureToolStripMenuItem"
        Me.AnyPictureToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.AnyPictureToolStripMenuItem.Text = "Any Painting"
        '
        'SavePictureToolStripMenuItem
        '
        Me.SavePictureToolStripMenuItem.Name = "SavePictureToolStripMenuItem"
        Me.SavePictureToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.SavePictureToolStripMenuItem.Text = "Store my painting"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mPlay, Me.CursorsToolStripMenuItem, Me.AnimationCharactersToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'mPlay
        '
        Me.mPlay.Name = "mPlay"
        Me.mPlay.Size = New System.Drawing.Size(188, 22)
        Me.mPlay.Text = "Play Music - On"
        '
        'CursorsToolStripMenuItem
        '
        Me.CursorsToolStripMenuItem.Name = "CursorsToolStripMenuItem"
        Me.CursorsToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.CursorsToolStripMenuItem.Text = "Cursors"
        '
        'AnimationCharactersToolStripMenuItem
        '
        Me.AnimationCharactersToolStripMenuItem.Name = "AnimationCharactersToolStripMenuItem"
        Me.AnimationCharactersToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.AnimationCharactersToolStripMenuItem.Text = "Animation Characters"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 603)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(846, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton7, Me.ToolStripButton6, Me.ToolStripButton12, Me.ToolStripButton11, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripLabel3, Me.ToolStripComboBox2, Me.ToolStripLabel1, Me.ToolStripLabel2, Me.ToolStripComboBox1, Me.ToolStripButton13, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton10})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(846, 25)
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
        Me.ToolStripButton7.ToolTipText = "Previous Painting"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.ToolTipText = "Next Painting"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "ToolStripButton12"
        Me.ToolStripButton12.ToolTipText = "Any Painting"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "ToolStripButton11"
        Me.ToolStripButton11.ToolTipText = "Store my painting"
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
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Cursors"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        Me.ToolStripButton3.ToolTipText = "Animation Characters"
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
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(74, 22)
        Me.ToolStripLabel3.Text = "Go to Painting"
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(75, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripLabel1.Text = "                                   "
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(65, 22)
        Me.ToolStripLabel2.Text = "Pencil Width"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(75, 25)
        Me.ToolStripComboBox1.Text = "3"
        Me.ToolStripComboBox1.ToolTipText = "Set pencil width for free hand drawing"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "ToolStripButton13"
        Me.ToolStripButton13.ToolTipText = "Spray colors"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "ToolStripButton8"
        Me.ToolStripButton8.ToolTipText = "Free hand drawing with pencils"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "ToolStripButton9"
        Me.ToolStripButton9.ToolTipText = "Filling pictures with colors"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "ToolStripButton10"
        Me.ToolStripButton10.ToolTipText = "Select image to draw "
        '
        'cbBTNothers
        '
        Me.cbBTNothers.BackColor = System.Drawing.Color.White
        Me.cbBTNothers.BackgroundImage = CType(resources.GetObject("cbBTNothers.BackgroundImage"), System.Drawing.Image)
        Me.cbBTNothers.Location = New System.Drawing.Point(205, 72)
        Me.cbBTNothers.Name = "cbBTNothers"
        Me.cbBTNothers.Size = New System.Drawing.Size(28, 24)
        Me.cbBTNothers.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.cbBTNothers, "Select your color")
        Me.cbBTNothers.UseVisualStyleBackColor = False
        '
        'cbBTNorange
        '
        Me.cbBTNorange.BackColor = System.Drawing.Color.Orange
        Me.cbBTNorange.Location = New System.Drawing.Point(159, 72)
        Me.cbBTNorange.Name = "cbBTNorange"
        Me.cbBTNorange.Size = New System.Drawing.Size(28, 24)
        Me.cbBTNorange.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.cbBTNorange, "Orange Color")
        Me.cbBTNorange.UseVisualStyleBackColor = False
        '
        'cbBTNpurple
        '
        Me.cbBTNpurple.BackColor = System.Drawing.Color.Purple
        Me.cbBTNpurple.Location = New System.Drawing.Point(112, 72)
        Me.cbBTNpurple.Name = "cbBTNpurple"
        Me.cbBTNpurple.Size = New System.Drawing.Size(28, 24)
        Me.cbBTNpurple.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.cbBTNpurple, "Purple Color")
        Me.cbBTNpurple.UseVisualStyleBackColor = False
        '
        'cbBTNspg
        '
        Me.cbBTNspg.BackColor = System.Drawing.Color.Magenta
        Me.cbBTNspg.Location = New System.Drawing.Point(65, 72)
        Me.cbBTNspg.Name = "cbBTNspg"
        Me.cbBTNspg.Size = New System.Drawing.Size(28, 24)
        Me.cbBTNspg.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.cbBTNspg, "Magenta Color")
        Me.cbBTNspg.UseVisualStyleBackColor = False
        '
        'cbBTNyellow
        '
        Me.cbBTNyellow.BackColor = System.Drawing.Color.Yellow
        Me.cbBTNyellow.Location = New System.Drawing.Point(19, 72)
        Me.cbBTNyellow.Name = "cbBTNyellow"
        Me.cbBTNyellow.Size = New System.Drawing.Size(28, 24)
        Me.cbBTNyellow.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.cbBTNyellow, "Yellow Color")
        Me.cbBTNyellow.UseVisualStyleBackColor = False
        '
        'cbBTNbrown
        '
        Me.cbBTNbrown.BackColor = System.Drawing.Color.Brown
        Me.cbBTNbrown.Location = New System.Drawing.Point(205, 24)
        Me.cbBTNbrown.Name = "cbBTNbrown"
        Me.cbBTNbrown.Size = New System.Drawing.Size(28, 24)
        Me.cbBTNbrown.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.cbBTNbrown, "Brown Color")
        Me.cbBTNbrown.UseVisualStyleBackColor = False
        '
        'cbBTNblack
        '
        Me.cbBTNblack.BackColor = System.Drawing.Color.Black
        Me.cbBTNblack.Location = New System.Drawing.Point(159, 24)
        Me.cbBTNblack.Name = "cbBTNblack"
        Me.cbBTNblack.Size = New System.Drawing.Size(28, 24)
        Me.cbBTNblack.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.cbBTNblack, "Black Color")
        Me.cbBTNblack.UseVisualStyleBackColor = False
        '
        'cbBTNblue
        '
        Me.cbBTNblue.BackColor = System.Drawing.Color.Blue
        Me.cbBTNblue.Location = New System.Drawing.Point(112, 24)
        Me.cbBTNblue.Name = "cbBTNblue"
        Me.cbBTNblue.Size = New System.Drawing.Size(28, 24)
        Me.cbBTNblue.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cbBTNblue, "Blue Color")
        Me.cbBTNblue.UseVisualStyleBackColor = False
        '
        'cbBTNlime
        '
        Me.cbBTNlime.BackColor = System.Drawing.Color.Green
        Me.cbBTNlime.Location = New System.Drawing.Point(65, 24)
        Me.cbBTNlime.Name = "cbBTNlime"
        Me.cbBTNlime.Size = New System.Drawing.Size(28, 24)
        Me.cbBTNlime.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cbBTNlime, "Green Color")
        Me.cbBTNlime.UseVisualStyleBackColor = False
        '
        'cbBTNred
        '
        Me.cbBTNred.BackColor = System.Drawing.Color.Red
        Me.cbBTNred.Location = New System.Drawing.Point(19, 24)
        Me.cbBTNred.Name = "cbBTNred"
        Me.cbBTNred.Size = New System.Drawing.Size(28, 24)
        Me.cbBTNred.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cbBTNred, "Red Color")
        Me.cbBTNred.UseVisualStyleBackColor = False
        '
        'ButtonOthers
        '
        Me.ButtonOthers.BackColor = System.Drawing.Color.White
        Me.ButtonOthers.BackgroundImage = CType(resources.GetObject("ButtonOthers.BackgroundImage"), System.Drawing.Image)
        Me.ButtonOthers.Location = New System.Drawing.Point(205, 72)
        Me.ButtonOthers.Name = "ButtonOthers"
        Me.ButtonOthers.Size = New System.Drawing.Size(28, 24)
        Me.ButtonOthers.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.ButtonOthers, "Select your color")
        Me.ButtonOthers.UseVisualStyleBackColor = False
        '
        'ButtonOrange
        '
        Me.ButtonOrange.BackColor = System.Drawing.Color.Orange
        Me.ButtonOrange.Location = New System.Drawing.Point(159, 72)
        Me.ButtonOrange.Name = "ButtonOrange"
        Me.ButtonOrange.Size = New System.Drawing.Size(28, 24)
        Me.ButtonOrange.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.ButtonOrange, "Orange Color")
        Me.ButtonOrange.UseVisualStyleBackColor = False
        '
        'ButtonPurple
        '
        Me.ButtonPurple.BackColor = System.Drawing.Color.Purple
        Me.ButtonPurple.Location = New System.Drawing.Point(112, 72)
        Me.ButtonPurple.Name = "ButtonPurple"
        Me.ButtonPurple.Size = New System.Drawing.Size(28, 24)
        Me.ButtonPurple.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.ButtonPurple, "Purple Color")
        Me.ButtonPurple.UseVisualStyleBackColor = False
        '
        'ButtonMagenta
        '
        Me.ButtonMagenta.BackColor = System.Drawing.Color.Magenta
        Me.ButtonMagenta.Location = New System.Drawing.Point(65, 72)
        Me.ButtonMagenta.Name = "ButtonMagenta"
        Me.ButtonMagenta.Size = New System.Drawing.Size(28, 24)
        Me.ButtonMagenta.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.ButtonMagenta, "Magenta Color")
        Me.ButtonMagenta.UseVisualStyleBackColor = False
        '
        'ButtonYellow
        '
        Me.ButtonYellow.BackColor = System.Drawing.Color.Yellow
        Me.ButtonYellow.Location = New System.Drawing.Point(19, 72)
        Me.ButtonYellow.Name = "ButtonYellow"
        Me.ButtonYellow.Size = New System.Drawing.Size(28, 24)
        Me.ButtonYellow.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.ButtonYellow, "Yellow Color")
        Me.ButtonYellow.UseVisualStyleBackColor = False
        '
        'ButtonBrown
        '
        Me.ButtonBrown.BackColor = System.Drawing.Color.Brown
        Me.ButtonBrown.Location = New System.Drawing.Point(205, 24)
        Me.ButtonBrown.Name = "ButtonBrown"
        Me.ButtonBrown.Size = New System.Drawing.Size(28, 24)
        Me.ButtonBrown.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ButtonBrown, "Brown Color")
        Me.ButtonBrown.UseVisualStyleBackColor = False
        '
        'ButtonBlack
        '
        Me.ButtonBlack.BackColor = System.Drawing.Color.Black
        Me.ButtonBlack.Location = New System.Drawing.Point(159, 24)
        Me.ButtonBlack.Name = "ButtonBlack"
        Me.ButtonBlack.Size = New System.Drawing.Size(28, 24)
        Me.ButtonBlack.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.ButtonBlack, "Black Color")
        Me.ButtonBlack.UseVisualStyleBackColor = False
        '
        'ButtonBlue
        '
        Me.ButtonBlue.BackColor = System.Drawing.Color.Blue
        Me.ButtonBlue.Location = New System.Drawing.Point(112, 24)
        Me.ButtonBlue.Name = "ButtonBlue"
        Me.ButtonBlue.Size = New System.Drawing.Size(28, 24)
        Me.ButtonBlue.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.ButtonBlue, "Blue Color")
        Me.ButtonBlue.UseVisualStyleBackColor = False
        '
        'ButtonGreen
        '
        Me.ButtonGreen.BackColor = System.Drawing.Color.Green
        Me.ButtonGreen.Location = New System.Drawing.Point(65, 24)
        Me.ButtonGreen.Name = "ButtonGreen"
        Me.ButtonGreen.Size = New System.Drawing.Size(28, 24)
        Me.ButtonGreen.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.ButtonGreen, "Green Color")
        Me.ButtonGreen.UseVisualStyleBackColor = False
        '
        'ButtonRed
        '
        Me.ButtonRed.BackColor = System.Drawing.Color.Red
        Me.ButtonRed.Location = New System.Drawing.Point(19, 24)
        Me.ButtonRed.Name = "ButtonRed"
        Me.ButtonRed.Size = New System.Drawing.Size(28, 24)
        Me.ButtonRed.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ButtonRed, "Red Color")
        Me.ButtonRed.UseVisualStyleBackColor = False
        '
        'Mainpic
        '
        Me.Mainpic.BackColor = System.Drawing.Color.White
        Me.Mainpic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Mainpic.Location = New System.Drawing.Point(24, 61)
        Me.Mainpic.Name = "Mainpic"
        Me.Mainpic.Size = New System.Drawing.Size(540, 532)
        Me.Mainpic.TabIndex = 3
        Me.Mainpic.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox1.Controls.Add(Me.cbBTNothers)
        Me.GroupBox1.Controls.Add(Me.cbBTNorange)
        Me.GroupBox1.Controls.Add(Me.cbBTNpurple)
        Me.GroupBox1.Controls.Add(Me.cbBTNspg)
        Me.GroupBox1.Controls.Add(Me.cbBTNyellow)
        Me.GroupBox1.Controls.Add(Me.cbBTNbrown)
        Me.GroupBox1.Controls.Add(Me.cbBTNblack)
        Me.GroupBox1.Controls.Add(Me.cbBTNblue)
        Me.GroupBox1.Controls.Add(Me.cbBTNlime)
        Me.GroupBox1.Controls.Add(Me.cbBTNred)
        Me.GroupBox1.Location = New System.Drawing.Point(570, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(261, 120)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Color Box"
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
        Me.GroupBox2.Location = New System.Drawing.Point(570, 203)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(261, 120)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Color Pencils"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(660, 392)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(106, 126)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'BTNPicNo
        '
        Me.BTNPicNo.Location = New System.Drawing.Point(25, 62)
        Me.BTNPicNo.Name = "BTNPicNo"
        Me.BTNPicNo.Size = New System.Drawing.Size(31, 26)
        Me.BTNPicNo.TabIndex = 17
        Me.BTNPicNo.Text = "1"
        Me.BTNPicNo.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(595, 560)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 24)
        Me.AxMMControl1.TabIndex = 33
        Me.AxMMControl1.Visible = False
        '
        'ColorBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(846, 625)
        Me.Controls.Add(Me.AxMMControl1)
        Me.Controls.Add(Me.BTNPicNo)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Mainpic)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "ColorBook"
        Me.Text = "Coloring Book"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.Mainpic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mPlay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CursorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnimationCharactersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Mainpic As System.Windows.Forms.PictureBox
    Friend WithEvents PicturesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents NextPictureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviousPictureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SavePictureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbBTNothers As System.Windows.Forms.Button
    Friend WithEvents cbBTNorange As System.Windows.Forms.Button
    Friend WithEvents cbBTNpurple As System.Windows.Forms.Button
    Friend WithEvents cbBTNspg As System.Windows.Forms.Button
    Friend WithEvents cbBTNyellow As System.Windows.Forms.Button
    Friend WithEvents cbBTNbrown As System.Windows.Forms.Button
    Friend WithEvents cbBTNblack As System.Windows.Forms.Button
    Friend WithEvents cbBTNblue As System.Windows.Forms.Button
    Friend WithEvents cbBTNlime As System.Windows.Forms.Button
    Friend WithEvents cbBTNred As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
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
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents AnyPictureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents BTNPicNo As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
End Class
