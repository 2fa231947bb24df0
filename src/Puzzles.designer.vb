<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Puzzles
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
    Friend WithEvents LevelsBox As System.Windows.Forms.GroupBox
    Friend WithEvents MainBox As System.Windows.Forms.GroupBox
    Friend WithEvents TwoRB As System.Windows.Forms.RadioButton
    Friend WithEvents OriginalPic As System.Windows.Forms.PictureBox
    Friend WithEvents OrgPicGB As System.Windows.Forms.GroupBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents NextBTN As System.Windows.Forms.Button
    Friend WithEvents PrvBTN As System.Windows.Forms.Button
    Friend WithEvents ScrmBTN As System.Windows.Forms.Button
    Friend WithEvents OrgBTN As System.Windows.Forms.Button
    Friend WithEvents PicClip As AxPicClip.AxPictureClip
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FiveRB As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ThreeRB As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FourRB As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PicBox As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents mAdd As System.Windows.Forms.MenuItem
    Friend WithEvents mSpeechChar As System.Windows.Forms.MenuItem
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
    Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Puzzles))
        Me.LevelsBox = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.FiveRB = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.ThreeRB = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.FourRB = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.TwoRB = New System.Windows.Forms.RadioButton
        Me.MainBox = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.AxMMControl1 = New AxMCI.AxMMControl
        Me.PicBox = New System.Windows.Forms.PictureBox
        Me.OrgBTN = New System.Windows.Forms.Button
        Me.ScrmBTN = New System.Windows.Forms.Button
        Me.PrvBTN = New System.Windows.Forms.Button
        Me.NextBTN = New System.Windows.Forms.Button
        Me.OriginalPic = New System.Windows.Forms.PictureBox
        Me.OrgPicGB = New System.Windows.Forms.GroupBox
        Me.PicClip = New AxPicClip.AxPictureClip
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.mSpeechChar = New System.Windows.Forms.MenuItem
        Me.mMoveAgent = New System.Windows.Forms.MenuItem
        Me.mCursor = New System.Windows.Forms.MenuItem
        Me.mPlay = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.mAdd = New System.Windows.Forms.MenuItem
        Me.MnuHelp = New System.Windows.Forms.MenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.LevelsBox.SuspendLayout()
        Me.MainBox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OriginalPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicClip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LevelsBox
        '
        Me.LevelsBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LevelsBox.Controls.Add(Me.Label5)
        Me.LevelsBox.Controls.Add(Me.FiveRB)
        Me.LevelsBox.Controls.Add(Me.Label3)
        Me.LevelsBox.Controls.Add(Me.ThreeRB)
        Me.LevelsBox.Controls.Add(Me.Label4)
        Me.LevelsBox.Controls.Add(Me.FourRB)
        Me.LevelsBox.Controls.Add(Me.Label2)
        Me.LevelsBox.Controls.Add(Me.TwoRB)
        Me.LevelsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelsBox.Location = New System.Drawing.Point(47, 67)
        Me.LevelsBox.Name = "LevelsBox"
        Me.LevelsBox.Size = New System.Drawing.Size(208, 88)
        Me.LevelsBox.TabIndex = 0
        Me.LevelsBox.TabStop = False
        Me.LevelsBox.Text = "Levels"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(152, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "5 X 5"
        '
        'FiveRB
        '
        Me.FiveRB.Location = New System.Drawing.Point(120, 56)
        Me.FiveRB.Name = "FiveRB"
        Me.FiveRB.Size = New System.Drawing.Size(16, 16)
        Me.FiveRB.TabIndex = 6
        Me.FiveRB.Text = "RadioButton4"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(152, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "3 X 3"
        '
        'ThreeRB
        '
        Me.ThreeRB.Location = New System.Drawing.Point(120, 24)
        Me.ThreeRB.Name = "ThreeRB"
        Me.ThreeRB.Size = New System.Drawing.Size(16, 16)
        Me.ThreeRB.TabIndex = 4
        Me.ThreeRB.Text = "RadioButton3"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(40, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "4 X 4"
        '
        'FourRB
        '
        Me.FourRB.Location = New System.Drawing.Point(16, 56)
        Me.FourRB.Name = "FourRB"
        Me.FourRB.Size = New System.Drawing.Size(16, 16)
        Me.FourRB.TabIndex = 2
        Me.FourRB.Text = "RadioButton2"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "2 X 2"
        '
        'TwoRB
        '
        Me.TwoRB.Location = New System.Drawing.Point(16, 24)
        Me.TwoRB.Name = "TwoRB"
        Me.TwoRB.Size = New System.Drawing.Size(16, 16)
        Me.TwoRB.TabIndex = 0
        Me.TwoRB.Text = "RadioButton1"
        '
        'MainBox
        '
        Me.MainBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainBox.Controls.Add(Me.PictureBox1)
        Me.MainBox.Controls.Add(Me.AxMMControl1)
        Me.MainBox.Controls.Add(Me.PicBox)
        Me.MainBox.Controls.Add(Me.OrgBTN)
        Me.MainBox.Controls.Add(Me.ScrmBTN)
        Me.MainBox.Controls.Add(Me.PrvBTN)
        Me.MainBox.Controls.Add(Me.NextBTN)
        Me.MainBox.Controls.Add(Me.OriginalPic)
        Me.MainBox.Controls.Add(Me.OrgPicGB)
        Me.MainBox.Controls.Add(Me.PicClip)
        Me.MainBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainBox.Location = New System.Drawing.Point(20, 34)
        Me.MainBox.Name = "MainBox"
        Me.MainBox.Size = New System.Drawing.Size(750, 510)
        Me.MainBox.TabIndex = 1
        Me.MainBox.TabStop = False
        Me.MainBox.Text = "Puzzle"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(650, 154)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(74, 97)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(8, 392)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 32)
        Me.AxMMControl1.TabIndex = 10
        Me.AxMMControl1.Visible = False
        '
        'PicBox
        '
        Me.PicBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBox.Location = New System.Drawing.Point(248, 24)
        Me.PicBox.Name = "PicBox"
        Me.PicBox.Size = New System.Drawing.Size(380, 472)
        Me.PicBox.TabIndex = 9
        Me.PicBox.TabStop = False
        '
        'OrgBTN
        '
        Me.OrgBTN.BackColor = System.Drawing.Color.LawnGreen
        Me.OrgBTN.Location = New System.Drawing.Point(648, 432)
        Me.OrgBTN.Name = "OrgBTN"
        Me.OrgBTN.Size = New System.Drawing.Size(88, 24)
        Me.OrgBTN.TabIndex = 8
        Me.OrgBTN.Text = "Original"
        Me.OrgBTN.UseVisualStyleBackColor = False
        '
        'ScrmBTN
        '
        Me.ScrmBTN.BackColor = System.Drawing.Color.LawnGreen
        Me.ScrmBTN.Location = New System.Drawing.Point(648, 472)
        Me.ScrmBTN.Name = "ScrmBTN"
        Me.ScrmBTN.Size = New System.Drawing.Size(88, 24)
        Me.ScrmBTN.TabIndex = 7
        Me.ScrmBTN.Text = "Scramble"
        Me.ScrmBTN.UseVisualStyleBackColor = False
        '
        'PrvBTN
        '
        Me.PrvBTN.BackColor = System.Drawing.Color.LawnGreen
        Me.PrvBTN.Image = CType(resources.GetObject("PrvBTN.Image"), System.Drawing.Image)
        Me.PrvBTN.Location = New System.Drawing.Point(24, 456)
        Me.PrvBTN.Name = "PrvBTN"
        Me.PrvBTN.Size = New System.Drawing.Size(88, 24)
        Me.PrvBTN.TabIndex = 6
        Me.PrvBTN.UseVisualStyleBackColor = False
        '
        'NextBTN
        '
        Me.NextBTN.BackColor = System.Drawing.Color.LawnGreen
        Me.NextBTN.Image = CType(resources.GetObject("NextBTN.Image"), System.Drawing.Image)
        Me.NextBTN.Location = New System.Drawing.Point(144, 456)
        Me.NextBTN.Name = "NextBTN"
        Me.NextBTN.Size = New System.Drawing.Size(88, 24)
        Me.NextBTN.TabIndex = 5
        Me.NextBTN.UseVisualStyleBackColor = False
        '
        'OriginalPic
        '
        Me.OriginalPic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OriginalPic.Location = New System.Drawing.Point(32, 160)
        Me.OriginalPic.Name = "OriginalPic"
        Me.OriginalPic.Size = New System.Drawing.Size(192, 192)
        Me.OriginalPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OriginalPic.TabIndex = 0
        Me.OriginalPic.TabStop = False
        '
        'OrgPicGB
        '
        Me.OrgPicGB.Location = New System.Drawing.Point(24, 136)
        Me.OrgPicGB.Name = "OrgPicGB"
        Me.OrgPicGB.Size = New System.Drawing.Size(208, 224)
        Me.OrgPicGB.TabIndex = 1
        Me.OrgPicGB.TabStop = False
        Me.OrgPicGB.Text = "Original Picture"
        '
        'PicClip
        '
        Me.PicClip.Enabled = True
        Me.PicClip.Location = New System.Drawing.Point(248, 24)
        Me.PicClip.Name = "PicClip"
        Me.PicClip.OcxState = CType(resources.GetObject("PicClip.OcxState"), System.Windows.Forms.AxHost.State)
        Me.PicClip.Size = New System.Drawing.Size(376, 472)
        Me.PicClip.TabIndex = 3
        Me.PicClip.Visible = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem11, Me.MenuItem6, Me.MnuHelp})
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 0
        Me.MenuItem11.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mSpeechChar, Me.mMoveAgent, Me.mCursor, Me.mPlay})
        Me.MenuItem11.Text = "Settings"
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
        'MenuItem6
        '
        Me.MenuItem6.Index = 1
        Me.MenuItem6.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mAdd})
        Me.MenuItem6.Text = "Pictures"
        '
        'mAdd
        '
        Me.mAdd.Index = 0
        Me.mAdd.Text = "Add Pictures"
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 556)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(792, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(147, 17)
        Me.ToolStripStatusLabel1.Text = "Rearrange the picture clips"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(792, 25)
        Me.ToolStrip1.TabIndex = 13
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Play and stop the music"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Cursors"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Animation Characters"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Help"
        '
        'Puzzles
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(792, 578)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.LevelsBox)
        Me.Controls.Add(Me.MainBox)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Puzzles"
        Me.Text = "Puzzles"
        Me.LevelsBox.ResumeLayout(False)
        Me.MainBox.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OriginalPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicClip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
