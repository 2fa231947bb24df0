Partial Class WorldAround
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents MainBox As System.Windows.Forms.GroupBox
    Friend WithEvents MainPic As System.Windows.Forms.PictureBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mSpeechChar As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mAddPic As System.Windows.Forms.MenuItem
    Friend WithEvents NxtBTN As System.Windows.Forms.Button
    Friend WithEvents PrvBTN As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents rbOption1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbOption3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbOption4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbOption5 As System.Windows.Forms.RadioButton
    Friend WithEvents mSave As System.Windows.Forms.MenuItem
    Friend WithEvents mCursor As System.Windows.Forms.MenuItem
    Friend WithEvents mPlay As System.Windows.Forms.MenuItem
    Friend WithEvents mMoveAgent As System.Windows.Forms.MenuItem
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
    Friend WithEvents rboption6 As System.Windows.Forms.RadioButton
    Friend WithEvents rboption7 As System.Windows.Forms.RadioButton
    Friend WithEvents rboption8 As System.Windows.Forms.RadioButton
    Friend WithEvents rbothers As System.Windows.Forms.RadioButton
    Friend WithEvents rboption9 As System.Windows.Forms.RadioButton
    Friend WithEvents rboption10 As System.Windows.Forms.RadioButton
    Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WorldAround))
        Me.MainBox = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.rboption10 = New System.Windows.Forms.RadioButton
        Me.rboption9 = New System.Windows.Forms.RadioButton
        Me.rbothers = New System.Windows.Forms.RadioButton
        Me.rboption8 = New System.Windows.Forms.RadioButton
        Me.rboption7 = New System.Windows.Forms.RadioButton
        Me.rboption6 = New System.Windows.Forms.RadioButton
        Me.AxMMControl1 = New AxMCI.AxMMControl
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.rbOption5 = New System.Windows.Forms.RadioButton
        Me.rbOption4 = New System.Windows.Forms.RadioButton
        Me.rbOption3 = New System.Windows.Forms.RadioButton
        Me.rbOption2 = New System.Windows.Forms.RadioButton
        Me.rbOption1 = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.PrvBTN = New System.Windows.Forms.Button
        Me.NxtBTN = New System.Windows.Forms.Button
        Me.MainPic = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mSpeechChar = New System.Windows.Forms.MenuItem
        Me.mMoveAgent = New System.Windows.Forms.MenuItem
        Me.mCursor = New System.Windows.Forms.MenuItem
        Me.mPlay = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mAddPic = New System.Windows.Forms.MenuItem
        Me.mSave = New System.Windows.Forms.MenuItem
        Me.MnuHelp = New System.Windows.Forms.MenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.MainBox.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainBox
        '
        Me.MainBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainBox.Controls.Add(Me.PictureBox2)
        Me.MainBox.Controls.Add(Me.rboption10)
        Me.MainBox.Controls.Add(Me.rboption9)
        Me.MainBox.Controls.Add(Me.rbothers)
        Me.MainBox.Controls.Add(Me.rboption8)
        Me.MainBox.Controls.Add(Me.rboption7)
        Me.MainBox.Controls.Add(Me.rboption6)
        Me.MainBox.Controls.Add(Me.AxMMControl1)
        Me.MainBox.Controls.Add(Me.Button3)
        Me.MainBox.Controls.Add(Me.Button2)
        Me.MainBox.Controls.Add(Me.PictureBox1)
        Me.MainBox.Controls.Add(Me.ListBox1)
        Me.MainBox.Controls.Add(Me.rbOption5)
        Me.MainBox.Controls.Add(Me.rbOption4)
        Me.MainBox.Controls.Add(Me.rbOption3)
        Me.MainBox.Controls.Add(Me.rbOption2)
        Me.MainBox.Controls.Add(Me.rbOption1)
        Me.MainBox.Controls.Add(Me.Button1)
        Me.MainBox.Controls.Add(Me.PrvBTN)
        Me.MainBox.Controls.Add(Me.NxtBTN)
        Me.MainBox.Controls.Add(Me.MainPic)
        Me.MainBox.Controls.Add(Me.GroupBox1)
        Me.MainBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainBox.Location = New System.Drawing.Point(16, 30)
        Me.MainBox.Name = "MainBox"
        Me.MainBox.Size = New System.Drawing.Size(750, 510)
        Me.MainBox.TabIndex = 0
        Me.MainBox.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(10, 409)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(87, 87)
        Me.PictureBox2.TabIndex = 26
        Me.PictureBox2.TabStop = False
        '
        'rboption10
        '
        Me.rboption10.Location = New System.Drawing.Point(24, 256)
        Me.rboption10.Name = "rboption10"
        Me.rboption10.Size = New System.Drawing.Size(104, 24)
        Me.rboption10.TabIndex = 24
        Me.rboption10.Text = "Transport"
        '
        'rboption9
        '
        Me.rboption9.Location = New System.Drawing.Point(24, 232)
        Me.rboption9.Name = "rboption9"
        Me.rboption9.Size = New System.Drawing.Size(104, 24)
        Me.rboption9.TabIndex = 23
        Me.rboption9.Text = "Universe"
        '
        'rbothers
        '
        Me.rbothers.Location = New System.Drawing.Point(24, 360)
        Me.rbothers.Name = "rbothers"
        Me.rbothers.Size = New System.Drawing.Size(104, 24)
        Me.rbothers.TabIndex = 22
        Me.rbothers.Text = "General"
        '
        'rboption8
        '
        Me.rboption8.Location = New System.Drawing.Point(24, 208)
        Me.rboption8.Name = "rboption8"
        Me.rboption8.Size = New System.Drawing.Size(104, 24)
        Me.rboption8.TabIndex = 21
        Me.rboption8.Text = "Flowers"
        '
        'rboption7
        '
        Me.rboption7.Location = New System.Drawing.Point(24, 184)
        Me.rboption7.Name = "rboption7"
        Me.rboption7.Size = New System.Drawing.Size(104, 24)
        Me.rboption7.TabIndex = 20
        Me.rboption7.Text = "Flags"
        '
        'rboption6
        '
        Me.rboption6.Location = New System.Drawing.Point(24, 160)
        Me.rboption6.Name = "rboption6"
        Me.rboption6.Size = New System.Drawing.Size(104, 24)
        Me.rboption6.TabIndex = 19
        Me.rboption6.Text = "Parts of Body"
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(248, 480)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 24)
        Me.AxMMControl1.TabIndex = 18
        Me.AxMMControl1.Visible = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LawnGreen
        Me.Button3.Location = New System.Drawing.Point(616, 480)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 24)
        Me.Button3.TabIndex = 17
        Me.Button3.Text = "Clear"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LawnGreen
        Me.Button2.Location = New System.Drawing.Point(616, 440)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 24)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "Draw"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(592, 272)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(152, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(592, 24)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(152, 225)
        Me.ListBox1.TabIndex = 14
        '
        'rbOption5
        '
        Me.rbOption5.Location = New System.Drawing.Point(24, 136)
        Me.rbOption5.Name = "rbOption5"
        Me.rbOption5.Size = New System.Drawing.Size(104, 24)
        Me.rbOption5.TabIndex = 12
        Me.rbOption5.Text = "Nature"
        '
        'rbOption4
        '
        Me.rbOption4.Location = New System.Drawing.Point(24, 112)
        Me.rbOption4.Name = "rbOption4"
        Me.rbOption4.Size = New System.Drawing.Size(104, 24)
        Me.rbOption4.TabIndex = 11
        Me.rbOption4.Text = "Fruits"
        '
        'rbOption3
        '
        Me.rbOption3.Location = New System.Drawing.Point(24, 40)
        Me.rbOption3.Name = "rbOption3"
        Me.rbOption3.Size = New System.Drawing.Size(104, 24)
        Me.rbOption3.TabIndex = 10
        Me.rbOption3.Text = "Birds"
        '
        'rbOption2
        '
        Me.rbOption2.Location = New System.Drawing.Point(24, 64)
        Me.rbOption2.Name = "rbOption2"
        Me.rbOption2.Size = New System.Drawing.Size(104, 24)
        Me.rbOption2.TabIndex = 9
        Me.rbOption2.Text = "Animals"
        '
        'rbOption1
        '
        Me.rbOption1.Location = New System.Drawing.Point(24, 88)
        Me.rbOption1.Name = "rbOption1"
        Me.rbOption1.Size = New System.Drawing.Size(104, 24)
        Me.rbOption1.TabIndex = 8
        Me.rbOption1.Text = "Vegetables"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LawnGreen
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(168, 408)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(416, 66)
        Me.Button1.TabIndex = 7
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PrvBTN
        '
        Me.PrvBTN.Image = CType(resources.GetObject("PrvBTN.Image"), System.Drawing.Image)
        Me.PrvBTN.Location = New System.Drawing.Point(168, 480)
        Me.PrvBTN.Name = "PrvBTN"
        Me.PrvBTN.Size = New System.Drawing.Size(40, 24)
        Me.PrvBTN.TabIndex = 6
        '
        'NxtBTN
        '
        Me.NxtBTN.Image = CType(resources.GetObject("NxtBTN.Image"), System.Drawing.Image)
        Me.NxtBTN.Location = New System.Drawing.Point(544, 480)
        Me.NxtBTN.Name = "NxtBTN"
        Me.NxtBTN.Size = New System.Drawing.Size(40, 24)
        Me.NxtBTN.TabIndex = 5
        '
        'MainPic
        '
        Me.MainPic.BackColor = System.Drawing.Color.White
        Me.MainPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPic.Location = New System.Drawing.Point(168, 24)
        Me.MainPic.Name = "MainPic"
        Me.MainPic.Size = New System.Drawing.Size(416, 368)
        Me.MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainPic.TabIndex = 0
        Me.MainPic.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(136, 376)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Click here"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem3, Me.MnuHelp})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mSpeechChar, Me.mMoveAgent, Me.mCursor, Me.mPlay})
        Me.MenuItem1.Text = "Setting"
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
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mAddPic, Me.mSave})
        Me.MenuItem3.Text = "Pictures"
        '
        'mAddPic
        '
        Me.mAddPic.Index = 0
        Me.mAddPic.Text = "Add Pictures"
        '
        'mSave
        '
        Me.mSave.Index = 1
        Me.mSave.Text = "Save Picture"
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 546)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(90, 17)
        Me.ToolStripStatusLabel1.Text = "Click on picture"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(784, 25)
        Me.ToolStrip1.TabIndex = 14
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
        'WorldAround
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(784, 568)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MainBox)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "WorldAround"
        Me.Text = "World Around"
        Me.MainBox.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
