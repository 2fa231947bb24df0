<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calendar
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calendar))
        Me.MainBox = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.AxMMControl1 = New AxMCI.AxMMControl
        Me.Daysbox = New System.Windows.Forms.GroupBox
        Me.DayBTN07 = New System.Windows.Forms.Button
        Me.DayBTN06 = New System.Windows.Forms.Button
        Me.DayBTN05 = New System.Windows.Forms.Button
        Me.DayBTN04 = New System.Windows.Forms.Button
        Me.DayBTN03 = New System.Windows.Forms.Button
        Me.DayBTN02 = New System.Windows.Forms.Button
        Me.DayBTN01 = New System.Windows.Forms.Button
        Me.monthsBox = New System.Windows.Forms.GroupBox
        Me.MonthBTN12 = New System.Windows.Forms.Button
        Me.MonthBTN06 = New System.Windows.Forms.Button
        Me.MonthBTN11 = New System.Windows.Forms.Button
        Me.MonthBTN05 = New System.Windows.Forms.Button
        Me.MonthBTN10 = New System.Windows.Forms.Button
        Me.MonthBTN04 = New System.Windows.Forms.Button
        Me.MonthBTN09 = New System.Windows.Forms.Button
        Me.MonthBTN03 = New System.Windows.Forms.Button
        Me.MonthBTN08 = New System.Windows.Forms.Button
        Me.MonthBTN02 = New System.Windows.Forms.Button
        Me.MonthBTN07 = New System.Windows.Forms.Button
        Me.MonthBTN01 = New System.Windows.Forms.Button
        Me.MonthChkBox = New System.Windows.Forms.CheckBox
        Me.DayChkBox = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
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
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.MainBox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Daysbox.SuspendLayout()
        Me.monthsBox.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainBox
        '
        Me.MainBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MainBox.Controls.Add(Me.PictureBox1)
        Me.MainBox.Controls.Add(Me.AxMMControl1)
        Me.MainBox.Controls.Add(Me.Daysbox)
        Me.MainBox.Controls.Add(Me.monthsBox)
        Me.MainBox.Controls.Add(Me.MonthChkBox)
        Me.MainBox.Controls.Add(Me.DayChkBox)
        Me.MainBox.Controls.Add(Me.TextBox1)
        Me.MainBox.Controls.Add(Me.MonthCalendar1)
        Me.MainBox.Location = New System.Drawing.Point(24, 35)
        Me.MainBox.Name = "MainBox"
        Me.MainBox.Size = New System.Drawing.Size(750, 440)
        Me.MainBox.TabIndex = 0
        Me.MainBox.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(637, 324)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 105)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(135, 406)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 22)
        Me.AxMMControl1.TabIndex = 7
        Me.AxMMControl1.Visible = False
        '
        'Daysbox
        '
        Me.Daysbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Daysbox.Controls.Add(Me.DayBTN07)
        Me.Daysbox.Controls.Add(Me.DayBTN06)
        Me.Daysbox.Controls.Add(Me.DayBTN05)
        Me.Daysbox.Controls.Add(Me.DayBTN04)
        Me.Daysbox.Controls.Add(Me.DayBTN03)
        Me.Daysbox.Controls.Add(Me.DayBTN02)
        Me.Daysbox.Controls.Add(Me.DayBTN01)
        Me.Daysbox.Location = New System.Drawing.Point(456, 64)
        Me.Daysbox.Name = "Daysbox"
        Me.Daysbox.Size = New System.Drawing.Size(112, 248)
        Me.Daysbox.TabIndex = 6
        Me.Daysbox.TabStop = False
        '
        'DayBTN07
        '
        Me.DayBTN07.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DayBTN07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayBTN07.Location = New System.Drawing.Point(16, 208)
        Me.DayBTN07.Name = "DayBTN07"
        Me.DayBTN07.Size = New System.Drawing.Size(80, 24)
        Me.DayBTN07.TabIndex = 13
        Me.DayBTN07.Text = "Saturday"
        Me.DayBTN07.UseVisualStyleBackColor = False
        '
        'DayBTN06
        '
        Me.DayBTN06.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DayBTN06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayBTN06.Location = New System.Drawing.Point(16, 176)
        Me.DayBTN06.Name = "DayBTN06"
        Me.DayBTN06.Size = New System.Drawing.Size(80, 24)
        Me.DayBTN06.TabIndex = 12
        Me.DayBTN06.Text = "Friday"
        Me.DayBTN06.UseVisualStyleBackColor = False
        '
        'DayBTN05
        '
        Me.DayBTN05.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DayBTN05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayBTN05.Location = New System.Drawing.Point(16, 144)
        Me.DayBTN05.Name = "DayBTN05"
        Me.DayBTN05.Size = New System.Drawing.Size(80, 24)
        Me.DayBTN05.TabIndex = 11
        Me.DayBTN05.Text = "Thursday"
        Me.DayBTN05.UseVisualStyleBackColor = False
        '
        'DayBTN04
        '
        Me.DayBTN04.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DayBTN04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayBTN04.Location = New System.Drawing.Point(16, 112)
        Me.DayBTN04.Name = "DayBTN04"
        Me.DayBTN04.Size = New System.Drawing.Size(80, 24)
        Me.DayBTN04.TabIndex = 10
        Me.DayBTN04.Text = "Wednesday"
        Me.DayBTN04.UseVisualStyleBackColor = False
        '
        'DayBTN03
        '
        Me.DayBTN03.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DayBTN03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayBTN03.Location = New System.Drawing.Point(16, 80)
        Me.DayBTN03.Name = "DayBTN03"
        Me.DayBTN03.Size = New System.Drawing.Size(80, 24)
        Me.DayBTN03.TabIndex = 9
        Me.DayBTN03.Text = "Tuesday"
        Me.DayBTN03.UseVisualStyleBackColor = False
        '
        'DayBTN02
        '
        Me.DayBTN02.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DayBTN02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayBTN02.Location = New System.Drawing.Point(16, 48)
        Me.DayBTN02.Name = "DayBTN02"
        Me.DayBTN02.Size = New System.Drawing.Size(80, 24)
        Me.DayBTN02.TabIndex = 8
        Me.DayBTN02.Text = "Monday"
        Me.DayBTN02.UseVisualStyleBackColor = False
        '
        'DayBTN01
        '
        Me.DayBTN01.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DayBTN01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayBTN01.Location = New System.Drawing.Point(16, 16)
        Me.DayBTN01.Name = "DayBTN01"
        Me.DayBTN01.Size = New System.Drawing.Size(80, 24)
        Me.DayBTN01.TabIndex = 7
        Me.DayBTN01.Text = "Sunday"
        Me.DayBTN01.UseVisualStyleBackColor = False
        '
        'monthsBox
        '
        Me.monthsBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.monthsBox.Controls.Add(Me.MonthBTN12)
        Me.monthsBox.Controls.Add(Me.MonthBTN06)
        Me.monthsBox.Controls.Add(Me.MonthBTN11)
        Me.monthsBox.Controls.Add(Me.MonthBTN05)
        Me.monthsBox.Controls.Add(Me.MonthBTN10)
        Me.monthsBox.Controls.Add(Me.MonthBTN04)
        Me.monthsBox.Controls.Add(Me.MonthBTN09)
        Me.monthsBox.Controls.Add(Me.MonthBTN03)
        Me.monthsBox.Controls.Add(Me.MonthBTN08)
        Me.monthsBox.Controls.Add(Me.MonthBTN02)
        Me.monthsBox.Controls.Add(Me.MonthBTN07)
        Me.monthsBox.Controls.Add(Me.MonthBTN01)
        Me.monthsBox.Location = New System.Drawing.Point(568, 64)
        Me.monthsBox.Name = "monthsBox"
        Me.monthsBox.Size = New System.Drawing.Size(176, 248)
        Me.monthsBox.TabIndex = 5
        Me.monthsBox.TabStop = False
        '
        'MonthBTN12
        '
        Me.MonthBTN12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MonthBTN12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthBTN12.Location = New System.Drawing.Point(96, 176)
        Me.MonthBTN12.Name = "MonthBTN12"
        Me.MonthBTN12.Size = New System.Drawing.Size(72, 24)
        Me.MonthBTN12.TabIndex = 11
        Me.MonthBTN12.Text = "December"
        Me.MonthBTN12.UseVisualStyleBackColor = False
        '
        'MonthBTN06
        '
        Me.MonthBTN06.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MonthBTN06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthBTN06.Location = New System.Drawing.Point(8, 176)
        Me.MonthBTN06.Name = "MonthBTN06"
        Me.MonthBTN06.Size = New System.Drawing.Size(72, 24)
        Me.MonthBTN06.TabIndex = 10
        Me.MonthBTN06.Text = "June"
        Me.MonthBTN06.UseVisualStyleBackColor = False
        '
        'MonthBTN11
        '
        Me.MonthBTN11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MonthBTN11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthBTN11.Location = New System.Drawing.Point(96, 144)
        Me.MonthBTN11.Name = "MonthBTN11"
        Me.MonthBTN11.Size = New System.Drawing.Size(72, 24)
        Me.MonthBTN11.TabIndex = 9
        Me.MonthBTN11.Text = "November"
        Me.MonthBTN11.UseVisualStyleBackColor = False
        '
        'MonthBTN05
        '
        Me.MonthBTN05.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MonthBTN05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthBTN05.Location = New System.Drawing.Point(8, 144)
        Me.MonthBTN05.Name = "MonthBTN05"
        Me.MonthBTN05.Size = New System.Drawing.Size(72, 24)
        Me.MonthBTN05.TabIndex = 8
        Me.MonthBTN05.Text = "May"
        Me.MonthBTN05.UseVisualStyleBackColor = False
        '
        'MonthBTN10
        '
        Me.MonthBTN10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MonthBTN10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthBTN10.Location = New System.Drawing.Point(96, 112)
        Me.MonthBTN10.Name = "MonthBTN10"
        Me.MonthBTN10.Size = New System.Drawing.Size(72, 24)
        Me.MonthBTN10.TabIndex = 7
        Me.MonthBTN10.Text = "October"
        Me.MonthBTN10.UseVisualStyleBackColor = False
        '
        'MonthBTN04
        '
        Me.MonthBTN04.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MonthBTN04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthBTN04.Location = New System.Drawing.Point(8, 112)
        Me.MonthBTN04.Name = "MonthBTN04"
        Me.MonthBTN04.Size = New System.Drawing.Size(72, 24)
        Me.MonthBTN04.TabIndex = 6
        Me.MonthBTN04.Text = "April"
        Me.MonthBTN04.UseVisualStyleBackColor = False
        '
        'MonthBTN09
        '
        Me.MonthBTN09.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MonthBTN09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthBTN09.Location = New System.Drawing.Point(96, 80)
        Me.MonthBTN09.Name = "MonthBTN09"
        Me.MonthBTN09.Size = New System.Drawing.Size(76, 24)
        Me.MonthBTN09.TabIndex = 5
        Me.MonthBTN09.Text = "September"
        Me.MonthBTN09.UseVisualStyleBackColor = False
        '
        'MonthBTN03
        '
        Me.MonthBTN03.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MonthBTN03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthBTN03.Location = New System.Drawing.Point(8, 80)
        Me.MonthBTN03.Name = "MonthBTN03"
        Me.MonthBTN03.Size = New System.Drawing.Size(72, 24)
        Me.MonthBTN03.TabIndex = 4
        Me.MonthBTN03.Text = "March"
        Me.MonthBTN03.UseVisualStyleBackColor = False
        '
        'MonthBTN08
        '
        Me.MonthBTN08.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MonthBTN08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthBTN08.Location = New System.Drawing.Point(96, 48)
        Me.MonthBTN08.Name = "MonthBTN08"
        Me.MonthBTN08.Size = New System.Drawing.Size(72, 24)
        Me.MonthBTN08.TabIndex = 3
        Me.MonthBTN08.Text = "August"
        Me.MonthBTN08.UseVisualStyleBackColor = False
        '
        'MonthBTN02
        '
        Me.MonthBTN02.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MonthBTN02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthBTN02.Location = New System.Drawing.Point(8, 48)
        Me.MonthBTN02.Name = "MonthBTN02"
        Me.MonthBTN02.Size = New System.Drawing.Size(72, 24)
        Me.MonthBTN02.TabIndex = 2
        Me.MonthBTN02.Text = "Febuary"
        Me.MonthBTN02.UseVisualStyleBackColor = False
        '
        'MonthBTN07
        '
        Me.MonthBTN07.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MonthBTN07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthBTN07.Location = New System.Drawing.Point(96, 16)
        Me.MonthBTN07.Name = "MonthBTN07"
        Me.MonthBTN07.Size = New System.Drawing.Size(72, 24)
        Me.MonthBTN07.TabIndex = 1
        Me.MonthBTN07.Text = "July"
        Me.MonthBTN07.UseVisualStyleBackColor = False
        '
        'MonthBTN01
        '
        Me.MonthBTN01.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MonthBTN01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthBTN01.Location = New System.Drawing.Point(8, 16)
        Me.MonthBTN01.Name = "MonthBTN01"
        Me.MonthBTN01.Size = New System.Drawing.Size(72, 24)
        Me.MonthBTN01.TabIndex = 0
        Me.MonthBTN01.Text = "January"
        Me.MonthBTN01.UseVisualStyleBackColor = False
        '
        'MonthChkBox
        '
        Me.MonthChkBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthChkBox.Location = New System.Drawing.Point(568, 40)
        Me.MonthChkBox.Name = "MonthChkBox"
        Me.MonthChkBox.Size = New System.Drawing.Size(88, 16)
        Me.MonthChkBox.TabIndex = 4
        Me.MonthChkBox.Text = "Months"
        '
        'DayChkBox
        '
        Me.DayChkBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayChkBox.Location = New System.Drawing.Point(474, 40)
        Me.DayChkBox.Name = "DayChkBox"
        Me.DayChkBox.Size = New System.Drawing.Size(88, 16)
        Me.DayChkBox.TabIndex = 3
        Me.DayChkBox.Text = "Days"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(48, 376)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(384, 20)
        Me.TextBox1.TabIndex = 2
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.CalendarDimensions = New System.Drawing.Size(2, 2)
        Me.MonthCalendar1.Location = New System.Drawing.Point(11, 40)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 0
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
        Me.ToolStrip1.Size = New System.Drawing.Size(797, 25)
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 489)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(797, 22)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(79, 17)
        Me.ToolStripStatusLabel1.Text = "Click on date"
        '
        'Calendar
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(797, 511)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MainBox)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Calendar"
        Me.Text = "Calendar"
        Me.MainBox.ResumeLayout(False)
        Me.MainBox.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Daysbox.ResumeLayout(False)
        Me.monthsBox.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainBox As System.Windows.Forms.GroupBox
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mSpeechChar As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents mCursor As System.Windows.Forms.MenuItem
    Friend WithEvents mPlay As System.Windows.Forms.MenuItem
    Friend WithEvents mMoveAgent As System.Windows.Forms.MenuItem
    Friend WithEvents DayChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents MonthChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents monthsBox As System.Windows.Forms.GroupBox
    Friend WithEvents Daysbox As System.Windows.Forms.GroupBox
    Friend WithEvents DayBTN01 As System.Windows.Forms.Button
    Friend WithEvents DayBTN02 As System.Windows.Forms.Button
    Friend WithEvents DayBTN03 As System.Windows.Forms.Button
    Friend WithEvents DayBTN04 As System.Windows.Forms.Button
    Friend WithEvents DayBTN05 As System.Windows.Forms.Button
    Friend WithEvents DayBTN06 As System.Windows.Forms.Button
    Friend WithEvents DayBTN07 As System.Windows.Forms.Button
    Friend WithEvents MonthBTN07 As System.Windows.Forms.Button
    Friend WithEvents MonthBTN08 As System.Windows.Forms.Button
    Friend WithEvents MonthBTN09 As System.Windows.Forms.Button
    Friend WithEvents MonthBTN03 As System.Windows.Forms.Button
    Friend WithEvents MonthBTN04 As System.Windows.Forms.Button
    Friend WithEvents MonthBTN11 As System.Windows.Forms.Button
    Friend WithEvents MonthBTN05 As System.Windows.Forms.Button
    Friend WithEvents MonthBTN12 As System.Windows.Forms.Button
    Friend WithEvents MonthBTN06 As System.Windows.Forms.Button
    Friend WithEvents MonthBTN01 As System.Windows.Forms.Button
    Friend WithEvents MonthBTN10 As System.Windows.Forms.Button
    Friend WithEvents MonthBTN02 As System.Windows.Forms.Button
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
