<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MathTables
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BTN11 As System.Windows.Forms.Button
    Friend WithEvents BTN12 As System.Windows.Forms.Button
    Friend WithEvents BTN13 As System.Windows.Forms.Button
    Friend WithEvents BTN14 As System.Windows.Forms.Button
    Friend WithEvents BTN15 As System.Windows.Forms.Button
    Friend WithEvents BTN16 As System.Windows.Forms.Button
    Friend WithEvents BTN17 As System.Windows.Forms.Button
    Friend WithEvents BTN18 As System.Windows.Forms.Button
    Friend WithEvents BTN19 As System.Windows.Forms.Button
    Friend WithEvents BTN20 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents BTN21 As System.Windows.Forms.Button
    Friend WithEvents BTN22 As System.Windows.Forms.Button
    Friend WithEvents BTN23 As System.Windows.Forms.Button
    Friend WithEvents BTN40 As System.Windows.Forms.Button
    Friend WithEvents BTN30 As System.Windows.Forms.Button
    Friend WithEvents BTN39 As System.Windows.Forms.Button
    Friend WithEvents BTN29 As System.Windows.Forms.Button
    Friend WithEvents BTN38 As System.Windows.Forms.Button
    Friend WithEvents BTN28 As System.Windows.Forms.Button
    Friend WithEvents BTN37 As System.Windows.Forms.Button
    Friend WithEvents BTN27 As System.Windows.Forms.Button
    Friend WithEvents BTN36 As System.Windows.Forms.Button
    Friend WithEvents BTN26 As System.Windows.Forms.Button
    Friend WithEvents BTN35 As System.Windows.Forms.Button
    Friend WithEvents BTN25 As System.Windows.Forms.Button
    Friend WithEvents BTN34 As System.Windows.Forms.Button
    Friend WithEvents BTN24 As System.Windows.Forms.Button
    Friend WithEvents BTN33 As System.Windows.Forms.Button
    Friend WithEvents BTN32 As System.Windows.Forms.Button
    Friend WithEvents BTN31 As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mSpeechChar As System.Windows.Forms.MenuItem
    Friend WithEvents mCursors As System.Windows.Forms.MenuItem
    Friend WithEvents mPlay As System.Windows.Forms.MenuItem
    Friend WithEvents mMoveagent As System.Windows.Forms.MenuItem
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
    Friend WithEvents MnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents BTN51 As System.Windows.Forms.Button
    Friend WithEvents BTN60 As System.Windows.Forms.Button
    Friend WithEvents BTN59 As System.Windows.Forms.Button
    Friend WithEvents BTN58 As System.Windows.Forms.Button
    Friend WithEvents BTN57 As System.Windows.Forms.Button
    Friend WithEvents BTN56 As System.Windows.Forms.Button
    Friend WithEvents BTN55 As System.Windows.Forms.Button
    Friend WithEvents BTN54 As System.Windows.Forms.Button
    Friend WithEvents BTN53 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BTN52 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MathTables))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.BTN40 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.BTN60 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.BTN30 = New System.Windows.Forms.Button()
        Me.BTN39 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.BTN59 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.BTN29 = New System.Windows.Forms.Button()
        Me.BTN38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.BTN58 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.BTN28 = New System.Windows.Forms.Button()
        Me.BTN37 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.BTN57 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.BTN27 = New System.Windows.Forms.Button()
        Me.BTN36 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.BTN56 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.BTN26 = New System.Windows.Forms.Button()
        Me.BTN35 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.BTN55 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.BTN25 = New System.Windows.Forms.Button()
        Me.BTN34 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.BTN54 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.BTN24 = New System.Windows.Forms.Button()
        Me.BTN33 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.BTN53 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.BTN23 = New System.Windows.Forms.Button()
        Me.BTN32 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.BTN52 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.BTN22 = New System.Windows.Forms.Button()
        Me.BTN31 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.BTN51 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BTN21 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BTN20 = New System.Windows.Forms.Button()
        Me.BTN19 = New System.Windows.Forms.Button()
        Me.BTN18 = New System.Windows.Forms.Button()
        Me.BTN17 = New System.Windows.Forms.Button()
        Me.BTN16 = New System.Windows.Forms.Button()
        Me.BTN15 = New System.Windows.Forms.Button()
        Me.BTN14 = New System.Windows.Forms.Button()
        Me.BTN13 = New System.Windows.Forms.Button()
        Me.BTN12 = New System.Windows.Forms.Button()
        Me.BTN11 = New System.Windows.Forms.Button()
        Me.AxMMControl1 = New AxMCI.AxMMControl()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mSpeechChar = New System.Windows.Forms.MenuItem()
        Me.mMoveagent = New System.Windows.Forms.MenuItem()
        Me.mCursors = New System.Windows.Forms.MenuItem()
        Me.mPlay = New System.Windows.Forms.MenuItem()
        Me.MnuHelp = New System.Windows.Forms.MenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.AxMMControl1)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(424, 496)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.BTN40)
        Me.GroupBox3.Controls.Add(Me.Button47)
        Me.GroupBox3.Controls.Add(Me.BTN60)
        Me.GroupBox3.Controls.Add(Me.Button49)
        Me.GroupBox3.Controls.Add(Me.BTN30)
        Me.GroupBox3.Controls.Add(Me.BTN39)
        Me.GroupBox3.Controls.Add(Me.Button42)
        Me.GroupBox3.Controls.Add(Me.BTN59)
        Me.GroupBox3.Controls.Add(Me.Button44)
        Me.GroupBox3.Controls.Add(Me.BTN29)
        Me.GroupBox3.Controls.Add(Me.BTN38)
        Me.GroupBox3.Controls.Add(Me.Button37)
        Me.GroupBox3.Controls.Add(Me.BTN58)
        Me.GroupBox3.Controls.Add(Me.Button39)
        Me.GroupBox3.Controls.Add(Me.BTN28)
        Me.GroupBox3.Controls.Add(Me.BTN37)
        Me.GroupBox3.Controls.Add(Me.Button32)
        Me.GroupBox3.Controls.Add(Me.BTN57)
        Me.GroupBox3.Controls.Add(Me.Button34)
        Me.GroupBox3.Controls.Add(Me.BTN27)
        Me.GroupBox3.Controls.Add(Me.BTN36)
        Me.GroupBox3.Controls.Add(Me.Button27)
        Me.GroupBox3.Controls.Add(Me.BTN56)
        Me.GroupBox3.Controls.Add(Me.Button29)
        Me.GroupBox3.Controls.Add(Me.BTN26)
        Me.GroupBox3.Controls.Add(Me.BTN35)
        Me.GroupBox3.Controls.Add(Me.Button22)
        Me.GroupBox3.Controls.Add(Me.BTN55)
        Me.GroupBox3.Controls.Add(Me.Button24)
        Me.GroupBox3.Controls.Add(Me.BTN25)
        Me.GroupBox3.Controls.Add(Me.BTN34)
        Me.GroupBox3.Controls.Add(Me.Button17)
        Me.GroupBox3.Controls.Add(Me.BTN54)
        Me.GroupBox3.Controls.Add(Me.Button19)
        Me.GroupBox3.Controls.Add(Me.BTN24)
        Me.GroupBox3.Controls.Add(Me.BTN33)
        Me.GroupBox3.Controls.Add(Me.Button12)
        Me.GroupBox3.Controls.Add(Me.BTN53)
        Me.GroupBox3.Controls.Add(Me.Button14)
        Me.GroupBox3.Controls.Add(Me.BTN23)
        Me.GroupBox3.Controls.Add(Me.BTN32)
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.BTN52)
        Me.GroupBox3.Controls.Add(Me.Button9)
        Me.GroupBox3.Controls.Add(Me.BTN22)
        Me.GroupBox3.Controls.Add(Me.BTN31)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.BTN51)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.BTN21)
        Me.GroupBox3.Location = New System.Drawing.Point(136, 32)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(256, 432)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'BTN40
        '
        Me.BTN40.BackColor = System.Drawing.Color.Yellow
        Me.BTN40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN40.Location = New System.Drawing.Point(208, 384)
        Me.BTN40.Name = "BTN40"
        Me.BTN40.Size = New System.Drawing.Size(32, 24)
        Me.BTN40.TabIndex = 50
        Me.BTN40.Text = "1"
        Me.BTN40.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.LawnGreen
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.Location = New System.Drawing.Point(136, 384)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(32, 24)
        Me.Button47.TabIndex = 49
        Me.Button47.Text = "="
        Me.Button47.UseVisualStyleBackColor = False
        '
        'BTN60
        '
        Me.BTN60.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN60.Location = New System.Drawing.Point(96, 384)
        Me.BTN60.Name = "BTN60"
        Me.BTN60.Size = New System.Drawing.Size(32, 24)
        Me.BTN60.TabIndex = 48
        Me.BTN60.Text = "10"
        Me.BTN60.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.LawnGreen
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.Location = New System.Drawing.Point(56, 384)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(32, 24)
        Me.Button49.TabIndex = 47
        Me.Button49.Text = "X"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'BTN30
        '
        Me.BTN30.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN30.Location = New System.Drawing.Point(16, 384)
        Me.BTN30.Name = "BTN30"
        Me.BTN30.Size = New System.Drawing.Size(32, 24)
        Me.BTN30.TabIndex = 46
        Me.BTN30.Text = "1"
        Me.BTN30.UseVisualStyleBackColor = False
        '
        'BTN39
        '
        Me.BTN39.BackColor = System.Drawing.Color.Yellow
        Me.BTN39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN39.Location = New System.Drawing.Point(208, 344)
        Me.BTN39.Name = "BTN39"
        Me.BTN39.Size = New System.Drawing.Size(32, 24)
        Me.BTN39.TabIndex = 45
        Me.BTN39.Text = "1"
        Me.BTN39.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.LawnGreen
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.Location = New System.Drawing.Point(136, 344)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(32, 24)
        Me.Button42.TabIndex = 44
        Me.Button42.Text = "="
        Me.Button42.UseVisualStyleBackColor = False
        '
        'BTN59
        '
        Me.BTN59.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN59.Location = New System.Drawing.Point(96, 344)
        Me.BTN59.Name = "BTN59"
        Me.BTN59.Size = New System.Drawing.Size(32, 24)
        Me.BTN59.TabIndex = 43
        Me.BTN59.Text = "9"
        Me.BTN59.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.LawnGreen
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.Location = New System.Drawing.Point(56, 344)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(32, 24)
        Me.Button44.TabIndex = 42
        Me.Button44.Text = "X"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'BTN29
        '
        Me.BTN29.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN29.Location = New System.Drawing.Point(16, 344)
        Me.BTN29.Name = "BTN29"
        Me.BTN29.Size = New System.Drawing.Size(32, 24)
        Me.BTN29.TabIndex = 41
        Me.BTN29.Text = "1"
        Me.BTN29.UseVisualStyleBackColor = False
        '
        'BTN38
        '
        Me.BTN38.BackColor = System.Drawing.Color.Yellow
        Me.BTN38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN38.Location = New System.Drawing.Point(208, 304)
        Me.BTN38.Name = "BTN38"
        Me.BTN38.Size = New System.Drawing.Size(32, 24)
        Me.BTN38.TabIndex = 40
        Me.BTN38.Text = "1"
        Me.BTN38.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.LawnGreen
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.Location = New System.Drawing.Point(136, 304)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(32, 24)
        Me.Button37.TabIndex = 39
        Me.Button37.Text = "="
        Me.Button37.UseVisualStyleBackColor = False
        '
        'BTN58
        '
        Me.BTN58.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN58.Location = New System.Drawing.Point(96, 304)
        Me.BTN58.Name = "BTN58"
        Me.BTN58.Size = New System.Drawing.Size(32, 24)
        Me.BTN58.TabIndex = 38
        Me.BTN58.Text = "8"
        Me.BTN58.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.LawnGreen
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.Location = New System.Drawing.Point(56, 304)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(32, 24)
        Me.Button39.TabIndex = 37
        Me.Button39.Text = "X"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'BTN28
        '
        Me.BTN28.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN28.Location = New System.Drawing.Point(16, 304)
        Me.BTN28.Name = "BTN28"
        Me.BTN28.Size = New System.Drawing.Size(32, 24)
        Me.BTN28.TabIndex = 36
        Me.BTN28.Text = "1"
        Me.BTN28.UseVisualStyleBackColor = False
        '
        'BTN37
        '
        Me.BTN37.BackColor = System.Drawing.Color.Yellow
        Me.BTN37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN37.Location = New System.Drawing.Point(208, 264)
        Me.BTN37.Name = "BTN37"
        Me.BTN37.Size = New System.Drawing.Size(32, 24)
        Me.BTN37.TabIndex = 35
        Me.BTN37.Text = "1"
        Me.BTN37.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.LawnGreen
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(136, 264)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(32, 24)
        Me.Button32.TabIndex = 34
        Me.Button32.Text = "="
        Me.Button32.UseVisualStyleBackColor = False
        '
        'BTN57
        '
        Me.BTN57.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN57.Location = New System.Drawing.Point(96, 264)
        Me.BTN57.Name = "BTN57"
        Me.BTN57.Size = New System.Drawing.Size(32, 24)
        Me.BTN57.TabIndex = 33
        Me.BTN57.Text = "7"
        Me.BTN57.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.LawnGreen
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(56, 264)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(32, 24)
        Me.Button34.TabIndex = 32
        Me.Button34.Text = "X"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'BTN27
        '
        Me.BTN27.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN27.Location = New System.Drawing.Point(16, 264)
        Me.BTN27.Name = "BTN27"
        Me.BTN27.Size = New System.Drawing.Size(32, 24)
        Me.BTN27.TabIndex = 31
        Me.BTN27.Text = "1"
        Me.BTN27.UseVisualStyleBackColor = False
        '
        'BTN36
        '
        Me.BTN36.BackColor = System.Drawing.Color.Yellow
        Me.BTN36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN36.Location = New System.Drawing.Point(208, 224)
        Me.BTN36.Name = "BTN36"
        Me.BTN36.Size = New System.Drawing.Size(32, 24)
        Me.BTN36.TabIndex = 30
        Me.BTN36.Text = "1"
        Me.BTN36.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.LawnGreen
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(136, 224)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(32, 24)
        Me.Button27.TabIndex = 29
        Me.Button27.Text = "="
        Me.Button27.UseVisualStyleBackColor = False
        '
        'BTN56
        '
        Me.BTN56.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN56.Location = New System.Drawing.Point(96, 224)
        Me.BTN56.Name = "BTN56"
        Me.BTN56.Size = New System.Drawing.Size(32, 24)
        Me.BTN56.TabIndex = 28
        Me.BTN56.Text = "6"
        Me.BTN56.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.LawnGreen
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(56, 224)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(32, 24)
        Me.Button29.TabIndex = 27
        Me.Button29.Text = "X"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'BTN26
        '
        Me.BTN26.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN26.Location = New System.Drawing.Point(16, 224)
        Me.BTN26.Name = "BTN26"
        Me.BTN26.Size = New System.Drawing.Size(32, 24)
        Me.BTN26.TabIndex = 26
        Me.BTN26.Text = "1"
        Me.BTN26.UseVisualStyleBackColor = False
        '
        'BTN35
        '
        Me.BTN35.BackColor = System.Drawing.Color.Yellow
        Me.BTN35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN35.Location = New System.Drawing.Point(208, 184)
        Me.BTN35.Name = "BTN35"
        Me.BTN35.Size = New System.Drawing.Size(32, 24)
        Me.BTN35.TabIndex = 25
        Me.BTN35.Text = "1"
        Me.BTN35.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.LawnGreen
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(136, 184)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(32, 24)
        Me.Button22.TabIndex = 24
        Me.Button22.Text = "="
        Me.Button22.UseVisualStyleBackColor = False
        '
        'BTN55
        '
        Me.BTN55.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN55.Location = New System.Drawing.Point(96, 184)
        Me.BTN55.Name = "BTN55"
        Me.BTN55.Size = New System.Drawing.Size(32, 24)
        Me.BTN55.TabIndex = 23
        Me.BTN55.Text = "5"
        Me.BTN55.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.LawnGreen
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(56, 184)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(32, 24)
        Me.Button24.TabIndex = 22
        Me.Button24.Text = "X"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'BTN25
        '
        Me.BTN25.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN25.Location = New System.Drawing.Point(16, 184)
        Me.BTN25.Name = "BTN25"
        Me.BTN25.Size = New System.Drawing.Size(32, 24)
        Me.BTN25.TabIndex = 21
        Me.BTN25.Text = "1"
        Me.BTN25.UseVisualStyleBackColor = False
        '
        'BTN34
        '
        Me.BTN34.BackColor = System.Drawing.Color.Yellow
        Me.BTN34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN34.Location = New System.Drawing.Point(208, 144)
        Me.BTN34.Name = "BTN34"
        Me.BTN34.Size = New System.Drawing.Size(32, 24)
        Me.BTN34.TabIndex = 20
        Me.BTN34.Text = "1"
        Me.BTN34.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.LawnGreen
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(136, 144)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(32, 24)
        Me.Button17.TabIndex = 19
        Me.Button17.Text = "="
        Me.Button17.UseVisualStyleBackColor = False
        '
        'BTN54
        '
        Me.BTN54.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN54.Location = New System.Drawing.Point(96, 144)
        Me.BTN54.Name = "BTN54"
        Me.BTN54.Size = New System.Drawing.Size(32, 24)
        Me.BTN54.TabIndex = 18
        Me.BTN54.Text = "4"
        Me.BTN54.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.LawnGreen
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(56, 144)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(32, 24)
        Me.Button19.TabIndex = 17
        Me.Button19.Text = "X"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'BTN24
        '
        Me.BTN24.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN24.Location = New System.Drawing.Point(16, 144)
        Me.BTN24.Name = "BTN24"
        Me.BTN24.Size = New System.Drawing.Size(32, 24)
        Me.BTN24.TabIndex = 16
        Me.BTN24.Text = "1"
        Me.BTN24.UseVisualStyleBackColor = False
        '
        'BTN33
        '
        Me.BTN33.BackColor = System.Drawing.Color.Yellow
        Me.BTN33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN33.Location = New System.Drawing.Point(208, 104)
        Me.BTN33.Name = "BTN33"
        Me.BTN33.Size = New System.Drawing.Size(32, 24)
        Me.BTN33.TabIndex = 15
        Me.BTN33.Text = "1"
        Me.BTN33.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.LawnGreen
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(136, 104)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(32, 24)
        Me.Button12.TabIndex = 14
        Me.Button12.Text = "="
        Me.Button12.UseVisualStyleBackColor = False
        '
        'BTN53
        '
        Me.BTN53.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN53.Location = New System.Drawing.Point(96, 104)
        Me.BTN53.Name = "BTN53"
        Me.BTN53.Size = New System.Drawing.Size(32, 24)
        Me.BTN53.TabIndex = 13
        Me.BTN53.Text = "3"
        Me.BTN53.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.LawnGreen
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(56, 104)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(32, 24)
        Me.Button14.TabIndex = 12
        Me.Button14.Text = "X"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'BTN23
        '
        Me.BTN23.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN23.Location = New System.Drawing.Point(16, 104)
        Me.BTN23.Name = "BTN23"
        Me.BTN23.Size = New System.Drawing.Size(32, 24)
        Me.BTN23.TabIndex = 11
        Me.BTN23.Text = "1"
        Me.BTN23.UseVisualStyleBackColor = False
        '
        'BTN32
        '
        Me.BTN32.BackColor = System.Drawing.Color.Yellow
        Me.BTN32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN32.Location = New System.Drawing.Point(208, 64)
        Me.BTN32.Name = "BTN32"
        Me.BTN32.Size = New System.Drawing.Size(32, 24)
        Me.BTN32.TabIndex = 10
        Me.BTN32.Text = "1"
        Me.BTN32.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.LawnGreen
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(136, 64)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(32, 24)
        Me.Button7.TabIndex = 9
        Me.Button7.Text = "="
        Me.Button7.UseVisualStyleBackColor = False
        '
        'BTN52
        '
        Me.BTN52.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN52.Location = New System.Drawing.Point(96, 64)
        Me.BTN52.Name = "BTN52"
        Me.BTN52.Size = New System.Drawing.Size(32, 24)
        Me.BTN52.TabIndex = 8
        Me.BTN52.Text = "2"
        Me.BTN52.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.LawnGreen
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(56, 64)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(32, 24)
        Me.Button9.TabIndex = 7
        Me.Button9.Text = "X"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'BTN22
        '
        Me.BTN22.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN22.Location = New System.Drawing.Point(16, 64)
        Me.BTN22.Name = "BTN22"
        Me.BTN22.Size = New System.Drawing.Size(32, 24)
        Me.BTN22.TabIndex = 6
        Me.BTN22.Text = "1"
        Me.BTN22.UseVisualStyleBackColor = False
        '
        'BTN31
        '
        Me.BTN31.BackColor = System.Drawing.Color.Yellow
        Me.BTN31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN31.Location = New System.Drawing.Point(208, 24)
        Me.BTN31.Name = "BTN31"
        Me.BTN31.Size = New System.Drawing.Size(32, 24)
        Me.BTN31.TabIndex = 5
        Me.BTN31.Text = "1"
        Me.BTN31.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LawnGreen
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(136, 24)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(32, 24)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "="
        Me.Button4.UseVisualStyleBackColor = False
        '
        'BTN51
        '
        Me.BTN51.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN51.Location = New System.Drawing.Point(96, 24)
        Me.BTN51.Name = "BTN51"
        Me.BTN51.Size = New System.Drawing.Size(32, 24)
        Me.BTN51.TabIndex = 3
        Me.BTN51.Text = "1"
        Me.BTN51.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LawnGreen
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(56, 24)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 24)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "X"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'BTN21
        '
        Me.BTN21.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN21.Location = New System.Drawing.Point(16, 24)
        Me.BTN21.Name = "BTN21"
        Me.BTN21.Size = New System.Drawing.Size(32, 24)
        Me.BTN21.TabIndex = 1
        Me.BTN21.Text = "1"
        Me.BTN21.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.BTN20)
        Me.GroupBox2.Controls.Add(Me.BTN19)
        Me.GroupBox2.Controls.Add(Me.BTN18)
        Me.GroupBox2.Controls.Add(Me.BTN17)
        Me.GroupBox2.Controls.Add(Me.BTN16)
        Me.GroupBox2.Controls.Add(Me.BTN15)
        Me.GroupBox2.Controls.Add(Me.BTN14)
        Me.GroupBox2.Controls.Add(Me.BTN13)
        Me.GroupBox2.Controls.Add(Me.BTN12)
        Me.GroupBox2.Controls.Add(Me.BTN11)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(16, 32)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(88, 432)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select Table"
        '
        'BTN20
        '
        Me.BTN20.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN20.Location = New System.Drawing.Point(24, 384)
        Me.BTN20.Name = "BTN20"
        Me.BTN20.Size = New System.Drawing.Size(32, 24)
        Me.BTN20.TabIndex = 9
        Me.BTN20.Text = "10"
        Me.BTN20.UseVisualStyleBackColor = False
        '
        'BTN19
        '
        Me.BTN19.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN19.Location = New System.Drawing.Point(24, 344)
        Me.BTN19.Name = "BTN19"
        Me.BTN19.Size = New System.Drawing.Size(32, 24)
        Me.BTN19.TabIndex = 8
        Me.BTN19.Text = "9"
        Me.BTN19.UseVisualStyleBackColor = False
        '
        'BTN18
        '
        Me.BTN18.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN18.Location = New System.Drawing.Point(24, 304)
        Me.BTN18.Name = "BTN18"
        Me.BTN18.Size = New System.Drawing.Size(32, 24)
        Me.BTN18.TabIndex = 7
        Me.BTN18.Text = "8"
        Me.BTN18.UseVisualStyleBackColor = False
        '
        'BTN17
        '
        Me.BTN17.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN17.Location = New System.Drawing.Point(24, 264)
        Me.BTN17.Name = "BTN17"
        Me.BTN17.Size = New System.Drawing.Size(32, 24)
        Me.BTN17.TabIndex = 6
        Me.BTN17.Text = "7"
        Me.BTN17.UseVisualStyleBackColor = False
        '
        'BTN16
        '
        Me.BTN16.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN16.Location = New System.Drawing.Point(24, 224)
        Me.BTN16.Name = "BTN16"
        Me.BTN16.Size = New System.Drawing.Size(32, 24)
        Me.BTN16.TabIndex = 5
        Me.BTN16.Text = "6"
        Me.BTN16.UseVisualStyleBackColor = False
        '
        'BTN15
        '
        Me.BTN15.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN15.Location = New System.Drawing.Point(24, 184)
        Me.BTN15.Name = "BTN15"
        Me.BTN15.Size = New System.Drawing.Size(32, 24)
        Me.BTN15.TabIndex = 4
        Me.BTN15.Text = "5"
        Me.BTN15.UseVisualStyleBackColor = False
        '
        'BTN14
        '
        Me.BTN14.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN14.Location = New System.Drawing.Point(24, 144)
        Me.BTN14.Name = "BTN14"
        Me.BTN14.Size = New System.Drawing.Size(32, 24)
        Me.BTN14.TabIndex = 3
        Me.BTN14.Text = "4"
        Me.BTN14.UseVisualStyleBackColor = False
        '
        'BTN13
        '
        Me.BTN13.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN13.Location = New System.Drawing.Point(24, 104)
        Me.BTN13.Name = "BTN13"
        Me.BTN13.Size = New System.Drawing.Size(32, 24)
        Me.BTN13.TabIndex = 2
        Me.BTN13.Text = "3"
        Me.BTN13.UseVisualStyleBackColor = False
        '
        'BTN12
        '
        Me.BTN12.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN12.Location = New System.Drawing.Point(24, 64)
        Me.BTN12.Name = "BTN12"
        Me.BTN12.Size = New System.Drawing.Size(32, 24)
        Me.BTN12.TabIndex = 1
        Me.BTN12.Text = "2"
        Me.BTN12.UseVisualStyleBackColor = False
        '
        'BTN11
        '
        Me.BTN11.BackColor = System.Drawing.Color.LawnGreen
        Me.BTN11.Location = New System.Drawing.Point(24, 24)
        Me.BTN11.Name = "BTN11"
        Me.BTN11.Size = New System.Drawing.Size(32, 24)
        Me.BTN11.TabIndex = 0
        Me.BTN11.Text = "1"
        Me.BTN11.UseVisualStyleBackColor = False
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(72, 464)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 32)
        Me.AxMMControl1.TabIndex = 2
        Me.AxMMControl1.Visible = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MnuHelp})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mSpeechChar, Me.mMoveagent, Me.mCursors, Me.mPlay})
        Me.MenuItem1.Text = "Setting"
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
        'mCursors
        '
        Me.mCursors.Index = 2
        Me.mCursors.Text = "Cursors"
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
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 548)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(480, 22)
        Me.StatusStrip1.TabIndex = 11
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(180, 17)
        Me.ToolStripStatusLabel1.Text = "Select Table and Click on Table"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(480, 25)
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
        'MathTables
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(480, 570)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "MathTables"
        Me.Text = "Tables"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
