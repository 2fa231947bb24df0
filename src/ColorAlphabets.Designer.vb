<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ColorAlphabets
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ColorAlphabets))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mPlay = New System.Windows.Forms.ToolStripMenuItem
        Me.CursorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnimatedCharactersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBoxA = New System.Windows.Forms.PictureBox
        Me.PictureBoxB = New System.Windows.Forms.PictureBox
        Me.PictureBoxC = New System.Windows.Forms.PictureBox
        Me.PictureBoxD = New System.Windows.Forms.PictureBox
        Me.PictureBoxE = New System.Windows.Forms.PictureBox
        Me.PictureBoxF = New System.Windows.Forms.PictureBox
        Me.PictureBoxG = New System.Windows.Forms.PictureBox
        Me.PictureBoxH = New System.Windows.Forms.PictureBox
        Me.PictureBoxI = New System.Windows.Forms.PictureBox
        Me.PictureBoxJ = New System.Windows.Forms.PictureBox
        Me.PictureBoxK = New System.Windows.Forms.PictureBox
        Me.PictureBoxL = New System.Windows.Forms.PictureBox
        Me.PictureBoxM = New System.Windows.Forms.PictureBox
        Me.PictureBoxN = New System.Windows.Forms.PictureBox
        Me.PictureBoxO = New System.Windows.Forms.PictureBox
        Me.PictureBoxP = New System.Windows.Forms.PictureBox
        Me.PictureBoxQ = New System.Windows.Forms.PictureBox
        Me.PictureBoxR = New System.Windows.Forms.PictureBox
        Me.PictureBoxS = New System.Windows.Forms.PictureBox
        Me.PictureBoxT = New System.Windows.Forms.PictureBox
        Me.PictureBoxU = New System.Windows.Forms.PictureBox
        Me.PictureBoxV = New System.Windows.Forms.PictureBox
        Me.PictureBoxW = New System.Windows.Forms.PictureBox
        Me.PictureBoxX = New System.Windows.Forms.PictureBox
        Me.PictureBoxY = New System.Windows.Forms.PictureBox
        Me.PictureBoxZ = New System.Windows.Forms.PictureBox
        Me.ButtonChange = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.AxMMControl1 = New AxMCI.AxMMControl
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBoxA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(943, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mPlay, Me.CursorsToolStripMenuItem, Me.AnimatedCharactersToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'mPlay
        '
        Me.mPlay.Name = "mPlay"
        Me.mPlay.Size = New System.Drawing.Size(186, 22)
        Me.mPlay.Text = "Play Music - On"
        '
        'CursorsToolStripMenuItem
        '
        Me.CursorsToolStripMenuItem.Name = "CursorsToolStripMenuItem"
        Me.CursorsToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.CursorsToolStripMenuItem.Text = "Cursors"
        '
        'AnimatedCharactersToolStripMenuItem
        '
        Me.AnimatedCharactersToolStripMenuItem.Name = "AnimatedCharactersToolStripMenuItem"
        Me.AnimatedCharactersToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.AnimatedCharactersToolStripMenuItem.Text = "Animated Characters"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton5, Me.ToolStripButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(943, 25)
        Me.ToolStrip1.TabIndex = 1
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
        Me.ToolStripButton1.ToolTipText = "Play and stop music"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Cursors"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        Me.ToolStripButton3.ToolTipText = "Animation Characters"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.ToolTipText = "Help"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.ToolTipText = "Start again"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 623)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(943, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(109, 17)
        Me.ToolStripStatusLabel1.Text = "Click on alphabets"
        '
        'PictureBoxA
        '
        Me.PictureBoxA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxA.Location = New System.Drawing.Point(11, 64)
        Me.PictureBoxA.Name = "PictureBoxA"
        Me.PictureBoxA.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxA.TabIndex = 3
        Me.PictureBoxA.TabStop = False
        '
        'PictureBoxB
        '
        Me.PictureBoxB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxB.Location = New System.Drawing.Point(123, 64)
        Me.PictureBoxB.Name = "PictureBoxB"
        Me.PictureBoxB.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxB.TabIndex = 4
        Me.PictureBoxB.TabStop = False
        '
        'PictureBoxC
        '
        Me.PictureBoxC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxC.Location = New System.Drawing.Point(238, 64)
        Me.PictureBoxC.Name = "PictureBoxC"
        Me.PictureBoxC.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxC.TabIndex = 5
        Me.PictureBoxC.TabStop = False
        '
        'PictureBoxD
        '
        Me.PictureBoxD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxD.Location = New System.Drawing.Point(350, 64)
        Me.PictureBoxD.Name = "PictureBoxD"
        Me.PictureBoxD.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxD.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxD.TabIndex = 6
        Me.PictureBoxD.TabStop = False
        '
        'PictureBoxE
        '
        Me.PictureBoxE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxE.Location = New System.Drawing.Point(462, 64)
        Me.PictureBoxE.Name = "PictureBoxE"
        Me.PictureBoxE.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxE.TabIndex = 7
        Me.PictureBoxE.TabStop = False
        '
        'PictureBoxF
        '
        Me.PictureBoxF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxF.Location = New System.Drawing.Point(574, 64)
        Me.PictureBoxF.Name = "PictureBoxF"
        Me.PictureBoxF.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxF.TabIndex = 8
        Me.PictureBoxF.TabStop = False
        '
        'PictureBoxG
        '
        Me.PictureBoxG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxG.Location = New System.Drawing.Point(686, 64)
        Me.PictureBoxG.Name = "PictureBoxG"
        Me.PictureBoxG.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxG.TabIndex = 9
        Me.PictureBoxG.TabStop = False
        '
        'PictureBoxH
        '
        Me.PictureBoxH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxH.Location = New System.Drawing.Point(798, 64)
        Me.PictureBoxH.Name = "PictureBoxH"
        Me.PictureBoxH.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxH.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxH.TabIndex = 10
        Me.PictureBoxH.TabStop = False
        '
        'PictureBoxI
        '
        Me.PictureBoxI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxI.Location = New System.Drawing.Point(63, 194)
        Me.PictureBoxI.Name = "PictureBoxI"
        Me.PictureBoxI.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxI.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxI.TabIndex = 11
        Me.PictureBoxI.TabStop = False
        '
        'PictureBoxJ
        '
        Me.PictureBoxJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxJ.Location = New System.Drawing.Point(175, 194)
        Me.PictureBoxJ.Name = "PictureBoxJ"
        Me.PictureBoxJ.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxJ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxJ.TabIndex = 12
        Me.PictureBoxJ.TabStop = False
        '
        'PictureBoxK
        '
        Me.PictureBoxK.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxK.Location = New System.Drawing.Point(287, 194)
        Me.PictureBoxK.Name = "PictureBoxK"
        Me.PictureBoxK.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxK.TabIndex = 13
        Me.PictureBoxK.TabStop = False
        '
        'PictureBoxL
        '
        Me.PictureBoxL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxL.Location = New System.Drawing.Point(399, 194)
        Me.PictureBoxL.Name = "PictureBoxL"
        Me.PictureBoxL.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxL.TabIndex = 14
        Me.PictureBoxL.TabStop = False
        '
        'PictureBoxM
        '
        Me.PictureBoxM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxM.Location = New System.Drawing.Point(511, 194)
        Me.PictureBoxM.Name = "PictureBoxM"
        Me.PictureBoxM.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxM.TabIndex = 15
        Me.PictureBoxM.TabStop = False
        '
        'PictureBoxN
        '
        Me.PictureBoxN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxN.Location = New System.Drawing.Point(623, 194)
        Me.PictureBoxN.Name = "PictureBoxN"
        Me.PictureBoxN.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxN.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxN.TabIndex = 16
        Me.PictureBoxN.TabStop = False
        '
        'PictureBoxO
        '
        Me.PictureBoxO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxO.Location = New System.Drawing.Point(735, 194)
        Me.PictureBoxO.Name = "PictureBoxO"
        Me.PictureBoxO.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxO.TabIndex = 17
        Me.PictureBoxO.TabStop = False
        '
        'PictureBoxP
        '
        Me.PictureBoxP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxP.Location = New System.Drawing.Point(109, 324)
        Me.PictureBoxP.Name = "PictureBoxP"
        Me.PictureBoxP.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxP.TabIndex = 18
        Me.PictureBoxP.TabStop = False
        '
        'PictureBoxQ
        '
        Me.PictureBoxQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxQ.Location = New System.Drawing.Point(221, 324)
        Me.PictureBoxQ.Name = "PictureBoxQ"
        Me.PictureBoxQ.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxQ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxQ.TabIndex = 19
        Me.PictureBoxQ.TabStop = False
        '
        'PictureBoxR
        '
        Me.PictureBoxR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxR.Location = New System.Drawing.Point(333, 324)
        Me.PictureBoxR.Name = "PictureBoxR"
        Me.PictureBoxR.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxR.TabIndex = 20
        Me.PictureBoxR.TabStop = False
        '
        'PictureBoxS
        '
        Me.PictureBoxS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxS.Location = New System.Drawing.Point(445, 324)
        Me.PictureBoxS.Name = "PictureBoxS"
        Me.PictureBoxS.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxS.TabIndex = 21
        Me.PictureBoxS.TabStop = False
        '
        'PictureBoxT
        '
        Me.PictureBoxT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxT.Location = New System.Drawing.Point(557, 324)
        Me.PictureBoxT.Name = "PictureBoxT"
        Me.PictureBoxT.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxT.TabIndex = 22
        Me.PictureBoxT.TabStop = False
        '
        'PictureBoxU
        '
        Me.PictureBoxU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxU.Location = New System.Drawing.Point(669, 324)
        Me.PictureBoxU.Name = "PictureBoxU"
        Me.PictureBoxU.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxU.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxU.TabIndex = 23
        Me.PictureBoxU.TabStop = False
        '
        'PictureBoxV
        '
        Me.PictureBoxV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxV.Location = New System.Drawing.Point(159, 454)
        Me.PictureBoxV.Name = "PictureBoxV"
        Me.PictureBoxV.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxV.TabIndex = 24
        Me.PictureBoxV.TabStop = False
        '
        'PictureBoxW
        '
        Me.PictureBoxW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxW.Location = New System.Drawing.Point(271, 454)
        Me.PictureBoxW.Name = "PictureBoxW"
        Me.PictureBoxW.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxW.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxW.TabIndex = 25
        Me.PictureBoxW.TabStop = False
        '
        'PictureBoxX
        '
        Me.PictureBoxX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxX.Location = New System.Drawing.Point(383, 454)
        Me.PictureBoxX.Name = "PictureBoxX"
        Me.PictureBoxX.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxX.TabIndex = 26
        Me.PictureBoxX.TabStop = False
        '
        'PictureBoxY
        '
        Me.PictureBoxY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxY.Location = New System.Drawing.Point(495, 454)
        Me.PictureBoxY.Name = "PictureBoxY"
        Me.PictureBoxY.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxY.TabIndex = 27
        Me.PictureBoxY.TabStop = False
        '
        'PictureBoxZ
        '
        Me.PictureBoxZ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxZ.Location = New System.Drawing.Point(607, 454)
        Me.PictureBoxZ.Name = "PictureBoxZ"
        Me.PictureBoxZ.Size = New System.Drawing.Size(106, 115)
        Me.PictureBoxZ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxZ.TabIndex = 28
        Me.PictureBoxZ.TabStop = False
        '
        'ButtonChange
        '
        Me.ButtonChange.BackColor = System.Drawing.Color.GreenYellow
        Me.ButtonChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonChange.Location = New System.Drawing.Point(185, 578)
        Me.ButtonChange.Name = "ButtonChange"
        Me.ButtonChange.Size = New System.Drawing.Size(521, 42)
        Me.ButtonChange.TabIndex = 29
        Me.ButtonChange.Text = "I do not like these alphabets"
        Me.ButtonChange.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(798, 514)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(66, 82)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 477)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(85, 143)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 31
        Me.PictureBox2.TabStop = False
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(353, 310)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 24)
        Me.AxMMControl1.TabIndex = 32
        Me.AxMMControl1.Visible = False
        '
        'ColorAlphabets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(943, 645)
        Me.Controls.Add(Me.AxMMControl1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ButtonChange)
        Me.Controls.Add(Me.PictureBoxZ)
        Me.Controls.Add(Me.PictureBoxY)
        Me.Controls.Add(Me.PictureBoxX)
        Me.Controls.Add(Me.PictureBoxW)
        Me.Controls.Add(Me.PictureBoxV)
        Me.Controls.Add(Me.PictureBoxU)
        Me.Controls.Add(Me.PictureBoxT)
        Me.Controls.Add(Me.PictureBoxS)
        Me.Controls.Add(Me.PictureBoxR)
        Me.Controls.Add(Me.PictureBoxQ)
        Me.Controls.Add(Me.PictureBoxP)
        Me.Controls.Add(Me.PictureBoxO)
        Me.Controls.Add(Me.PictureBoxN)
        Me.Controls.Add(Me.PictureBoxM)
        Me.Controls.Add(Me.PictureBoxL)
        Me.Controls.Add(Me.PictureBoxK)
        Me.Controls.Add(Me.PictureBoxJ)
        Me.Controls.Add(Me.PictureBoxI)
        Me.Controls.Add(Me.PictureBoxH)
        Me.Controls.Add(Me.PictureBoxG)
        Me.Controls.Add(Me.PictureBoxF)
        Me.Controls.Add(Me.PictureBoxE)
        Me.Controls.Add(Me.PictureBoxD)
        Me.Controls.Add(Me.PictureBoxC)
        Me.Controls.Add(Me.PictureBoxB)
        Me.Controls.Add(Me.PictureBoxA)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "ColorAlphabets"
        Me.Text = "Color Alphabets"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBoxA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mPlay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CursorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnimatedCharactersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel

    Friend WithEvents PictureBoxA As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxB As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxC As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxD As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxE As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxF As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxG As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxH As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxI As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxJ As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxK As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxL As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxN As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxO As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxP As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxQ As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxR As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxS As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxT As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxU As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxV As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxW As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxX As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxY As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxZ As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonChange As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
End Class
