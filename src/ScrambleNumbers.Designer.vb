<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScrambleNumbers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ScrambleNumbers))
        Me.MainBox = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ScrmBTN = New System.Windows.Forms.Button()
        Me.ResetBTN = New System.Windows.Forms.Button()
        Me.ScrmBox = New System.Windows.Forms.GroupBox()
        Me.BTN16 = New System.Windows.Forms.Button()
        Me.BTN15 = New System.Windows.Forms.Button()
        Me.BTN14 = New System.Windows.Forms.Button()
        Me.BTN13 = New System.Windows.Forms.Button()
        Me.BTN12 = New System.Windows.Forms.Button()
        Me.BTN11 = New System.Windows.Forms.Button()
        Me.BTN10 = New System.Windows.Forms.Button()
        Me.BTN09 = New System.Windows.Forms.Button()
        Me.BTN08 = New System.Windows.Forms.Button()
        Me.BTN07 = New System.Windows.Forms.Button()
        Me.BTN06 = New System.Windows.Forms.Button()
        Me.BTN05 = New System.Windows.Forms.Button()
        Me.BTN04 = New System.Windows.Forms.Button()
        Me.BTN03 = New System.Windows.Forms.Button()
        Me.BTN02 = New System.Windows.Forms.Button()
        Me.BTN01 = New System.Windows.Forms.Button()
        Me.AxMMControl1 = New AxMCI.AxMMControl()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mSpeechChar = New System.Windows.Forms.MenuItem()
        Me.mMoveAgent = New System.Windows.Forms.MenuItem()
        Me.mCursor = New System.Windows.Forms.MenuItem()
        Me.mPlay = New System.Windows.Forms.MenuItem()
        Me.MnuHelp = New System.Windows.Forms.MenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MainBox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScrmBox.SuspendLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainBox
        '
        Me.MainBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainBox.Controls.Add(Me.PictureBox1)
        Me.MainBox.Controls.Add(Me.ScrmBTN)
        Me.MainBox.Controls.Add(Me.ResetBTN)
        Me.MainBox.Controls.Add(Me.ScrmBox)
        Me.MainBox.Controls.Add(Me.AxMMControl1)
        Me.MainBox.Location = New System.Drawing.Point(24, 41)
        Me.MainBox.Name = "MainBox"
        Me.MainBox.Size = New System.Drawing.Size(480, 336)
        Me.MainBox.TabIndex = 0
        Me.MainBox.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(346, 42)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 111)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'ScrmBTN
        '
        Me.ScrmBTN.BackColor = System.Drawing.Color.LawnGreen
        Me.ScrmBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrmBTN.Location = New System.Drawing.Point(344, 280)
        Me.ScrmBTN.Name = "ScrmBTN"
        Me.ScrmBTN.Size = New System.Drawing.Size(88, 24)
        Me.ScrmBTN.TabIndex = 2
        Me.ScrmBTN.Text = "Scramable"
        Me.ScrmBTN.UseVisualStyleBackColor = False
        '
        'ResetBTN
        '
        Me.ResetBTN.BackColor = System.Drawing.Color.LawnGreen
        Me.ResetBTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetBTN.Location = New System.Drawing.Point(344, 232)
        Me.ResetBTN.Name = "ResetBTN"
        Me.ResetBTN.Size = New System.Drawing.Size(88, 24)
        Me.ResetBTN.TabIndex = 1
        Me.ResetBTN.Text = "Reset"
        Me.ResetBTN.UseVisualStyleBackColor = False
        '
        'ScrmBox
        '
        Me.ScrmBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ScrmBox.Controls.Add(Me.BTN16)
        Me.ScrmBox.Controls.Add(Me.BTN15)
        Me.ScrmBox.Controls.Add(Me.BTN14)
        Me.ScrmBox.Controls.Add(Me.BTN13)
        Me.ScrmBox.Controls.Add(Me.BTN12)
        Me.ScrmBox.Controls.Add(Me.BTN11)
        Me.ScrmBox.Controls.Add(Me.BTN10)
        Me.ScrmBox.Controls.Add(Me.BTN09)
        Me.ScrmBox.Controls.Add(Me.BTN08)
        Me.ScrmBox.Controls.Add(Me.BTN07)
        Me.ScrmBox.Controls.Add(Me.BTN06)
        Me.ScrmBox.Controls.Add(Me.BTN05)
        Me.ScrmBox.Controls.Add(Me.BTN04)
        Me.ScrmBox.Controls.Add(Me.BTN03)
        Me.ScrmBox.Controls.Add(Me.BTN02)
        Me.ScrmBox.Controls.Add(Me.BTN01)
        Me.ScrmBox.Location = New System.Drawing.Point(40, 40)
        Me.ScrmBox.Name = "ScrmBox"
        Me.ScrmBox.Size = New System.Drawing.Size(288, 264)
        Me.ScrmBox.TabIndex = 0
        Me.ScrmBox.TabStop = False
        '
        'BTN16
        '
        Me.BTN16.BackColor = System.Drawing.Color.Black
        Me.BTN16.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN16.Location = New System.Drawing.Point(208, 192)
        Me.BTN16.Name = "BTN16"
        Me.BTN16.Size = New System.Drawing.Size(64, 56)
        Me.BTN16.TabIndex = 16
        Me.BTN16.UseVisualStyleBackColor = False
        '
        'BTN15
        '
        Me.BTN15.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN15.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN15.Location = New System.Drawing.Point(144, 192)
        Me.BTN15.Name = "BTN15"
        Me.BTN15.Size = New System.Drawing.Size(64, 56)
        Me.BTN15.TabIndex = 15
        Me.BTN15.Text = "15"
        Me.BTN15.UseVisualStyleBackColor = False
        '
        'BTN14
        '
        Me.BTN14.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN14.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN14.Location = New System.Drawing.Point(80, 192)
        Me.BTN14.Name = "BTN14"
        Me.BTN14.Size = New System.Drawing.Size(64, 56)
        Me.BTN14.TabIndex = 14
        Me.BTN14.Text = "14"
        Me.BTN14.UseVisualStyleBackColor = False
        '
        'BTN13
        '
        Me.BTN13.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN13.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN13.Location = New System.Drawing.Point(16, 192)
        Me.BTN13.Name = "BTN13"
        Me.BTN13.Size = New System.Drawing.Size(64, 56)
        Me.BTN13.TabIndex = 13
        Me.BTN13.Text = "13"
        Me.BTN13.UseVisualStyleBackColor = False
        '
        'BTN12
        '
        Me.BTN12.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN12.Location = New System.Drawing.Point(208, 136)
        Me.BTN12.Name = "BTN12"
        Me.BTN12.Size = New System.Drawing.Size(64, 56)
        Me.BTN12.TabIndex = 12
        Me.BTN12.Text = "12"
        Me.BTN12.UseVisualStyleBackColor = False
        '
        'BTN11
        '
        Me.BTN11.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN11.Location = New System.Drawing.Point(144, 136)
        Me.BTN11.Name = "BTN11"
        Me.BTN11.Size = New System.Drawing.Size(64, 56)
        Me.BTN11.TabIndex = 11
        Me.BTN11.Text = "11"
        Me.BTN11.UseVisualStyleBackColor = False
        '
        'BTN10
        '
        Me.BTN10.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN10.Location = New System.Drawing.Point(80, 136)
        Me.BTN10.Name = "BTN10"
        Me.BTN10.Size = New System.Drawing.Size(64, 56)
        Me.BTN10.TabIndex = 10
        Me.BTN10.Text = "10"
        Me.BTN10.UseVisualStyleBackColor = False
        '
        'BTN09
        '
        Me.BTN09.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN09.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN09.Location = New System.Drawing.Point(16, 136)
        Me.BTN09.Name = "BTN09"
        Me.BTN09.Size = New System.Drawing.Size(64, 56)
        Me.BTN09.TabIndex = 9
        Me.BTN09.Text = "9"
        Me.BTN09.UseVisualStyleBackColor = False
        '
        'BTN08
        '
        Me.BTN08.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN08.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN08.Location = New System.Drawing.Point(208, 80)
        Me.BTN08.Name = "BTN08"
        Me.BTN08.Size = New System.Drawing.Size(64, 56)
        Me.BTN08.TabIndex = 8
        Me.BTN08.Text = "8"
        Me.BTN08.UseVisualStyleBackColor = False
        '
        'BTN07
        '
        Me.BTN07.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN07.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN07.Location = New System.Drawing.Point(144, 80)
        Me.BTN07.Name = "BTN07"
        Me.BTN07.Size = New System.Drawing.Size(64, 56)
        Me.BTN07.TabIndex = 7
        Me.BTN07.Text = "7"
        Me.BTN07.UseVisualStyleBackColor = False
        '
        'BTN06
        '
        Me.BTN06.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN06.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN06.Location = New System.Drawing.Point(80, 80)
        Me.BTN06.Name = "BTN06"
        Me.BTN06.Size = New System.Drawing.Size(64, 56)
        Me.BTN06.TabIndex = 5
        Me.BTN06.Text = "6"
        Me.BTN06.UseVisualStyleBackColor = False
        '
        'BTN05
        '
        Me.BTN05.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN05.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN05.Location = New System.Drawing.Point(16, 80)
        Me.BTN05.Name = "BTN05"
        Me.BTN05.Size = New System.Drawing.Size(64, 56)
        Me.BTN05.TabIndex = 4
        Me.BTN05.Text = "5"
        Me.BTN05.UseVisualStyleBackColor = False
        '
        'BTN04
        '
        Me.BTN04.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN04.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN04.Location = New System.Drawing.Point(208, 24)
        Me.BTN04.Name = "BTN04"
        Me.BTN04.Size = New System.Drawing.Size(64, 56)
        Me.BTN04.TabIndex = 3
        Me.BTN04.Text = "4"
        Me.BTN04.UseVisualStyleBackColor = False
        '
        'BTN03
        '
        Me.BTN03.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN03.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN03.Location = New System.Drawing.Point(144, 24)
        Me.BTN03.Name = "BTN03"
        Me.BTN03.Size = New System.Drawing.Size(64, 56)
        Me.BTN03.TabIndex = 2
        Me.BTN03.Text = "3"
        Me.BTN03.UseVisualStyleBackColor = False
        '
        'BTN02
        '
        Me.BTN02.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN02.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN02.Location = New System.Drawing.Point(80, 24)
        Me.BTN02.Name = "BTN02"
        Me.BTN02.Size = New System.Drawing.Size(64, 56)
        Me.BTN02.TabIndex = 1
        Me.BTN02.Text = "2"
        Me.BTN02.UseVisualStyleBackColor = False
        '
        'BTN01
        '
        Me.BTN01.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN01.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN01.Location = New System.Drawing.Point(16, 24)
        Me.BTN01.Name = "BTN01"
        Me.BTN01.Size = New System.Drawing.Size(64, 56)
        Me.BTN01.TabIndex = 0
        Me.BTN01.Text = "1"
        Me.BTN01.UseVisualStyleBackColor = False
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(56, 8)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 32)
        Me.AxMMControl1.TabIndex = 3
        Me.AxMMControl1.Visible = False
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
        Me.mSpeechChar.Text = "Speech Characters"
        '
        'mMoveAgent
        '
        Me.mMoveAgent.Index = 1
        Me.mMoveAgent.Text = "Move charcaters"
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
        Me.ToolStrip1.Size = New System.Drawing.Size(528, 25)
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
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 390)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(528, 22)
        Me.StatusStrip1.TabIndex = 15
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(141, 17)
        Me.ToolStripStatusLabel1.Text = "Click on numbers to arrange"
        '
        'ScrambleNumbers
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(528, 412)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MainBox)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "ScrambleNumbers"
        Me.Text = "Number Scrambling"
        Me.MainBox.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScrmBox.ResumeLayout(False)
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainBox As System.Windows.Forms.GroupBox
    Friend WithEvents ScrmBox As System.Windows.Forms.GroupBox
    Friend WithEvents BTN01 As System.Windows.Forms.Button
    Friend WithEvents BTN02 As System.Windows.Forms.Button
    Friend WithEvents BTN03 As System.Windows.Forms.Button
    Friend WithEvents BTN04 As System.Windows.Forms.Button
    Friend WithEvents BTN08 As System.Windows.Forms.Button
    Friend WithEvents BTN07 As System.Windows.Forms.Button
    Friend WithEvents BTN06 As System.Windows.Forms.Button
    Friend WithEvents BTN05 As System.Windows.Forms.Button
    Friend WithEvents BTN16 As System.Windows.Forms.Button
    Friend WithEvents BTN15 As System.Windows.Forms.Button
    Friend WithEvents BTN14 As System.Windows.Forms.Button
    Friend WithEvents BTN13 As System.Windows.Forms.Button
    Friend WithEvents BTN12 As System.Windows.Forms.Button
    Friend WithEvents BTN11 As System.Windows.Forms.Button
    Friend WithEvents BTN10 As System.Windows.Forms.Button
    Friend WithEvents BTN09 As System.Windows.Forms.Button
    Friend WithEvents ResetBTN As System.Windows.Forms.Button
    Friend WithEvents ScrmBTN As System.Windows.Forms.Button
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
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem

End Class
