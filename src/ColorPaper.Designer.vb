<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ColorPaper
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ColorPaper))
        Me.MainBox = New System.Windows.Forms.GroupBox()
        Me.AxMMControl1 = New AxMCI.AxMMControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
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
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cpBTNothers = New System.Windows.Forms.Button()
        Me.cpBTNoranger = New System.Windows.Forms.Button()
        Me.cpBTNpurple = New System.Windows.Forms.Button()
        Me.cpBTNspg = New System.Windows.Forms.Button()
        Me.cpBTNyollow = New System.Windows.Forms.Button()
        Me.bpBTNBrown = New System.Windows.Forms.Button()
        Me.cpBTNBlack = New System.Windows.Forms.Button()
        Me.cpBTNblue = New System.Windows.Forms.Button()
        Me.cpBTNlime = New System.Windows.Forms.Button()
        Me.cpBTNred = New System.Windows.Forms.Button()
        Me.MainPic = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tbBTNPic = New System.Windows.Forms.Button()
        Me.tbBTNCircle = New System.Windows.Forms.Button()
        Me.tbBTNLine = New System.Windows.Forms.Button()
        Me.tbBTNFreehand = New System.Windows.Forms.Button()
        Me.tbBTNFillFig = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.tbBTNRectangle = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mSpeechChar = New System.Windows.Forms.MenuItem()
        Me.mMoveagent = New System.Windows.Forms.MenuItem()
        Me.mCursors = New System.Windows.Forms.MenuItem()
        Me.mPlay = New System.Windows.Forms.MenuItem()
        Me.mSave = New System.Windows.Forms.MenuItem()
        Me.MnuHelp = New System.Windows.Forms.MenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.MainBox.SuspendLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainBox
        '
        Me.MainBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainBox.Controls.Add(Me.AxMMControl1)
        Me.MainBox.Controls.Add(Me.GroupBox1)
        Me.MainBox.Controls.Add(Me.GroupBox4)
        Me.MainBox.Controls.Add(Me.MainPic)
        Me.MainBox.Controls.Add(Me.GroupBox2)
        Me.MainBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainBox.Location = New System.Drawing.Point(16, 34)
        Me.MainBox.Name = "MainBox"
        Me.MainBox.Size = New System.Drawing.Size(750, 520)
        Me.MainBox.TabIndex = 0
        Me.MainBox.TabStop = False
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(166, 360)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 24)
        Me.AxMMControl1.TabIndex = 5
        Me.AxMMControl1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.GroupBox1.Location = New System.Drawing.Point(512, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(224, 120)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Color Box"
        '
        'cbBTNothers
        '
        Me.cbBTNothers.BackColor = System.Drawing.Color.White
        Me.cbBTNothers.Image = CType(resources.GetObject("cbBTNothers.Image"), System.Drawing.Image)
        Me.cbBTNothers.Location = New System.Drawing.Point(176, 72)
        Me.cbBTNothers.Name = "cbBTNothers"
        Me.cbBTNothers.Size = New System.Drawing.Size(24, 24)
        Me.cbBTNothers.TabIndex = 14
        Me.cbBTNothers.UseVisualStyleBackColor = False
        '
        'cbBTNorange
        '
        Me.cbBTNorange.BackColor = System.Drawing.Color.Orange
        Me.cbBTNorange.Location = New System.Drawing.Point(136, 72)
        Me.cbBTNorange.Name = "cbBTNorange"
        Me.cbBTNorange.Size = New System.Drawing.Size(24, 24)
        Me.cbBTNorange.TabIndex = 13
        Me.cbBTNorange.UseVisualStyleBackColor = False
        '
        'cbBTNpurple
        '
        Me.cbBTNpurple.BackColor = System.Drawing.Color.Purple
        Me.cbBTNpurple.Location = New System.Drawing.Point(96, 72)
        Me.cbBTNpurple.Name = "cbBTNpurple"
        Me.cbBTNpurple.Size = New System.Drawing.Size(24, 24)
        Me.cbBTNpurple.TabIndex = 12
        Me.cbBTNpurple.UseVisualStyleBackColor = False
        '
        'cbBTNspg
        '
        Me.cbBTNspg.BackColor = System.Drawing.Color.Magenta
        Me.cbBTNspg.Location = New System.Drawing.Point(56, 72)
        Me.cbBTNspg.Name = "cbBTNspg"
        Me.cbBTNspg.Size = New System.Drawing.Size(24, 24)
        Me.cbBTNspg.TabIndex = 11
        Me.cbBTNspg.UseVisualStyleBackColor = False
        '
        'cbBTNyellow
        '
        Me.cbBTNyellow.BackColor = System.Drawing.Color.Yellow
        Me.cbBTNyellow.Location = New System.Drawing.Point(16, 72)
        Me.cbBTNyellow.Name = "cbBTNyellow"
        Me.cbBTNyellow.Size = New System.Drawing.Size(24, 24)
        Me.cbBTNyellow.TabIndex = 10
        Me.cbBTNyellow.UseVisualStyleBackColor = False
        '
        'cbBTNbrown
        '
        Me.cbBTNbrown.BackColor = System.Drawing.Color.Brown
        Me.cbBTNbrown.Location = New System.Drawing.Point(176, 24)
        Me.cbBTNbrown.Name = "cbBTNbrown"
        Me.cbBTNbrown.Size = New System.Drawing.Size(24, 24)
        Me.cbBTNbrown.TabIndex = 5
        Me.cbBTNbrown.UseVisualStyleBackColor = False
        '
        'cbBTNblack
        '
        Me.cbBTNblack.BackColor = System.Drawing.Color.Black
        Me.cbBTNblack.Location = New System.Drawing.Point(136, 24)
        Me.cbBTNblack.Name = "cbBTNblack"
        Me.cbBTNblack.Size = New System.Drawing.Size(24, 24)
        Me.cbBTNblack.TabIndex = 4
        Me.cbBTNblack.UseVisualStyleBackColor = False
        '
        'cbBTNblue
        '
        Me.cbBTNblue.BackColor = System.Drawing.Color.Blue
        Me.cbBTNblue.Location = New System.Drawing.Point(96, 24)
        Me.cbBTNblue.Name = "cbBTNblue"
        Me.cbBTNblue.Size = New System.Drawing.Size(24, 24)
        Me.cbBTNblue.TabIndex = 3
        Me.cbBTNblue.UseVisualStyleBackColor = False
        '
        'cbBTNlime
        '
        Me.cbBTNlime.BackColor = System.Drawing.Color.Lime
        Me.cbBTNlime.Location = New System.Drawing.Point(56, 24)
        Me.cbBTNlime.Name = "cbBTNlime"
        Me.cbBTNlime.Size = New System.Drawing.Size(24, 24)
        Me.cbBTNlime.TabIndex = 2
        Me.cbBTNlime.UseVisualStyleBackColor = False
        '
        'cbBTNred
        '
        Me.cbBTNred.BackColor = System.Drawing.Color.Red
        Me.cbBTNred.Location = New System.Drawing.Point(16, 24)
        Me.cbBTNred.Name = "cbBTNred"
        Me.cbBTNred.Size = New System.Drawing.Size(24, 24)
        Me.cbBTNred.TabIndex = 0
        Me.cbBTNred.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.cpBTNothers)
        Me.GroupBox4.Controls.Add(Me.cpBTNoranger)
        Me.GroupBox4.Controls.Add(Me.cpBTNpurple)
        Me.GroupBox4.Controls.Add(Me.cpBTNspg)
        Me.GroupBox4.Controls.Add(Me.cpBTNyollow)
        Me.GroupBox4.Controls.Add(Me.bpBTNBrown)
        Me.GroupBox4.Controls.Add(Me.cpBTNBlack)
        Me.GroupBox4.Controls.Add(Me.cpBTNblue)
        Me.GroupBox4.Controls.Add(Me.cpBTNlime)
        Me.GroupBox4.Controls.Add(Me.cpBTNred)
        Me.GroupBox4.Location = New System.Drawing.Point(512, 360)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(224, 112)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Color Pencils"
        '
        'cpBTNothers
        '
        Me.cpBTNothers.BackColor = System.Drawing.Color.White
        Me.cpBTNothers.Image = CType(resources.GetObject("cpBTNothers.Image"), System.Drawing.Image)
        Me.cpBTNothers.Location = New System.Drawing.Point(176, 72)
        Me.cpBTNothers.Name = "cpBTNothers"
        Me.cpBTNothers.Size = New System.Drawing.Size(24, 24)
        Me.cpBTNothers.TabIndex = 9
        Me.cpBTNothers.UseVisualStyleBackColor = False
        '
        'cpBTNoranger
        '
        Me.cpBTNoranger.BackColor = System.Drawing.Color.Orange
        Me.cpBTNoranger.Location = New System.Drawing.Point(136, 72)
        Me.cpBTNoranger.Name = "cpBTNoranger"
        Me.cpBTNoranger.Size = New System.Drawing.Size(24, 24)
        Me.cpBTNoranger.TabIndex = 8
        Me.cpBTNoranger.UseVisualStyleBackColor = False
        '
        'cpBTNpurple
        '
        Me.cpBTNpurple.BackColor = System.Drawing.Color.Purple
        Me.cpBTNpurple.Location = New System.Drawing.Point(96, 72)
        Me.cpBTNpurple.Name = "cpBTNpurple"
        Me.cpBTNpurple.Size = New System.Drawing.Size(24, 24)
        Me.cpBTNpurple.TabIndex = 7
        Me.cpBTNpurple.UseVisualStyleBackColor = False
        '
        'cpBTNspg
        '
        Me.cpBTNspg.BackColor = System.Drawing.Color.Magenta
        Me.cpBTNspg.Location = New System.Drawing.Point(56, 72)
        Me.cpBTNspg.Name = "cpBTNspg"
        Me.cpBTNspg.Size = New System.Drawing.Size(24, 24)
        Me.cpBTNspg.TabIndex = 6
        Me.cpBTNspg.UseVisualStyleBackColor = False
        '
        'cpBTNyollow
        '
        Me.cpBTNyollow.BackColor = System.Drawing.Color.Yellow
        Me.cpBTNyollow.Location = New System.Drawing.Point(16, 72)
        Me.cpBTNyollow.Name = "cpBTNyollow"
        Me.cpBTNyollow.Size = New System.Drawing.Size(24, 24)
        Me.cpBTNyollow.TabIndex = 5
        Me.cpBTNyollow.UseVisualStyleBackColor = False
        '
        'bpBTNBrown
        '
        Me.bpBTNBrown.BackColor = System.Drawing.Color.Brown
        Me.bpBTNBrown.Location = New System.Drawing.Point(176, 24)
        Me.bpBTNBrown.Name = "bpBTNBrown"
        Me.bpBTNBrown.Size = New System.Drawing.Size(24, 24)
        Me.bpBTNBrown.TabIndex = 4
        Me.bpBTNBrown.UseVisualStyleBackColor = False
        '
        'cpBTNBlack
        '
        Me.cpBTNBlack.BackColor = System.Drawing.Color.Black
        Me.cpBTNBlack.Location = New System.Drawing.Point(136, 24)
        Me.cpBTNBlack.Name = "cpBTNBlack"
        Me.cpBTNBlack.Size = New System.Drawing.Size(24, 24)
        Me.cpBTNBlack.TabIndex = 3
        Me.cpBTNBlack.UseVisualStyleBackColor = False
        '
        'cpBTNblue
        '
        Me.cpBTNblue.BackColor = System.Drawing.Color.Blue
        Me.cpBTNblue.Location = New System.Drawing.Point(96, 24)
        Me.cpBTNblue.Name = "cpBTNblue"
        Me.cpBTNblue.Size = New System.Drawing.Size(24, 24)
        Me.cpBTNblue.TabIndex = 2
        Me.cpBTNblue.UseVisualStyleBackColor = False
        '
        'cpBTNlime
        '
        Me.cpBTNlime.BackColor = System.Drawing.Color.Lime
        Me.cpBTNlime.Location = New System.Drawing.Point(56, 24)
        Me.cpBTNlime.Name = "cpBTNlime"
        Me.cpBTNlime.Size = New System.Drawing.Size(24, 24)
        Me.cpBTNlime.TabIndex = 1
        Me.cpBTNlime.UseVisualStyleBackColor = False
        '
        'cpBTNred
        '
        Me.cpBTNred.BackColor = System.Drawing.Color.Red
        Me.cpBTNred.Location = New System.Drawing.Point(16, 24)
        Me.cpBTNred.Name = "cpBTNred"
        Me.cpBTNred.Size = New System.Drawing.Size(24, 24)
        Me.cpBTNred.TabIndex = 0
        Me.cpBTNred.UseVisualStyleBackColor = False
        '
        'MainPic
        '
        Me.MainPic.BackColor = System.Drawing.Color.White
        Me.MainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPic.Location = New System.Drawing.Point(16, 16)
        Me.MainPic.Name = "MainPic"
        Me.MainPic.Size = New System.Drawing.Size(472, 464)
        Me.MainPic.TabIndex = 0
        Me.MainPic.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.tbBTNPic)
        Me.GroupBox2.Controls.Add(Me.tbBTNCircle)
        Me.GroupBox2.Controls.Add(Me.tbBTNLine)
        Me.GroupBox2.Controls.Add(Me.tbBTNFreehand)
        Me.GroupBox2.Controls.Add(Me.tbBTNFillFig)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox2.Controls.Add(Me.tbBTNRectangle)
        Me.GroupBox2.Location = New System.Drawing.Point(512, 192)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(224, 120)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tool Box"
        '
        'tbBTNPic
        '
        Me.tbBTNPic.BackColor = System.Drawing.Color.Silver
        Me.tbBTNPic.Image = CType(resources.GetObject("tbBTNPic.Image"), System.Drawing.Image)
        Me.tbBTNPic.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbBTNPic.Location = New System.Drawing.Point(80, 24)
        Me.tbBTNPic.Name = "tbBTNPic"
        Me.tbBTNPic.Size = New System.Drawing.Size(24, 24)
        Me.tbBTNPic.TabIndex = 23
        Me.tbBTNPic.UseVisualStyleBackColor = False
        '
        'tbBTNCircle
        '
        Me.tbBTNCircle.BackColor = System.Drawing.Color.Silver
        Me.tbBTNCircle.Image = CType(resources.GetObject("tbBTNCircle.Image"), System.Drawing.Image)
        Me.tbBTNCircle.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbBTNCircle.Location = New System.Drawing.Point(192, 24)
        Me.tbBTNCircle.Name = "tbBTNCircle"
        Me.tbBTNCircle.Size = New System.Drawing.Size(24, 24)
        Me.tbBTNCircle.TabIndex = 22
        Me.tbBTNCircle.UseVisualStyleBackColor = False
        '
        'tbBTNLine
        '
        Me.tbBTNLine.BackColor = System.Drawing.Color.Silver
        Me.tbBTNLine.Image = CType(resources.GetObject("tbBTNLine.Image"), System.Drawing.Image)
        Me.tbBTNLine.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbBTNLine.Location = New System.Drawing.Point(160, 24)
        Me.tbBTNLine.Name = "tbBTNLine"
        Me.tbBTNLine.Size = New System.Drawing.Size(24, 24)
        Me.tbBTNLine.TabIndex = 21
        Me.tbBTNLine.UseVisualStyleBackColor = False
        '
        'tbBTNFreehand
        '
        Me.tbBTNFreehand.BackColor = System.Drawing.Color.Silver
        Me.tbBTNFreehand.Image = CType(resources.GetObject("tbBTNFreehand.Image"), System.Drawing.Image)
        Me.tbBTNFreehand.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbBTNFreehand.Location = New System.Drawing.Point(48, 24)
        Me.tbBTNFreehand.Name = "tbBTNFreehand"
        Me.tbBTNFreehand.Size = New System.Drawing.Size(24, 24)
        Me.tbBTNFreehand.TabIndex = 19
        Me.tbBTNFreehand.UseVisualStyleBackColor = False
        '
        'tbBTNFillFig
        '
        Me.tbBTNFillFig.BackColor = System.Drawing.Color.Silver
        Me.tbBTNFillFig.Image = CType(resources.GetObject("tbBTNFillFig.Image"), System.Drawing.Image)
        Me.tbBTNFillFig.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbBTNFillFig.Location = New System.Drawing.Point(16, 24)
        Me.tbBTNFillFig.Name = "tbBTNFillFig"
        Me.tbBTNFillFig.Size = New System.Drawing.Size(24, 24)
        Me.tbBTNFillFig.TabIndex = 18
        Me.tbBTNFillFig.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Pencil Width"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(88, 88)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown1.TabIndex = 16
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'tbBTNRectangle
        '
        Me.tbBTNRectangle.BackColor = System.Drawing.Color.Silver
        Me.tbBTNRectangle.Image = CType(resources.GetObject("tbBTNRectangle.Image"), System.Drawing.Image)
        Me.tbBTNRectangle.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tbBTNRectangle.Location = New System.Drawing.Point(128, 24)
        Me.tbBTNRectangle.Name = "tbBTNRectangle"
        Me.tbBTNRectangle.Size = New System.Drawing.Size(24, 24)
        Me.tbBTNRectangle.TabIndex = 15
        Me.tbBTNRectangle.UseVisualStyleBackColor = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.mSave, Me.MnuHelp})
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
        'mSave
        '
        Me.mSave.Index = 1
        Me.mSave.Text = "Save"
        '
        'MnuHelp
        '
        Me.MnuHelp.Index = 2
        Me.MnuHelp.Text = "Help"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 564)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.TabIndex = 12
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(183, 17)
        Me.ToolStripStatusLabel1.Text = "Select Color and Draw on paper"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripLabel1, Me.ToolStripComboBox1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(784, 25)
        Me.ToolStrip1.TabIndex = 13
        Me.ToolStrip1.Text = "ToolStrip1"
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
        Me.ToolStripButton3.ToolTipText = "Animation characters"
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
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel1.Text = "Pen Width"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(75, 25)
        Me.ToolStripComboBox1.Text = "3"
        Me.ToolStripComboBox1.ToolTipText = "Change pen width"
        '
        'ColorPaper
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(784, 586)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MainBox)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "ColorPaper"
        Me.Text = "Drawing Paper"
        Me.MainBox.ResumeLayout(False)
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MainBox As System.Windows.Forms.GroupBox
    Friend WithEvents MainPic As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cpBTNred As System.Windows.Forms.Button
    Friend WithEvents cpBTNlime As System.Windows.Forms.Button
    Friend WithEvents cpBTNblue As System.Windows.Forms.Button
    Friend WithEvents cpBTNBlack As System.Windows.Forms.Button
    Friend WithEvents bpBTNBrown As System.Windows.Forms.Button
    Friend WithEvents cpBTNyollow As System.Windows.Forms.Button
    Friend WithEvents cpBTNspg As System.Windows.Forms.Button
    Friend WithEvents cpBTNpurple As System.Windows.Forms.Button
    Friend WithEvents cpBTNoranger As System.Windows.Forms.Button
    Friend WithEvents cpBTNothers As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents cbBTNred As System.Windows.Forms.Button
    Friend WithEvents cbBTNlime As System.Windows.Forms.Button
    Friend WithEvents cbBTNblue As System.Windows.Forms.Button
    Friend WithEvents cbBTNblack As System.Windows.Forms.Button
    Friend WithEvents cbBTNbrown As System.Windows.Forms.Button
    Friend WithEvents cbBTNothers As System.Windows.Forms.Button
    Friend WithEvents cbBTNorange As System.Windows.Forms.Button
    Friend WithEvents cbBTNpurple As System.Windows.Forms.Button
    Friend WithEvents cbBTNspg As System.Windows.Forms.Button
    Friend WithEvents cbBTNyellow As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbBTNRectangle As System.Windows.Forms.Button
    Friend WithEvents tbBTNFillFig As System.Windows.Forms.Button
    Friend WithEvents tbBTNFreehand As System.Windows.Forms.Button
    Friend WithEvents tbBTNLine As System.Windows.Forms.Button
    Friend WithEvents tbBTNCircle As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mSpeechChar As System.Windows.Forms.MenuItem
    Friend WithEvents tbBTNPic As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents mSave As System.Windows.Forms.MenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents mMoveagent As System.Windows.Forms.MenuItem
    Friend WithEvents mPlay As System.Windows.Forms.MenuItem
    Friend WithEvents mCursors As System.Windows.Forms.MenuItem
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem
End Class
