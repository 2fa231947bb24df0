<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RomanNum
    Inherits AgentActivity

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mPlay = New System.Windows.Forms.ToolStripMenuItem
        Me.mMoveAgent = New System.Windows.Forms.ToolStripMenuItem
        Me.CursorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnimationCharactersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxNum = New System.Windows.Forms.TextBox
        Me.BtnToRoman = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxRoman = New System.Windows.Forms.TextBox
        Me.BtnToNumber = New System.Windows.Forms.Button
        Me.AxMMControl1 = New AxMCI.AxMMControl
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Lavender
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(456, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mPlay, Me.mMoveAgent, Me.CursorsToolStripMenuItem, Me.AnimationCharactersToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'mPlay
        '
        Me.mPlay.Name = "mPlay"
        Me.mPlay.Text = "Play Music - On"
        '
        'mMoveAgent
        '
        Me.mMoveAgent.Name = "mMoveAgent"
        Me.mMoveAgent.Text = "Move Characters"
        '
        'CursorsToolStripMenuItem
        '
        Me.CursorsToolStripMenuItem.Name = "CursorsToolStripMenuItem"
        Me.CursorsToolStripMenuItem.Text = "Cursors"
        '
        'AnimationCharactersToolStripMenuItem
        '
        Me.AnimationCharactersToolStripMenuItem.Name = "AnimationCharactersToolStripMenuItem"
        Me.AnimationCharactersToolStripMenuItem.Text = "Animation Characters"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBoxNum)
        Me.GroupBox1.Controls.Add(Me.BtnToRoman)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBoxRoman)
        Me.GroupBox1.Controls.Add(Me.BtnToNumber)
        Me.GroupBox1.Controls.Add(Me.AxMMControl1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 120)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(16, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.Text = "Number"
        '
        'TextBoxNum
        '
        Me.TextBoxNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.TextBoxNum.Location = New System.Drawing.Point(112, 24)
        Me.TextBoxNum.MaxLength = 4
        Me.TextBoxNum.Name = "TextBoxNum"
        Me.TextBoxNum.Size = New System.Drawing.Size(176, 26)
        Me.TextBoxNum.TabIndex = 0
        '
        'BtnToRoman
        '
        Me.BtnToRoman.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnToRoman.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnToRoman.Location = New System.Drawing.Point(304, 24)
        Me.BtnToRoman.Name = "BtnToRoman"
        Me.BtnToRoman.Size = New System.Drawing.Size(104, 26)
        Me.BtnToRoman.TabIndex = 1
        Me.BtnToRoman.Text = "To Roman"
        Me.BtnToRoman.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(16, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.Text = "Roman"
        '
        'TextBoxRoman
        '
        Me.TextBoxRoman.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBoxRoman.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.TextBoxRoman.Location = New System.Drawing.Point(112, 72)
        Me.TextBoxRoman.Name = "TextBoxRoman"
        Me.TextBoxRoman.Size = New System.Drawing.Size(176, 26)
        Me.TextBoxRoman.TabIndex = 2
        '
        'BtnToNumber
        '
        Me.BtnToNumber.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnToNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnToNumber.Location = New System.Drawing.Point(304, 72)
        Me.BtnToNumber.Name = "BtnToNumber"
        Me.BtnToNumber.Size = New System.Drawing.Size(104, 26)
        Me.BtnToNumber.TabIndex = 3
        Me.BtnToNumber.Text = "To Number"
        Me.BtnToNumber.UseVisualStyleBackColor = False
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(112, 100)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 22)
        Me.AxMMControl1.Visible = False
        '
        'RomanNum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(456, 172)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "RomanNum"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Roman Numbers"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNum As System.Windows.Forms.TextBox
    Friend WithEvents BtnToRoman As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRoman As System.Windows.Forms.TextBox
    Friend WithEvents BtnToNumber As System.Windows.Forms.Button
End Class
