<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BlockForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Box2 As System.Windows.Forms.PictureBox
    Friend WithEvents Box3 As System.Windows.Forms.PictureBox
    Friend WithEvents Box4 As System.Windows.Forms.PictureBox
    Friend WithEvents MainBox As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BlockForm))
        Me.Box1 = New System.Windows.Forms.PictureBox()
        Me.Box2 = New System.Windows.Forms.PictureBox()
        Me.Box3 = New System.Windows.Forms.PictureBox()
        Me.Box4 = New System.Windows.Forms.PictureBox()
        Me.MainBox = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CountTime = New System.Windows.Forms.Timer(Me.components)
        Me.GameTime = New System.Windows.Forms.Label()
        Me.IncreaseSpeed = New System.Windows.Forms.Timer(Me.components)
        Me.CheatLabel = New System.Windows.Forms.Label()
        Me.GoButton = New System.Windows.Forms.PictureBox()
        Me.Blank = New System.Windows.Forms.PictureBox()
        Me.HalfCount = New System.Windows.Forms.Timer(Me.components)
        Me.Spikes = New System.Windows.Forms.PictureBox()
        Me.Stick = New System.Windows.Forms.PictureBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.AxMMControl1 = New AxMCI.AxMMControl()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.mPlay = New System.Windows.Forms.ToolStripMenuItem()
        Me.CursorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.Box1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Blank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Spikes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stick, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Box1
        '
        Me.Box1.BackColor = System.Drawing.Color.Lime
        Me.Box1.Location = New System.Drawing.Point(0, 37)
        Me.Box1.Name = "Box1"
        Me.Box1.Size = New System.Drawing.Size(100, 50)
        Me.Box1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box1.TabIndex = 0
        Me.Box1.TabStop = False
        Me.Box1.Tag = "rightdown"
        '
        'Box2
        '
        Me.Box2.BackColor = System.Drawing.Color.Lime
        Me.Box2.Location = New System.Drawing.Point(364, 37)
        Me.Box2.Name = "Box2"
        Me.Box2.Size = New System.Drawing.Size(168, 32)
        Me.Box2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box2.TabIndex = 1
        Me.Box2.TabStop = False
        Me.Box2.Tag = "leftdown"
        '
        'Box3
        '
        Me.Box3.BackColor = System.Drawing.Color.Lime
        Me.Box3.Location = New System.Drawing.Point(2, 240)
        Me.Box3.Name = "Box3"
        Me.Box3.Size = New System.Drawing.Size(104, 72)
        Me.Box3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box3.TabIndex = 2
        Me.Box3.TabStop = False
        Me.Box3.Tag = "rightup"
        '
        'Box4
        '
        Me.Box4.BackColor = System.Drawing.Color.Lime
        Me.Box4.Location = New System.Drawing.Point(416, 240)
        Me.Box4.Name = "Box4"
        Me.Box4.Size = New System.Drawing.Size(80, 88)
        Me.Box4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Box4.TabIndex = 3
        Me.Box4.TabStop = False
        Me.Box4.Tag = "leftup"
        '
        'MainBox
        '
        Me.MainBox.BackColor = System.Drawing.Color.Red
        Me.MainBox.Location = New System.Drawing.Point(208, 144)
        Me.MainBox.Name = "MainBox"
        Me.MainBox.Size = New System.Drawing.Size(100, 50)
        Me.MainBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MainBox.TabIndex = 4
        Me.MainBox.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'CountTime
        '
        Me.CountTime.Interval = 1
        '
        'GameTime
        '
        Me.GameTime.Location = New System.Drawing.Point(208, 120)
        Me.GameTime.Name = "GameTime"
        Me.GameTime.Size = New System.Drawing.Size(100, 23)
        Me.GameTime.TabIndex = 5
        Me.GameTime.Text = "0"
        Me.GameTime.Visible = False
        '
        'IncreaseSpeed
        '
        Me.IncreaseSpeed.Interval = 10000
        '
        'CheatLabel
        '
        Me.CheatLabel.Location = New System.Drawing.Point(208, 88)
        Me.CheatLabel.Name = "CheatLabel"
        Me.CheatLabel.Size = New System.Drawing.Size(100, 23)
        Me.CheatLabel.TabIndex = 6
        Me.CheatLabel.Visible = False
        '
        'GoButton
        '
        Me.GoButton.Image = CType(resources.GetObject("GoButton.Image"), System.Drawing.Image)
        Me.GoButton.Location = New System.Drawing.Point(232, 296)
        Me.GoButton.Name = "GoButton"
        Me.GoButton.Size = New System.Drawing.Size(88, 48)
        Me.GoButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GoButton.TabIndex = 7
        Me.GoButton.TabStop = False
        Me.GoButton.Visible = False
        '
        'Blank
        '
        Me.Blank.Location = New System.Drawing.Point(224, 240)
        Me.Blank.Name = "Blank"
        Me.Blank.Size = New System.Drawing.Size(100, 50)
        Me.Blank.TabIndex = 8
        Me.Blank.TabStop = False
        Me.Blank.Visible = False
        '
        'HalfCount
        '
        Me.HalfCount.Interval = 500
        '
        'Spikes
        '
        Me.Spikes.Image = CType(resources.GetObject("Spikes.Image"), System.Drawing.Image)
        Me.Spikes.Location = New System.Drawing.Point(136, 288)
        Me.Spikes.Name = "Spikes"
        Me.Spikes.Size = New System.Drawing.Size(100, 50)
        Me.Spikes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Spikes.TabIndex = 9
        Me.Spikes.TabStop = False
        Me.Spikes.Visible = False
        '
        'Stick
        '
        Me.Stick.Image = CType(resources.GetObject("Stick.Image"), System.Drawing.Image)
        Me.Stick.Location = New System.Drawing.Point(112, 168)
        Me.Stick.Name = "Stick"
        Me.Stick.Size = New System.Drawing.Size(93, 113)
        Me.Stick.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Stick.TabIndex = 10
        Me.Stick.TabStop = False
        Me.Stick.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(544, 25)
        Me.ToolStrip1.TabIndex = 11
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
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 351)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(544, 22)
        Me.StatusStrip1.TabIndex = 12
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(166, 17)
        Me.ToolStripStatusLabel1.Text = "Move red block to start the game"
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(260, 211)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 23)
        Me.AxMMControl1.TabIndex = 13
        Me.AxMMControl1.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mSettings, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(544, 24)
        Me.MenuStrip1.TabIndex = 14
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mSettings
        '
        Me.mSettings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mPlay, Me.CursorsToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.mSettings.Name = "mSettings"
        Me.mSettings.Size = New System.Drawing.Size(53, 20)
        Me.mSettings.Text = "Setting"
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
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem1.Text = "Animation Characters"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'BlockForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(544, 373)
        Me.Controls.Add(Me.AxMMControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Stick)
        Me.Controls.Add(Me.Spikes)
        Me.Controls.Add(Me.Blank)
        Me.Controls.Add(Me.GoButton)
        Me.Controls.Add(Me.CheatLabel)
        Me.Controls.Add(Me.GameTime)
        Me.Controls.Add(Me.MainBox)
        Me.Controls.Add(Me.Box4)
        Me.Controls.Add(Me.Box3)
        Me.Controls.Add(Me.Box2)
        Me.Controls.Add(Me.Box1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "BlockForm"
        Me.Text = "Moving Blocks"
        CType(Me.Box1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Box4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Blank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Spikes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stick, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Box1 As System.Windows.Forms.PictureBox
    Friend WithEvents CountTime As System.Windows.Forms.Timer
    Friend WithEvents GameTime As System.Windows.Forms.Label
    Friend WithEvents IncreaseSpeed As System.Windows.Forms.Timer
    Friend WithEvents CheatLabel As System.Windows.Forms.Label
    Friend WithEvents GoButton As System.Windows.Forms.PictureBox
    Friend WithEvents Blank As System.Windows.Forms.PictureBox
    Friend WithEvents HalfCount As System.Windows.Forms.Timer
    Friend WithEvents Spikes As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mPlay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CursorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Stick As System.Windows.Forms.PictureBox

End Class
