<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class photoalbum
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

    Friend WithEvents MainBox As System.Windows.Forms.GroupBox
    Friend WithEvents MainPic As System.Windows.Forms.PictureBox
    Friend WithEvents PrvBTN As System.Windows.Forms.Button
    Friend WithEvents NxtBTN As System.Windows.Forms.Button
    Friend WithEvents bTNSlideShow As System.Windows.Forms.Button
    Friend WithEvents bTNstop As System.Windows.Forms.Button
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mEmboss As System.Windows.Forms.MenuItem
    Friend WithEvents mContrast As System.Windows.Forms.MenuItem
    Friend WithEvents mDiffuse As System.Windows.Forms.MenuItem
    Friend WithEvents mGrayscale As System.Windows.Forms.MenuItem
    Friend WithEvents mInvert As System.Windows.Forms.MenuItem
    Friend WithEvents mBrightness As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents mAddPics As System.Windows.Forms.MenuItem
    Friend WithEvents mAddPic As System.Windows.Forms.MenuItem
    Friend WithEvents mEffects As System.Windows.Forms.MenuItem
    Friend WithEvents mEdges As System.Windows.Forms.MenuItem
    Friend WithEvents mJitter As System.Windows.Forms.MenuItem
    Friend WithEvents mImgViews As System.Windows.Forms.MenuItem
    Friend WithEvents mSphere As System.Windows.Forms.MenuItem
    Friend WithEvents mMoire As System.Windows.Forms.MenuItem
    Friend WithEvents mWater As System.Windows.Forms.MenuItem
    Friend WithEvents mRotate As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents mSpeechChar As System.Windows.Forms.MenuItem
    Friend WithEvents mCursor As System.Windows.Forms.MenuItem
    Friend WithEvents mPlay As System.Windows.Forms.MenuItem
    Friend WithEvents mMoveAgent As System.Windows.Forms.MenuItem
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
    Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents mOriginal As System.Windows.Forms.MenuItem


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(photoalbum))
        Me.MainBox = New System.Windows.Forms.GroupBox
        Me.AxMMControl1 = New AxMCI.AxMMControl
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.bTNstop = New System.Windows.Forms.Button
        Me.bTNSlideShow = New System.Windows.Forms.Button
        Me.PrvBTN = New System.Windows.Forms.Button
        Me.NxtBTN = New System.Windows.Forms.Button
        Me.MainPic = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mSpeechChar = New System.Windows.Forms.MenuItem
        Me.mMoveAgent = New System.Windows.Forms.MenuItem
        Me.mCursor = New System.Windows.Forms.MenuItem
        Me.mPlay = New System.Windows.Forms.MenuItem
        Me.mAddPics = New System.Windows.Forms.MenuItem
        Me.mAddPic = New System.Windows.Forms.MenuItem
        Me.mEffects = New System.Windows.Forms.MenuItem
        Me.mEmboss = New System.Windows.Forms.MenuItem
        Me.mContrast = New System.Windows.Forms.MenuItem
        Me.mDiffuse = New System.Windows.Forms.MenuItem
        Me.mGrayscale = New System.Windows.Forms.MenuItem
        Me.mInvert = New System.Windows.Forms.MenuItem
        Me.mBrightness = New System.Windows.Forms.MenuItem
        Me.mOriginal = New System.Windows.Forms.MenuItem
        Me.mImgViews = New System.Windows.Forms.MenuItem
        Me.mEdges = New System.Windows.Forms.MenuItem
        Me.mJitter = New System.Windows.Forms.MenuItem
        Me.mSphere = New System.Windows.Forms.MenuItem
        Me.mMoire = New System.Windows.Forms.MenuItem
        Me.mWater = New System.Windows.Forms.MenuItem
        Me.mRotate = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MnuHelp = New System.Windows.Forms.MenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.MainBox.SuspendLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainBox
        '
        Me.MainBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainBox.Controls.Add(Me.PictureBox2)
        Me.MainBox.Controls.Add(Me.PictureBox1)
        Me.MainBox.Controls.Add(Me.AxMMControl1)
        Me.MainBox.Controls.Add(Me.Label2)
        Me.MainBox.Controls.Add(Me.Label1)
        Me.MainBox.Controls.Add(Me.TrackBar1)
        Me.MainBox.Controls.Add(Me.bTNstop)
        Me.MainBox.Controls.Add(Me.bTNSlideShow)
        Me.MainBox.Controls.Add(Me.PrvBTN)
        Me.MainBox.Controls.Add(Me.NxtBTN)
        Me.MainBox.Controls.Add(Me.MainPic)
        Me.MainBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainBox.Location = New System.Drawing.Point(16, 28)
        Me.MainBox.Name = "MainBox"
        Me.MainBox.Size = New System.Drawing.Size(750, 510)
        Me.MainBox.TabIndex = 0
        Me.MainBox.TabStop = False
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(415, 168)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 24)
        Me.AxMMControl1.TabIndex = 9
        Me.AxMMControl1.Visible = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(664, 432)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 23)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "High"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(448, 432)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Slow"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(488, 424)
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TrackBar1.Size = New System.Drawing.Size(176, 45)
        Me.TrackBar1.TabIndex = 6
        Me.TrackBar1.Value = 3
        '
        'bTNstop
        '
        Me.bTNstop.BackColor = System.Drawing.Color.LawnGreen
        Me.bTNstop.Location = New System.Drawing.Point(624, 480)
        Me.bTNstop.Name = "bTNstop"
        Me.bTNstop.Size = New System.Drawing.Size(88, 24)
        Me.bTNstop.TabIndex = 5
        Me.bTNstop.Text = "Stop"
        Me.bTNstop.UseVisualStyleBackColor = False
        '
        'bTNSlideShow
        '
        Me.bTNSlideShow.BackColor = System.Drawing.Color.LawnGreen
        Me.bTNSlideShow.Location = New System.Drawing.Point(448, 480)
        Me.bTNSlideShow.Name = "bTNSlideShow"
        Me.bTNSlideShow.Size = New System.Drawing.Size(88, 24)
        Me.bTNSlideShow.TabIndex = 4
        Me.bTNSlideShow.Text = "Slide Show"
        Me.bTNSlideShow.UseVisualStyleBackColor = False
        '
        'PrvBTN
        '
        Me.PrvBTN.BackColor = System.Drawing.Color.LawnGreen
        Me.PrvBTN.Image = CType(resources.GetObject("PrvBTN.Image"), System.Drawing.Image)
        Me.PrvBTN.Location = New System.Drawing.Point(24, 480)
        Me.PrvBTN.Name = "PrvBTN"
        Me.PrvBTN.Size = New System.Drawing.Size(40, 24)
        Me.PrvBTN.TabIndex = 3
        Me.PrvBTN.UseVisualStyleBackColor = False
        '
        'NxtBTN
        '
        Me.NxtBTN.BackColor = System.Drawing.Color.LawnGreen
        Me.NxtBTN.Image = CType(resources.GetObject("NxtBTN.Image"), System.Drawing.Image)
        Me.NxtBTN.Location = New System.Drawing.Point(344, 480)
        Me.NxtBTN.Name = "NxtBTN"
        Me.NxtBTN.Size = New System.Drawing.Size(40, 24)
        Me.NxtBTN.TabIndex = 2
        Me.NxtBTN.UseVisualStyleBackColor = False
        '
        'MainPic
        '
        Me.MainPic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainPic.Location = New System.Drawing.Point(24, 24)
        Me.MainPic.Name = "MainPic"
        Me.MainPic.Size = New System.Drawing.Size(360, 448)
        Me.MainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainPic.TabIndex = 0
        Me.MainPic.TabStop = False
        '
        'Timer1
        '
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.mAddPics, Me.mEffects, Me.mImgViews, Me.mRotate, Me.MnuHelp})
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mSpeechChar, Me.mMoveAgent, Me.mCursor, Me.mPlay})
        Me.MenuItem4.Text = "Settings"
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
        'mAddPics
        '
        Me.mAddPics.Index = 1
        Me.mAddPics.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mAddPic})
        Me.mAddPics.Text = "Pictures"
        '
        'mAddPic
        '
        Me.mAddPic.Index = 0
        Me.mAddPic.Text = "Add new picture"
        '
        'mEffects
        '
        Me.mEffects.Index = 2
        Me.mEffects.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mEmboss, Me.mContrast, Me.mDiffuse, Me.mGrayscale, Me.mInvert, Me.mBrightness, Me.mOriginal})
        Me.mEffects.Text = "Image Effects"
        '
        'mEmboss
        '
        Me.mEmboss.Index = 0
        Me.mEmboss.Text = "Emboss"
        '
        'mContrast
        '
        Me.mContrast.Index = 1
        Me.mContrast.Text = "Contrast"
        '
        'mDiffuse
        '
        Me.mDiffuse.Index = 2
        Me.mDiffuse.Text = "Diffuse"
        '
        'mGrayscale
        '
        Me.mGrayscale.Index = 3
        Me.mGrayscale.Text = "Grayscale"
        '
        'mInvert
        '
        Me.mInvert.Index = 4
        Me.mInvert.Text = "Invert"
        '
        'mBrightness
        '
        Me.mBrightness.Index = 5
        Me.mBrightness.Text = "Brightness"
        '
        'mOriginal
        '
        Me.mOriginal.Index = 6
        Me.mOriginal.Text = "Original"
        '
        'mImgViews
        '
        Me.mImgViews.Index = 3
        Me.mImgViews.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mEdges, Me.mJitter, Me.mSphere, Me.mMoire, Me.mWater})
        Me.mImgViews.Text = "Image Views"
        '
        'mEdges
        '
        Me.mEdges.Index = 0
        Me.mEdges.Text = "Edges"
        '
        'mJitter
        '
        Me.mJitter.Index = 1
        Me.mJitter.Text = "Jitter"
        '
        'mSphere
        '
        Me.mSphere.Index = 2
        Me.mSphere.Text = "Sphere"
        '
        'mMoire
        '
        Me.mMoire.Index = 3
        Me.mMoire.Text = "Moire"
        '
        'mWater
        '
        Me.mWater.Index = 4
        Me.mWater.Text = "Water"
        '
        'mRotate
        '
        Me.mRotate.Index = 4
        Me.mRotate.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem3, Me.MenuItem8})
        Me.mRotate.Text = "Rotate"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "90"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "180"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 2
        Me.MenuItem8.Text = "270"
        '
        'MnuHelp
        '
        Me.MnuHelp.Index = 5
        Me.MnuHelp.Text = "Help"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 548)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.TabIndex = 11
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(133, 17)
        Me.ToolStripStatusLabel1.Text = "Click on arrow buttons"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(784, 25)
        Me.ToolStrip1.TabIndex = 12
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
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(415, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(108, 112)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(604, 225)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 114)
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'photoalbum
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(784, 570)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MainBox)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "photoalbum"
        Me.Text = "Photo Album"
        Me.MainBox.ResumeLayout(False)
        Me.MainBox.PerformLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
