<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TextTwist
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TextTwist))
        Me.MS_Main = New System.Windows.Forms.MenuStrip()
        Me.mnu_File = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_NewGame = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu_Difficulty = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_Beginner = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_Medium = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_Expert = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mPlay = New System.Windows.Forms.ToolStripMenuItem()
        Me.CursorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnimationCharactersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.PB_Loading = New System.Windows.Forms.ProgressBar()
        Me.txt_UserSubmit = New System.Windows.Forms.TextBox()
        Me.listbox_CorrectWords = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.btn_Submit = New System.Windows.Forms.Button()
        Me.btn_Twist = New System.Windows.Forms.Button()
        Me.btn_Clear = New System.Windows.Forms.Button()
        Me.lbl_Notes = New System.Windows.Forms.Label()
        Me.btn_Proceed = New System.Windows.Forms.Button()
        Me.TimerGame = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_TimeLeft = New System.Windows.Forms.Label()
        Me.lbl_Timer = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.AxMMControl1 = New AxMCI.AxMMControl()
        Me.MS_Main.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MS_Main
        '
        Me.MS_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_File, Me.SettingsToolStripMenuItem, Me.mnu_Help})
        Me.MS_Main.Location = New System.Drawing.Point(0, 0)
        Me.MS_Main.Name = "MS_Main"
        Me.MS_Main.Size = New System.Drawing.Size(566, 24)
        Me.MS_Main.TabIndex = 6
        Me.MS_Main.Text = "MS_Main"
        '
        'mnu_File
        '
        Me.mnu_File.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnu_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_NewGame, Me.ToolStripSeparator1, Me.mnu_Difficulty, Me.ToolStripSeparator2})
        Me.mnu_File.Name = "mnu_File"
        Me.mnu_File.Size = New System.Drawing.Size(41, 20)
        Me.mnu_File.Text = "&Text"
        '
        'mnu_NewGame
        '
        Me.mnu_NewGame.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnu_NewGame.Name = "mnu_NewGame"
        Me.mnu_NewGame.Size = New System.Drawing.Size(132, 22)
        Me.mnu_NewGame.Text = "&New Game"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(129, 6)
        '
        'mnu_Difficulty
        '
        Me.mnu_Difficulty.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnu_Difficulty.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_Beginner, Me.mnu_Medium, Me.mnu_Expert})
        Me.mnu_Difficulty.Name = "mnu_Difficulty"
        Me.mnu_Difficulty.Size = New System.Drawing.Size(132, 22)
        Me.mnu_Difficulty.Text = "&Levels"
        '
        'mnu_Beginner
        '
        Me.mnu_Beginner.Checked = True
        Me.mnu_Beginner.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnu_Beginner.Name = "mnu_Beginner"
        Me.mnu_Beginner.Size = New System.Drawing.Size(176, 22)
        Me.mnu_Beginner.Text = "&Beginner (5 Letters)"
        '
        'mnu_Medium
        '
        Me.mnu_Medium.Name = "mnu_Medium"
        Me.mnu_Medium.Size = New System.Drawing.Size(176, 22)
        Me.mnu_Medium.Text = "&Medium (6 Letters)"
        '
        'mnu_Expert
        '
        Me.mnu_Expert.Name = "mnu_Expert"
        Me.mnu_Expert.Size = New System.Drawing.Size(176, 22)
        Me.mnu_Expert.Text = "&Expert (7 Letters)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(129, 6)
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mPlay, Me.CursorsToolStripMenuItem, Me.AnimationCharactersToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'mPlay
        '
        Me.mPlay.Name = "mPlay"
        Me.mPlay.Size = New System.Drawing.Size(189, 22)
        Me.mPlay.Text = "Play Music - On"
        '
        'CursorsToolStripMenuItem
        '
        Me.CursorsToolStripMenuItem.Name = "CursorsToolStripMenuItem"
        Me.CursorsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.CursorsToolStripMenuItem.Text = "Cursors"
        '
        'AnimationCharactersToolStripMenuItem
        '
        Me.AnimationCharactersToolStripMenuItem.Name = "AnimationCharactersToolStripMenuItem"
        Me.AnimationCharactersToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AnimationCharactersToolStripMenuItem.Text = "Animation Characters"
        '
        'mnu_Help
        '
        Me.mnu_Help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnu_Help.Name = "mnu_Help"
        Me.mnu_Help.Size = New System.Drawing.Size(44, 20)
        Me.mnu_Help.Text = "&Help"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(32, 19)
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 20
        Me.ListBox1.Location = New System.Drawing.Point(211, 237)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox1.Size = New System.Drawing.Size(179, 224)
        Me.ListBox1.TabIndex = 7
        Me.ListBox1.TabStop = False
        Me.ListBox1.Visible = False
        '
        'PB_Loading
        '
        Me.PB_Loading.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PB_Loading.Location = New System.Drawing.Point(0, 480)
        Me.PB_Loading.Name = "PB_Loading"
        Me.PB_Loading.Size = New System.Drawing.Size(566, 20)
        Me.PB_Loading.TabIndex = 9
        '
        'txt_UserSubmit
        '
        Me.txt_UserSubmit.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txt_UserSubmit.Location = New System.Drawing.Point(211, 82)
        Me.txt_UserSubmit.Name = "txt_UserSubmit"
        Me.txt_UserSubmit.ReadOnly = True
        Me.txt_UserSubmit.Size = New System.Drawing.Size(330, 26)
        Me.txt_UserSubmit.TabIndex = 10
        Me.txt_UserSubmit.TabStop = False
        Me.txt_UserSubmit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'listbox_CorrectWords
        '
        Me.listbox_CorrectWords.FormattingEnabled = True
        Me.listbox_CorrectWords.ItemHeight = 20
        Me.listbox_CorrectWords.Location = New System.Drawing.Point(15, 81)
        Me.listbox_CorrectWords.Name = "listbox_CorrectWords"
        Me.listbox_CorrectWords.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.listbox_CorrectWords.Size = New System.Drawing.Size(179, 384)
        Me.listbox_CorrectWords.TabIndex = 11
        Me.listbox_CorrectWords.TabStop = False
        Me.listbox_CorrectWords.UseTabStops = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(181, 22)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "List of Correct Words:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(211, 127)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 25)
        Me.Button1.TabIndex = 13
        Me.Button1.TabStop = False
        Me.Button1.Text = "A"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(258, 127)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 25)
        Me.Button2.TabIndex = 14
        Me.Button2.TabStop = False
        Me.Button2.Text = "B"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(307, 127)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 25)
        Me.Button3.TabIndex = 15
        Me.Button3.TabStop = False
        Me.Button3.Text = "C"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(358, 127)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(32, 25)
        Me.Button4.TabIndex = 16
        Me.Button4.TabStop = False
        Me.Button4.Text = "D"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(410, 127)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(32, 25)
        Me.Button5.TabIndex = 17
        Me.Button5.TabStop = False
        Me.Button5.Text = "E"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(461, 127)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(32, 25)
        Me.Button6.TabIndex = 18
        Me.Button6.TabStop = False
        Me.Button6.Text = "F"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(509, 127)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(32, 25)
        Me.Button7.TabIndex = 19
        Me.Button7.TabStop = False
        Me.Button7.Text = "G"
        '
        'btn_Submit
        '
        Me.btn_Submit.BackColor = System.Drawing.Color.LawnGreen
        Me.btn_Submit.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Submit.Location = New System.Drawing.Point(452, 158)
        Me.btn_Submit.Name = "btn_Submit"
        Me.btn_Submit.Size = New System.Drawing.Size(89, 31)
        Me.btn_Submit.TabIndex = 20
        Me.btn_Submit.TabStop = False
        Me.btn_Submit.Text = "Submit"
        Me.btn_Submit.UseVisualStyleBackColor = False
        '
        'btn_Twist
        '
        Me.btn_Twist.BackColor = System.Drawing.Color.LawnGreen
        Me.btn_Twist.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Twist.Location = New System.Drawing.Point(296, 158)
        Me.btn_Twist.Name = "btn_Twist"
        Me.btn_Twist.Size = New System.Drawing.Size(80, 31)
        Me.btn_Twist.TabIndex = 21
        Me.btn_Twist.TabStop = False
        Me.btn_Twist.Text = "Twist"
        Me.btn_Twist.UseVisualStyleBackColor = False
        '
        'btn_Clear
        '
        Me.btn_Clear.BackColor = System.Drawing.Color.LawnGreen
        Me.btn_Clear.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clear.Location = New System.Drawing.Point(211, 158)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(79, 31)
        Me.btn_Clear.TabIndex = 22
        Me.btn_Clear.TabStop = False
        Me.btn_Clear.Text = "Clear"
        Me.btn_Clear.UseVisualStyleBackColor = False
        '
        'lbl_Notes
        '
        Me.lbl_Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Notes.Location = New System.Drawing.Point(425, 237)
        Me.lbl_Notes.Name = "lbl_Notes"
        Me.lbl_Notes.Size = New System.Drawing.Size(102, 40)
        Me.lbl_Notes.TabIndex = 23
        Me.lbl_Notes.Text = "Notes"
        Me.lbl_Notes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Notes.Visible = True
        '
        'btn_Proceed
        '
        Me.btn_Proceed.BackColor = System.Drawing.Color.LawnGreen
        Me.btn_Proceed.Location = New System.Drawing.Point(410, 430)
        Me.btn_Proceed.Name = "btn_Proceed"
        Me.btn_Proceed.Size = New System.Drawing.Size(131, 30)
        Me.btn_Proceed.TabIndex = 24
        Me.btn_Proceed.TabStop = False
        Me.btn_Proceed.Text = "Proceed --->"
        Me.btn_Proceed.UseVisualStyleBackColor = False
        '
        'TimerGame
        '
        Me.TimerGame.Interval = 1000
        '
        'lbl_TimeLeft
        '
        Me.lbl_TimeLeft.AutoSize = True
        Me.lbl_TimeLeft.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TimeLeft.Location = New System.Drawing.Point(408, 405)
        Me.lbl_TimeLeft.Name = "lbl_TimeLeft"
        Me.lbl_TimeLeft.Size = New System.Drawing.Size(74, 19)
        Me.lbl_TimeLeft.TabIndex = 25
        Me.lbl_TimeLeft.Text = "Time Left:"
        '
        'lbl_Timer
        '
        Me.lbl_Timer.AutoSize = True
        Me.lbl_Timer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Timer.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl_Timer.Location = New System.Drawing.Point(488, 404)
        Me.lbl_Timer.Name = "lbl_Timer"
        Me.lbl_Timer.Size = New System.Drawing.Size(39, 20)
        Me.lbl_Timer.TabIndex = 26
        Me.lbl_Timer.Text = "240"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton5, Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton2, Me.ToolStripSeparator3, Me.ToolStripLabel1, Me.ToolStripComboBox1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(566, 25)
        Me.ToolStrip1.TabIndex = 27
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "ToolStripButton5"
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(39, 22)
        Me.ToolStripLabel1.Text = "Levels"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"Beginner (5 Letters)", "Medium (6 Letters)", "Expert (7 Letters)"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 25)
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(282, 311)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 23)
        Me.AxMMControl1.TabIndex = 28
        Me.AxMMControl1.Visible = False
        '
        'TextTwist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(566, 500)
        Me.Controls.Add(Me.AxMMControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.lbl_Timer)
        Me.Controls.Add(Me.lbl_TimeLeft)
        Me.Controls.Add(Me.btn_Proceed)
        Me.Controls.Add(Me.lbl_Notes)
        Me.Controls.Add(Me.btn_Clear)
        Me.Controls.Add(Me.btn_Twist)
        Me.Controls.Add(Me.btn_Submit)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.listbox_CorrectWords)
        Me.Controls.Add(Me.txt_UserSubmit)
        Me.Controls.Add(Me.PB_Loading)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.MS_Main)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MS_Main
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.Name = "TextTwist"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Text Twist"
        Me.MS_Main.ResumeLayout(False)
        Me.MS_Main.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MS_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents mnu_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_NewGame As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_Difficulty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_Beginner As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_Medium As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_Expert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents PB_Loading As System.Windows.Forms.ProgressBar
    Friend WithEvents txt_UserSubmit As System.Windows.Forms.TextBox
    Friend WithEvents listbox_CorrectWords As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents btn_Submit As System.Windows.Forms.Button
    Friend WithEvents btn_Twist As System.Windows.Forms.Button
    Friend WithEvents btn_Clear As System.Windows.Forms.Button
    Friend WithEvents lbl_Notes As System.Windows.Forms.Label
    Friend WithEvents btn_Proceed As System.Windows.Forms.Button
    Friend WithEvents TimerGame As System.Windows.Forms.Timer
    Friend WithEvents lbl_TimeLeft As System.Windows.Forms.Label
    Friend WithEvents lbl_Timer As System.Windows.Forms.Label
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents mPlay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CursorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnimationCharactersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel

End Class
