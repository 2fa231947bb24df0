Partial Class CalcAge
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Mainbox As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents BtnAge As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mSpeechChar As System.Windows.Forms.MenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dd As System.Windows.Forms.NumericUpDown
    Friend WithEvents mm As System.Windows.Forms.NumericUpDown
    Friend WithEvents yy As System.Windows.Forms.NumericUpDown
    Friend WithEvents mCursor As System.Windows.Forms.MenuItem
    Friend WithEvents mMoveagent As System.Windows.Forms.MenuItem
    Friend WithEvents mPlay As System.Windows.Forms.MenuItem
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalcAge))
        Me.Mainbox = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.yy = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.mm = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.dd = New System.Windows.Forms.NumericUpDown
        Me.BtnAge = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.AxMMControl1 = New AxMCI.AxMMControl
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mSpeechChar = New System.Windows.Forms.MenuItem
        Me.mMoveagent = New System.Windows.Forms.MenuItem
        Me.mCursor = New System.Windows.Forms.MenuItem
        Me.mPlay = New System.Windows.Forms.MenuItem
        Me.MnuHelp = New System.Windows.Forms.MenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Mainbox.SuspendLayout()
        CType(Me.yy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Mainbox
        '
        Me.Mainbox.BackColor = System.Drawing.Color.FromArgb(255, 128, 255)
        Me.Mainbox.Controls.Add(Me.Label5)
        Me.Mainbox.Controls.Add(Me.yy)
        Me.Mainbox.Controls.Add(Me.Label4)
        Me.Mainbox.Controls.Add(Me.mm)
        Me.Mainbox.Controls.Add(Me.Label3)
        Me.Mainbox.Controls.Add(Me.dd)
        Me.Mainbox.Controls.Add(Me.BtnAge)
        Me.Mainbox.Controls.Add(Me.TextBox2)
        Me.Mainbox.Controls.Add(Me.Button1)
        Me.Mainbox.Controls.Add(Me.AxMMControl1)
        Me.Mainbox.Location = New System.Drawing.Point(16, 55)
        Me.Mainbox.Name = "Mainbox"
        Me.Mainbox.Size = New System.Drawing.Size(368, 208)
        Me.Mainbox.TabIndex = 0
        Me.Mainbox.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(256, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 24)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "YYYY"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'yy
        '
        Me.yy.Location = New System.Drawing.Point(248, 56)
        Me.yy.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.yy.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.yy.Name = "yy"
        Me.yy.Size = New System.Drawing.Size(64, 20)
        Me.yy.TabIndex = 9
        Me.yy.Value = New Decimal(New Integer() {2006, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(200, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 24)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "MM"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mm
        '
        Me.mm.Location = New System.Drawing.Point(200, 56)
        Me.mm.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.mm.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.mm.Name = "mm"
        Me.mm.Size = New System.Drawing.Size(40, 20)
        Me.mm.TabIndex = 7
        Me.mm.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(152, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "DD"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dd
        '
        Me.dd.Location = New System.Drawing.Point(152, 56)
        Me.dd.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.dd.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dd.Name = "dd"
        Me.dd.Size = New System.Drawing.Size(40, 20)
        Me.dd.TabIndex = 5
        Me.dd.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BtnAge
        '
        Me.BtnAge.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAge.Location = New System.Drawing.Point(24, 120)
        Me.BtnAge.Name = "BtnAge"
        Me.BtnAge.Size = New System.Drawing.Size(120, 24)
        Me.BtnAge.TabIndex = 3
        Me.BtnAge.Text = "Find Age"
        Me.BtnAge.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(168, 120)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(152, 20)
        Me.TextBox2.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LawnGreen
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(24, 56)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 24)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Date of Birth"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(32, 168)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 22)
        Me.AxMMControl1.TabIndex = 1
        Me.AxMMControl1.Visible = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MnuHelp})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mSpeechChar, Me.mMoveagent, Me.mCursor, Me.mPlay})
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
        Me.ToolStrip1.Size = New System.Drawing.Size(560, 25)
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 273)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(560, 22)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(186, 17)
        Me.ToolStripStatusLabel1.Text = "Click on name to see the details"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(427, 160)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'CalcAge
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(560, 295)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Mainbox)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "CalcAge"
        Me.Text = "Age Calculation"
        Me.Mainbox.ResumeLayout(False)
        Me.Mainbox.PerformLayout()
        CType(Me.yy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
