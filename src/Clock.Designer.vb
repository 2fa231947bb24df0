<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clock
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

    Friend WithEvents ClockI As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Timers.Timer
    Friend WithEvents MainBox As System.Windows.Forms.GroupBox
    Friend WithEvents OpBox As System.Windows.Forms.GroupBox
    Friend WithEvents OpMin As System.Windows.Forms.RadioButton
    Friend WithEvents OpHour As System.Windows.Forms.RadioButton
    Friend WithEvents DispBTN As System.Windows.Forms.Button
    Friend WithEvents OpSec As System.Windows.Forms.RadioButton
    Friend WithEvents LabelSec As System.Windows.Forms.Label
    Friend WithEvents LabelMin As System.Windows.Forms.Label
    Friend WithEvents LabelHour As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mSpeechChar As System.Windows.Forms.MenuItem
    Friend WithEvents mCursor As System.Windows.Forms.MenuItem
    Friend WithEvents mPlay As System.Windows.Forms.MenuItem
    Friend WithEvents mMoveAgent As System.Windows.Forms.MenuItem
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clock))
        Me.ClockI = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Timers.Timer
        Me.MainBox = New System.Windows.Forms.GroupBox
        Me.AxMMControl1 = New AxMCI.AxMMControl
        Me.OpBox = New System.Windows.Forms.GroupBox
        Me.LabelSec = New System.Windows.Forms.Label
        Me.OpSec = New System.Windows.Forms.RadioButton
        Me.LabelMin = New System.Windows.Forms.Label
        Me.OpMin = New System.Windows.Forms.RadioButton
        Me.LabelHour = New System.Windows.Forms.Label
        Me.OpHour = New System.Windows.Forms.RadioButton
        Me.DispBTN = New System.Windows.Forms.Button
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mSpeechChar = New System.Windows.Forms.MenuItem
        Me.mMoveAgent = New System.Windows.Forms.MenuItem
        Me.mCursor = New System.Windows.Forms.MenuItem
        Me.mPlay = New System.Windows.Forms.MenuItem
        Me.MnuHelp = New System.Windows.Forms.MenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.ClockI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainBox.SuspendLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OpBox.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClockI
        '
        Me.ClockI.BackColor = System.Drawing.Color.LightCoral
        Me.ClockI.BackgroundImage = CType(resources.GetObject("ClockI.BackgroundImage"), System.Drawing.Image)
        Me.ClockI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClockI.Location = New System.Drawing.Point(104, 80)
        Me.ClockI.Name = "ClockI"
        Me.ClockI.Size = New System.Drawing.Size(376, 376)
        Me.ClockI.TabIndex = 0
        Me.ClockI.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        Me.Timer1.SynchronizingObject = Me
        '
        'MainBox
        '
        Me.MainBox.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.MainBox.Controls.Add(Me.PictureBox1)
        Me.MainBox.Controls.Add(Me.AxMMControl1)
        Me.MainBox.Controls.Add(Me.OpBox)
        Me.MainBox.Controls.Add(Me.DispBTN)
        Me.MainBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainBox.Location = New System.Drawing.Point(32, 40)
        Me.MainBox.Name = "MainBox"
        Me.MainBox.Size = New System.Drawing.Size(712, 510)
        Me.MainBox.TabIndex = 1
        Me.MainBox.TabStop = False
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(112, 472)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 32)
        Me.AxMMControl1.TabIndex = 2
        Me.AxMMControl1.Visible = False
        '
        'OpBox
        '
        Me.OpBox.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.OpBox.Controls.Add(Me.LabelSec)
        Me.OpBox.Controls.Add(Me.OpSec)
        Me.OpBox.Controls.Add(Me.LabelMin)
        Me.OpBox.Controls.Add(Me.OpMin)
        Me.OpBox.Controls.Add(Me.LabelHour)
        Me.OpBox.Controls.Add(Me.OpHour)
        Me.OpBox.Location = New System.Drawing.Point(480, 40)
        Me.OpBox.Name = "OpBox"
        Me.OpBox.Size = New System.Drawing.Size(192, 128)
        Me.OpBox.TabIndex = 1
        Me.OpBox.TabStop = False
        Me.OpBox.Text = "Time Display"
        '
        'LabelSec
        '
        Me.LabelSec.Location = New System.Drawing.Point(56, 88)
        Me.LabelSec.Name = "LabelSec"
        Me.LabelSec.Size = New System.Drawing.Size(72, 16)
        Me.LabelSec.TabIndex = 5
        Me.LabelSec.Text = "Seconds"
        '
        'OpSec
        '
        Me.OpSec.Location = New System.Drawing.Point(16, 88)
        Me.OpSec.Name = "OpSec"
        Me.OpSec.Size = New System.Drawing.Size(16, 16)
        Me.OpSec.TabIndex = 4
        Me.OpSec.Text = "RadioButton3"
        '
        'LabelMin
        '
        Me.LabelMin.Location = New System.Drawing.Point(56, 56)
        Me.LabelMin.Name = "LabelMin"
        Me.LabelMin.Size = New System.Drawing.Size(72, 16)
        Me.LabelMin.TabIndex = 3
        Me.LabelMin.Text = "Minutes"
        '
        'OpMin
        '
        Me.OpMin.Location = New System.Drawing.Point(16, 56)
        Me.OpMin.Name = "OpMin"
        Me.OpMin.Size = New System.Drawing.Size(16, 16)
        Me.OpMin.TabIndex = 2
        Me.OpMin.Text = "RadioButton2"
        '
        'LabelHour
        '
        Me.LabelHour.Location = New System.Drawing.Point(56, 24)
        Me.LabelHour.Name = "LabelHour"
        Me.LabelHour.Size = New System.Drawing.Size(72, 16)
        Me.LabelHour.TabIndex = 1
        Me.LabelHour.Text = "Hour"
        '
        'OpHour
        '
        Me.OpHour.Location = New System.Drawing.Point(16, 24)
        Me.OpHour.Name = "OpHour"
        Me.OpHour.Size = New System.Drawing.Size(16, 16)
        Me.OpHour.TabIndex = 0
        Me.OpHour.Text = "RadioButton1"
        '
        'DispBTN
        '
        Me.DispBTN.BackColor = System.Drawing.Color.LawnGreen
        Me.DispBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DispBTN.Location = New System.Drawing.Point(176, 432)
        Me.DispBTN.Name = "DispBTN"
        Me.DispBTN.Size = New System.Drawing.Size(184, 24)
        Me.DispBTN.TabIndex = 0
        Me.DispBTN.UseVisualStyleBackColor = False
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
        Me.mSpeechChar.Text = "Speech characters"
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
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(776, 25)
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
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(514, 240)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(124, 98)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Clock
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(776, 577)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.ClockI)
        Me.Controls.Add(Me.MainBox)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Clock"
        Me.Text = "My  Clock"
        CType(Me.ClockI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainBox.ResumeLayout(False)
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OpBox.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
