Partial Class frmCalculator
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalculator))
        Me.OutputWindow = New System.Windows.Forms.Label
        Me.gbBase = New System.Windows.Forms.GroupBox
        Me.rbBinary = New System.Windows.Forms.RadioButton
        Me.rbOctal = New System.Windows.Forms.RadioButton
        Me.rbDecimal = New System.Windows.Forms.RadioButton
        Me.rbHex = New System.Windows.Forms.RadioButton
        Me.rbRom = New System.Windows.Forms.RadioButton
        Me.bgDRG = New System.Windows.Forms.GroupBox
        Me.rbGradians = New System.Windows.Forms.RadioButton
        Me.rbRadians = New System.Windows.Forms.RadioButton
        Me.rbDeg = New System.Windows.Forms.RadioButton
        Me.cbInv = New System.Windows.Forms.CheckBox
        Me.btnAbout = New Evtelor.CustomButton
        Me.btnEquals = New Evtelor.CustomButton
        Me.btnDecimal = New Evtelor.CustomButton
        Me.btn0 = New Evtelor.CustomButton
        Me.btnPlusMinus = New Evtelor.CustomButton
        Me.btnFarenheightToCelsius = New Evtelor.CustomButton
        Me.btnMemoryMinus = New Evtelor.CustomButton
        Me.btnPlus = New Evtelor.CustomButton
        Me.btn3 = New Evtelor.CustomButton
        Me.btn2 = New Evtelor.CustomButton
        Me.btn1 = New Evtelor.CustomButton
        Me.btnInchToCentimeter = New Evtelor.CustomButton
        Me.btnMemoryPlus = New Evtelor.CustomButton
        Me.btnMinus = New Evtelor.CustomButton
        Me.btn6 = New Evtelor.CustomButton
        Me.btn5 = New Evtelor.CustomButton
        Me.btn4 = New Evtelor.CustomButton
        Me.btnMilesToKilometers = New Evtelor.CustomButton
        Me.btnMS = New Evtelor.CustomButton
        Me.btnMultiply = New Evtelor.CustomButton
        Me.btn9 = New Evtelor.CustomButton
        Me.btn8 = New Evtelor.CustomButton
        Me.btn7 = New Evtelor.CustomButton
        Me.btnGallonToLitre = New Evtelor.CustomButton
        Me.btnMemoryRecall = New Evtelor.CustomButton
        Me.btnDivide = New Evtelor.CustomButton
        Me.btnPower = New Evtelor.CustomButton
        Me.btnCube = New Evtelor.CustomButton
        Me.btnSquare = New Evtelor.CustomButton
        Me.btnPoundToKilogram = New Evtelor.CustomButton
        Me.btnMemoryClear = New Evtelor.CustomButton
        Me.btnBackSpace = New Evtelor.CustomButton
        Me.btnInverse = New Evtelor.CustomButton
        Me.btnSquareRoot = New Evtelor.CustomButton
        Me.btnFactorial = New Evtelor.CustomButton
        Me.btnOunceToGram = New Evtelor.CustomButton
        Me.btnPI = New Evtelor.CustomButton
        Me.btnClearEntry = New Evtelor.CustomButton
        Me.btnTangent = New Evtelor.CustomButton
        Me.btnCosine = New Evtelor.CustomButton
        Me.btnSine = New Evtelor.CustomButton
        Me.btnClear = New Evtelor.CustomButton
        Me.btnI = New Evtelor.CustomButton
        Me.btnV = New Evtelor.CustomButton
        Me.btnX = New Evtelor.CustomButton
        Me.btnL = New Evtelor.CustomButton
        Me.btnM = New Evtelor.CustomButton
        Me.btnF = New Evtelor.CustomButton
        Me.btnE = New Evtelor.CustomButton
        Me.btnD = New Evtelor.CustomButton
        Me.btnC = New Evtelor.CustomButton
        Me.btnB = New Evtelor.CustomButton
        Me.btnA = New Evtelor.CustomButton
        Me.gbBase.SuspendLayout()
        Me.bgDRG.SuspendLayout()
        Me.SuspendLayout()
        '
        'OutputWindow
        '
        Me.OutputWindow.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputWindow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputWindow.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OutputWindow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputWindow.ForeColor = System.Drawing.Color.Lime
        Me.OutputWindow.Location = New System.Drawing.Point(11, 7)
        Me.OutputWindow.Name = "OutputWindow"
        Me.OutputWindow.Size = New System.Drawing.Size(297, 30)
        Me.OutputWindow.TabIndex = 0
        Me.OutputWindow.Text = "0"
        Me.OutputWindow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbBase
        '
        Me.gbBase.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.gbBase.Controls.Add(Me.rbBinary)
        Me.gbBase.Controls.Add(Me.rbOctal)
        Me.gbBase.Controls.Add(Me.rbDecimal)
        Me.gbBase.Controls.Add(Me.rbHex)
        Me.gbBase.Controls.Add(Me.rbRom)
        Me.gbBase.Location = New System.Drawing.Point(10, 40)
        Me.gbBase.Name = "gbBase"
        Me.gbBase.Size = New System.Drawing.Size(298, 36)
        Me.gbBase.TabIndex = 1
        Me.gbBase.TabStop = False
        '
        'rbBinary
        '
        Me.rbBinary.AutoSize = True
        Me.rbBinary.ForeColor = System.Drawing.Color.White
        Me.rbBinary.Location = New System.Drawing.Point(218, 13)
        Me.rbBinary.Name = "rbBinary"
        Me.rbBinary.Size = New System.Drawing.Size(40, 17)
        Me.rbBinary.TabIndex = 4
        Me.rbBinary.Text = "Bin"
        Me.rbBinary.UseVisualStyleBackColor = True
        '
        'rbOctal
        '
        Me.rbOctal.AutoSize = True
        Me.rbOctal.ForeColor = System.Drawing.Color.White
        Me.rbOctal.Location = New System.Drawing.Point(170, 13)
        Me.rbOctal.Name = "rbOctal"
        Me.rbOctal.Size = New System.Drawing.Size(42, 17)
        Me.rbOctal.TabIndex = 3
        Me.rbOctal.Text = "Oct"
        Me.rbOctal.UseVisualStyleBackColor = True
        '
        'rbDecimal
        '
        Me.rbDecimal.AutoSize = True
        Me.rbDecimal.Checked = True
        Me.rbDecimal.ForeColor = System.Drawing.Color.White
        Me.rbDecimal.Location = New System.Drawing.Point(122, 13)
        Me.rbDecimal.Name = "rbDecimal"
        Me.rbDecimal.Size = New System.Drawing.Size(45, 17)
        Me.rbDecimal.TabIndex = 2
        Me.rbDecimal.TabStop = True
        Me.rbDecimal.Text = "Dec"
        Me.rbDecimal.UseVisualStyleBackColor = True
        '
        'rbHex
        '
        Me.rbHex.AutoSize = True
        Me.rbHex.ForeColor = System.Drawing.Color.White
        Me.rbHex.Location = New System.Drawing.Point(69, 13)
        Me.rbHex.Name = "rbHex"
        Me.rbHex.Size = New System.Drawing.Size(44, 17)
        Me.rbHex.TabIndex = 1
        Me.rbHex.Text = "Hex"
        Me.rbHex.UseVisualStyleBackColor = True
        '
        'rbRom
        '
        Me.rbRom.AutoSize = True
        Me.rbRom.ForeColor = System.Drawing.Color.White
        Me.rbRom.Location = New System.Drawing.Point(12, 13)
        Me.rbRom.Name = "rbRom"
        Me.rbRom.Size = New System.Drawing.Size(47, 17)
        Me.rbRom.TabIndex = 0
        Me.rbRom.Text = "Rom"
        Me.rbRom.UseVisualStyleBackColor = True
        '
        'bgDRG
        '
        Me.bgDRG.Controls.Add(Me.rbGradians)
        Me.bgDRG.Controls.Add(Me.rbRadians)
        Me.bgDRG.Controls.Add(Me.rbDeg)
        Me.bgDRG.Location = New System.Drawing.Point(12, 83)
        Me.bgDRG.Name = "bgDRG"
        Me.bgDRG.Size = New System.Drawing.Size(175, 36)
        Me.bgDRG.TabIndex = 2
        Me.bgDRG.TabStop = False
        '
        'rbGradians
        '
        Me.rbGradians.AutoSize = True
        Me.rbGradians.ForeColor = System.Drawing.Color.White
        Me.rbGradians.Location = New System.Drawing.Point(108, 13)
        Me.rbGradians.Name = "rbGradians"
        Me.rbGradians.Size = New System.Drawing.Size(48, 17)
        Me.rbGradians.TabIndex = 3
        Me.rbGradians.Text = "Grad"
        Me.rbGradians.UseVisualStyleBackColor = True
        '
        'rbRadians
        '
        Me.rbRadians.AutoSize = True
        Me.rbRadians.ForeColor = System.Drawing.Color.White
        Me.rbRadians.Location = New System.Drawing.Point(60, 13)
        Me.rbRadians.Name = "rbRadians"
        Me.rbRadians.Size = New System.Drawing.Size(45, 17)
        Me.rbRadians.TabIndex = 2
        Me.rbRadians.Text = "Rad"
        Me.rbRadians.UseVisualStyleBackColor = True
        '
        'rbDeg
        '
        Me.rbDeg.AutoSize = True
        Me.rbDeg.Checked = True
        Me.rbDeg.ForeColor = System.Drawing.Color.White
        Me.rbDeg.Location = New System.Drawing.Point(12, 13)
        Me.rbDeg.Name = "rbDeg"
        Me.rbDeg.Size = New System.Drawing.Size(45, 17)
        Me.rbDeg.TabIndex = 1
        Me.rbDeg.TabStop = True
        Me.rbDeg.Text = "Deg"
        Me.rbDeg.UseVisualStyleBackColor = True
        '
        'cbInv
        '
        Me.cbInv.AutoSize = True
        Me.cbInv.ForeColor = System.Drawing.Color.White
        Me.cbInv.Location = New System.Drawing.Point(209, 102)
        Me.cbInv.Name = "cbInv"
        Me.cbInv.Size = New System.Drawing.Size(45, 17)
        Me.cbInv.TabIndex = 4
        Me.cbInv.Text = "Inv"
        Me.cbInv.UseVisualStyleBackColor = True
        '
        'btnAbout
        '
        Me.btnAbout.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnAbout.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnAbout.ButtonBorderColor = System.Drawing.Color.RoyalBlue
        Me.btnAbout.ButtonImage = Global.Evtelor.My.Resources.Resources.Calc
        Me.btnAbout.ButtonImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAbout.ButtonRadius = 0
        Me.btnAbout.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAbout.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnAbout.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnAbout.Location = New System.Drawing.Point(274, 88)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(32, 31)
        Me.btnAbout.TabIndex = 58
        Me.btnAbout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnEquals
        '
        Me.btnEquals.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnEquals.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnEquals.ButtonBorderColor = System.Drawing.Color.White
        Me.btnEquals.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnEquals.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEquals.ButtonRadius = 0
        Me.btnEquals.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEquals.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnEquals.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEquals.ForeColor = System.Drawing.Color.White
        Me.btnEquals.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnEquals.Location = New System.Drawing.Point(260, 535)
        Me.btnEquals.Name = "btnEquals"
        Me.btnEquals.Size = New System.Drawing.Size(48, 48)
        Me.btnEquals.TabIndex = 56
        Me.btnEquals.Text = "="
        Me.btnEquals.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDecimal
        '
        Me.btnDecimal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnDecimal.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnDecimal.ButtonBorderColor = System.Drawing.Color.White
        Me.btnDecimal.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnDecimal.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDecimal.ButtonRadius = 0
        Me.btnDecimal.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDecimal.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnDecimal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDecimal.ForeColor = System.Drawing.Color.White
        Me.btnDecimal.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnDecimal.Location = New System.Drawing.Point(210, 535)
        Me.btnDecimal.Name = "btnDecimal"
        Me.btnDecimal.Size = New System.Drawing.Size(48, 48)
        Me.btnDecimal.TabIndex = 55
        Me.btnDecimal.Text = "."
        Me.btnDecimal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn0
        '
        Me.btn0.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btn0.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btn0.ButtonBorderColor = System.Drawing.Color.White
        Me.btn0.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btn0.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn0.ButtonRadius = 0
        Me.btn0.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn0.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btn0.ForeColor = System.Drawing.Color.White
        Me.btn0.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btn0.Location = New System.Drawing.Point(160, 535)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(48, 48)
        Me.btn0.TabIndex = 54
        Me.btn0.Text = "0"
        Me.btn0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPlusMinus
        '
        Me.btnPlusMinus.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnPlusMinus.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnPlusMinus.ButtonBorderColor = System.Drawing.Color.White
        Me.btnPlusMinus.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnPlusMinus.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPlusMinus.ButtonRadius = 0
        Me.btnPlusMinus.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnPlusMinus.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnPlusMinus.ForeColor = System.Drawing.Color.White
        Me.btnPlusMinus.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnPlusMinus.Location = New System.Drawing.Point(110, 535)
        Me.btnPlusMinus.Name = "btnPlusMinus"
        Me.btnPlusMinus.Size = New System.Drawing.Size(48, 48)
        Me.btnPlusMinus.TabIndex = 53
        Me.btnPlusMinus.Text = "+/-"
        Me.btnPlusMinus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnFarenheightToCelsius
        '
        Me.btnFarenheightToCelsius.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnFarenheightToCelsius.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnFarenheightToCelsius.ButtonBorderColor = System.Drawing.Color.White
        Me.btnFarenheightToCelsius.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnFarenheightToCelsius.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFarenheightToCelsius.ButtonRadius = 0
        Me.btnFarenheightToCelsius.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnFarenheightToCelsius.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnFarenheightToCelsius.ForeColor = System.Drawing.Color.White
        Me.btnFarenheightToCelsius.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnFarenheightToCelsius.Location = New System.Drawing.Point(60, 535)
        Me.btnFarenheightToCelsius.Name = "btnFarenheightToCelsius"
        Me.btnFarenheightToCelsius.Size = New System.Drawing.Size(48, 48)
        Me.btnFarenheightToCelsius.TabIndex = 52
        Me.btnFarenheightToCelsius.Text = "F-C"
        Me.btnFarenheightToCelsius.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMemoryMinus
        '
        Me.btnMemoryMinus.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnMemoryMinus.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnMemoryMinus.ButtonBorderColor = System.Drawing.Color.White
        Me.btnMemoryMinus.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnMemoryMinus.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMemoryMinus.ButtonRadius = 0
        Me.btnMemoryMinus.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMemoryMinus.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnMemoryMinus.ForeColor = System.Drawing.Color.White
        Me.btnMemoryMinus.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnMemoryMinus.Location = New System.Drawing.Point(10, 535)
        Me.btnMemoryMinus.Name = "btnMemoryMinus"
        Me.btnMemoryMinus.Size = New System.Drawing.Size(48, 48)
        Me.btnMemoryMinus.TabIndex = 51
        Me.btnMemoryMinus.Text = "M-"
        Me.btnMemoryMinus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPlus
        '
        Me.btnPlus.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnPlus.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnPlus.ButtonBorderColor = System.Drawing.Color.White
        Me.btnPlus.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnPlus.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPlus.ButtonRadius = 0
        Me.btnPlus.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnPlus.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnPlus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlus.ForeColor = System.Drawing.Color.White
        Me.btnPlus.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnPlus.Location = New System.Drawing.Point(260, 485)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(48, 48)
        Me.btnPlus.TabIndex = 50
        Me.btnPlus.Text = "+"
        Me.btnPlus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn3
        '
        Me.btn3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btn3.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btn3.ButtonBorderColor = System.Drawing.Color.White
        Me.btn3.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btn3.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn3.ButtonRadius = 0
        Me.btn3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn3.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btn3.ForeColor = System.Drawing.Color.White
        Me.btn3.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btn3.Location = New System.Drawing.Point(210, 485)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(48, 48)
        Me.btn3.TabIndex = 49
        Me.btn3.Text = "3"
        Me.btn3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn2
        '
        Me.btn2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btn2.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btn2.ButtonBorderColor = System.Drawing.Color.White
        Me.btn2.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btn2.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn2.ButtonRadius = 0
        Me.btn2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn2.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btn2.ForeColor = System.Drawing.Color.White
        Me.btn2.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btn2.Location = New System.Drawing.Point(160, 485)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(48, 48)
        Me.btn2.TabIndex = 48
        Me.btn2.Text = "2"
        Me.btn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn1
        '
        Me.btn1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btn1.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btn1.ButtonBorderColor = System.Drawing.Color.White
        Me.btn1.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btn1.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn1.ButtonRadius = 0
        Me.btn1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn1.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btn1.ForeColor = System.Drawing.Color.White
        Me.btn1.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btn1.Location = New System.Drawing.Point(110, 485)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(48, 48)
        Me.btn1.TabIndex = 47
        Me.btn1.Text = "1"
        Me.btn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnInchToCentimeter
        '
        Me.btnInchToCentimeter.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnInchToCentimeter.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnInchToCentimeter.ButtonBorderColor = System.Drawing.Color.White
        Me.btnInchToCentimeter.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnInchToCentimeter.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnInchToCentimeter.ButtonRadius = 0
        Me.btnInchToCentimeter.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnInchToCentimeter.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnInchToCentimeter.ForeColor = System.Drawing.Color.White
        Me.btnInchToCentimeter.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnInchToCentimeter.Location = New System.Drawing.Point(60, 485)
        Me.btnInchToCentimeter.Name = "btnInchToCentimeter"
        Me.btnInchToCentimeter.Size = New System.Drawing.Size(48, 48)
        Me.btnInchToCentimeter.TabIndex = 46
        Me.btnInchToCentimeter.Text = "In-Cm"
        Me.btnInchToCentimeter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMemoryPlus
        '
        Me.btnMemoryPlus.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnMemoryPlus.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnMemoryPlus.ButtonBorderColor = System.Drawing.Color.White
        Me.btnMemoryPlus.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnMemoryPlus.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMemoryPlus.ButtonRadius = 0
        Me.btnMemoryPlus.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMemoryPlus.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnMemoryPlus.ForeColor = System.Drawing.Color.White
        Me.btnMemoryPlus.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnMemoryPlus.Location = New System.Drawing.Point(10, 485)
        Me.btnMemoryPlus.Name = "btnMemoryPlus"
        Me.btnMemoryPlus.Size = New System.Drawing.Size(48, 48)
        Me.btnMemoryPlus.TabIndex = 45
        Me.btnMemoryPlus.Text = "M+"
        Me.btnMemoryPlus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMinus
        '
        Me.btnMinus.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnMinus.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnMinus.ButtonBorderColor = System.Drawing.Color.White
        Me.btnMinus.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnMinus.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMinus.ButtonRadius = 0
        Me.btnMinus.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMinus.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnMinus.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMinus.ForeColor = System.Drawing.Color.White
        Me.btnMinus.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnMinus.Location = New System.Drawing.Point(260, 435)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(48, 48)
        Me.btnMinus.TabIndex = 44
        Me.btnMinus.Text = "-"
        Me.btnMinus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn6
        '
        Me.btn6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btn6.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btn6.ButtonBorderColor = System.Drawing.Color.White
        Me.btn6.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btn6.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn6.ButtonRadius = 0
        Me.btn6.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn6.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btn6.ForeColor = System.Drawing.Color.White
        Me.btn6.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btn6.Location = New System.Drawing.Point(210, 435)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(48, 48)
        Me.btn6.TabIndex = 43
        Me.btn6.Text = "6"
        Me.btn6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn5
        '
        Me.btn5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btn5.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btn5.ButtonBorderColor = System.Drawing.Color.White
        Me.btn5.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btn5.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn5.ButtonRadius = 0
        Me.btn5.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn5.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btn5.ForeColor = System.Drawing.Color.White
        Me.btn5.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btn5.Location = New System.Drawing.Point(160, 435)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(48, 48)
        Me.btn5.TabIndex = 42
        Me.btn5.Text = "5"
        Me.btn5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn4
        '
        Me.btn4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btn4.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btn4.ButtonBorderColor = System.Drawing.Color.White
        Me.btn4.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btn4.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn4.ButtonRadius = 0
        Me.btn4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn4.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btn4.ForeColor = System.Drawing.Color.White
        Me.btn4.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btn4.Location = New System.Drawing.Point(110, 435)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(48, 48)
        Me.btn4.TabIndex = 41
        Me.btn4.Text = "4"
        Me.btn4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMilesToKilometers
        '
        Me.btnMilesToKilometers.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnMilesToKilometers.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnMilesToKilometers.ButtonBorderColor = System.Drawing.Color.White
        Me.btnMilesToKilometers.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnMilesToKilometers.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMilesToKilometers.ButtonRadius = 0
        Me.btnMilesToKilometers.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMilesToKilometers.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnMilesToKilometers.ForeColor = System.Drawing.Color.White
        Me.btnMilesToKilometers.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnMilesToKilometers.Location = New System.Drawing.Point(60, 435)
        Me.btnMilesToKilometers.Name = "btnMilesToKilometers"
        Me.btnMilesToKilometers.Size = New System.Drawing.Size(48, 48)
        Me.btnMilesToKilometers.TabIndex = 40
        Me.btnMilesToKilometers.Text = "Mi-Km"
        Me.btnMilesToKilometers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMS
        '
        Me.btnMS.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnMS.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnMS.ButtonBorderColor = System.Drawing.Color.White
        Me.btnMS.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnMS.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMS.ButtonRadius = 0
        Me.btnMS.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMS.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnMS.ForeColor = System.Drawing.Color.White
        Me.btnMS.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnMS.Location = New System.Drawing.Point(10, 435)
        Me.btnMS.Name = "btnMS"
        Me.btnMS.Size = New System.Drawing.Size(48, 48)
        Me.btnMS.TabIndex = 39
        Me.btnMS.Text = "MS"
        Me.btnMS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMultiply
        '
        Me.btnMultiply.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnMultiply.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnMultiply.ButtonBorderColor = System.Drawing.Color.White
        Me.btnMultiply.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnMultiply.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMultiply.ButtonRadius = 0
        Me.btnMultiply.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMultiply.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnMultiply.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMultiply.ForeColor = System.Drawing.Color.White
        Me.btnMultiply.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnMultiply.Location = New System.Drawing.Point(260, 385)
        Me.btnMultiply.Name = "btnMultiply"
        Me.btnMultiply.Size = New System.Drawing.Size(48, 48)
        Me.btnMultiply.TabIndex = 38
        Me.btnMultiply.Text = "X"
        Me.btnMultiply.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn9
        '
        Me.btn9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btn9.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btn9.ButtonBorderColor = System.Drawing.Color.White
        Me.btn9.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btn9.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn9.ButtonRadius = 0
        Me.btn9.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn9.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btn9.ForeColor = System.Drawing.Color.White
        Me.btn9.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btn9.Location = New System.Drawing.Point(210, 385)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(48, 48)
        Me.btn9.TabIndex = 37
        Me.btn9.Text = "9"
        Me.btn9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn8
        '
        Me.btn8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btn8.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btn8.ButtonBorderColor = System.Drawing.Color.White
        Me.btn8.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btn8.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn8.ButtonRadius = 0
        Me.btn8.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn8.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btn8.ForeColor = System.Drawing.Color.White
        Me.btn8.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btn8.Location = New System.Drawing.Point(160, 385)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(48, 48)
        Me.btn8.TabIndex = 36
        Me.btn8.Text = "8"
        Me.btn8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn7
        '
        Me.btn7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btn7.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btn7.ButtonBorderColor = System.Drawing.Color.White
        Me.btn7.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btn7.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn7.ButtonRadius = 0
        Me.btn7.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn7.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btn7.ForeColor = System.Drawing.Color.White
        Me.btn7.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btn7.Location = New System.Drawing.Point(110, 385)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(48, 48)
        Me.btn7.TabIndex = 35
        Me.btn7.Text = "7"
        Me.btn7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGallonToLitre
        '
        Me.btnGallonToLitre.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnGallonToLitre.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnGallonToLitre.ButtonBorderColor = System.Drawing.Color.White
        Me.btnGallonToLitre.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnGallonToLitre.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnGallonToLitre.ButtonRadius = 0
        Me.btnGallonToLitre.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnGallonToLitre.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnGallonToLitre.ForeColor = System.Drawing.Color.White
        Me.btnGallonToLitre.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnGallonToLitre.Location = New System.Drawing.Point(60, 385)
        Me.btnGallonToLitre.Name = "btnGallonToLitre"
        Me.btnGallonToLitre.Size = New System.Drawing.Size(48, 48)
        Me.btnGallonToLitre.TabIndex = 34
        Me.btnGallonToLitre.Text = "Gal-Ltr"
        Me.btnGallonToLitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMemoryRecall
        '
        Me.btnMemoryRecall.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnMemoryRecall.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnMemoryRecall.ButtonBorderColor = System.Drawing.Color.White
        Me.btnMemoryRecall.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnMemoryRecall.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMemoryRecall.ButtonRadius = 0
        Me.btnMemoryRecall.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMemoryRecall.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnMemoryRecall.ForeColor = System.Drawing.Color.White
        Me.btnMemoryRecall.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnMemoryRecall.Location = New System.Drawing.Point(10, 385)
        Me.btnMemoryRecall.Name = "btnMemoryRecall"
        Me.btnMemoryRecall.Size = New System.Drawing.Size(48, 48)
        Me.btnMemoryRecall.TabIndex = 33
        Me.btnMemoryRecall.Text = "MR"
        Me.btnMemoryRecall.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDivide
        '
        Me.btnDivide.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnDivide.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnDivide.ButtonBorderColor = System.Drawing.Color.White
        Me.btnDivide.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnDivide.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDivide.ButtonRadius = 0
        Me.btnDivide.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDivide.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnDivide.ForeColor = System.Drawing.Color.White
        Me.btnDivide.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnDivide.Location = New System.Drawing.Point(260, 335)
        Me.btnDivide.Name = "btnDivide"
        Me.btnDivide.Size = New System.Drawing.Size(48, 48)
        Me.btnDivide.TabIndex = 32
        Me.btnDivide.Text = "/"
        Me.btnDivide.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPower
        '
        Me.btnPower.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnPower.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnPower.ButtonBorderColor = System.Drawing.Color.White
        Me.btnPower.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnPower.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPower.ButtonRadius = 0
        Me.btnPower.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnPower.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnPower.ForeColor = System.Drawing.Color.White
        Me.btnPower.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnPower.Location = New System.Drawing.Point(210, 335)
        Me.btnPower.Name = "btnPower"
        Me.btnPower.Size = New System.Drawing.Size(48, 48)
        Me.btnPower.TabIndex = 31
        Me.btnPower.Text = "X^Y"
        Me.btnPower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCube
        '
        Me.btnCube.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnCube.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnCube.ButtonBorderColor = System.Drawing.Color.White
        Me.btnCube.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnCube.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCube.ButtonRadius = 0
        Me.btnCube.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCube.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnCube.ForeColor = System.Drawing.Color.White
        Me.btnCube.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnCube.Location = New System.Drawing.Point(160, 335)
        Me.btnCube.Name = "btnCube"
        Me.btnCube.Size = New System.Drawing.Size(48, 48)
        Me.btnCube.TabIndex = 30
        Me.btnCube.Text = "X^3"
        Me.btnCube.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSquare
        '
        Me.btnSquare.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnSquare.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnSquare.ButtonBorderColor = System.Drawing.Color.White
        Me.btnSquare.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnSquare.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSquare.ButtonRadius = 0
        Me.btnSquare.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSquare.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnSquare.ForeColor = System.Drawing.Color.White
        Me.btnSquare.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnSquare.Location = New System.Drawing.Point(110, 335)
        Me.btnSquare.Name = "btnSquare"
        Me.btnSquare.Size = New System.Drawing.Size(48, 48)
        Me.btnSquare.TabIndex = 29
        Me.btnSquare.Text = "X^2"
        Me.btnSquare.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPoundToKilogram
        '
        Me.btnPoundToKilogram.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnPoundToKilogram.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnPoundToKilogram.ButtonBorderColor = System.Drawing.Color.White
        Me.btnPoundToKilogram.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnPoundToKilogram.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPoundToKilogram.ButtonRadius = 0
        Me.btnPoundToKilogram.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnPoundToKilogram.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnPoundToKilogram.ForeColor = System.Drawing.Color.White
        Me.btnPoundToKilogram.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnPoundToKilogram.Location = New System.Drawing.Point(60, 335)
        Me.btnPoundToKilogram.Name = "btnPoundToKilogram"
        Me.btnPoundToKilogram.Size = New System.Drawing.Size(48, 48)
        Me.btnPoundToKilogram.TabIndex = 28
        Me.btnPoundToKilogram.Text = "Lb-Kg"
        Me.btnPoundToKilogram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMemoryClear
        '
        Me.btnMemoryClear.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnMemoryClear.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnMemoryClear.ButtonBorderColor = System.Drawing.Color.White
        Me.btnMemoryClear.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnMemoryClear.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMemoryClear.ButtonRadius = 0
        Me.btnMemoryClear.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMemoryClear.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnMemoryClear.ForeColor = System.Drawing.Color.White
        Me.btnMemoryClear.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnMemoryClear.Location = New System.Drawing.Point(10, 335)
        Me.btnMemoryClear.Name = "btnMemoryClear"
        Me.btnMemoryClear.Size = New System.Drawing.Size(48, 48)
        Me.btnMemoryClear.TabIndex = 27
        Me.btnMemoryClear.Text = "MC"
        Me.btnMemoryClear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnBackSpace
        '
        Me.btnBackSpace.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnBackSpace.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnBackSpace.ButtonBorderColor = System.Drawing.Color.White
        Me.btnBackSpace.ButtonImage = Global.Evtelor.My.Resources.Resources.Red
        Me.btnBackSpace.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackSpace.ButtonRadius = 0
        Me.btnBackSpace.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBackSpace.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnBackSpace.ForeColor = System.Drawing.Color.White
        Me.btnBackSpace.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnBackSpace.Location = New System.Drawing.Point(260, 285)
        Me.btnBackSpace.Name = "btnBackSpace"
        Me.btnBackSpace.Size = New System.Drawing.Size(48, 48)
        Me.btnBackSpace.TabIndex = 26
        Me.btnBackSpace.Text = "BS"
        Me.btnBackSpace.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnInverse
        '
        Me.btnInverse.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnInverse.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnInverse.ButtonBorderColor = System.Drawing.Color.White
        Me.btnInverse.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnInverse.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnInverse.ButtonRadius = 0
        Me.btnInverse.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnInverse.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnInverse.ForeColor = System.Drawing.Color.White
        Me.btnInverse.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnInverse.Location = New System.Drawing.Point(210, 285)
        Me.btnInverse.Name = "btnInverse"
        Me.btnInverse.Size = New System.Drawing.Size(48, 48)
        Me.btnInverse.TabIndex = 25
        Me.btnInverse.Text = "1/X"
        Me.btnInverse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSquareRoot
        '
        Me.btnSquareRoot.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnSquareRoot.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnSquareRoot.ButtonBorderColor = System.Drawing.Color.White
        Me.btnSquareRoot.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnSquareRoot.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSquareRoot.ButtonRadius = 0
        Me.btnSquareRoot.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSquareRoot.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnSquareRoot.ForeColor = System.Drawing.Color.White
        Me.btnSquareRoot.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnSquareRoot.Location = New System.Drawing.Point(160, 285)
        Me.btnSquareRoot.Name = "btnSquareRoot"
        Me.btnSquareRoot.Size = New System.Drawing.Size(48, 48)
        Me.btnSquareRoot.TabIndex = 24
        Me.btnSquareRoot.Text = "Sqr"
        Me.btnSquareRoot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnFactorial
        '
        Me.btnFactorial.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnFactorial.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnFactorial.ButtonBorderColor = System.Drawing.Color.White
        Me.btnFactorial.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnFactorial.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFactorial.ButtonRadius = 0
        Me.btnFactorial.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnFactorial.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnFactorial.ForeColor = System.Drawing.Color.White
        Me.btnFactorial.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnFactorial.Location = New System.Drawing.Point(110, 285)
        Me.btnFactorial.Name = "btnFactorial"
        Me.btnFactorial.Size = New System.Drawing.Size(48, 48)
        Me.btnFactorial.TabIndex = 23
        Me.btnFactorial.Text = "X!"
        Me.btnFactorial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnOunceToGram
        '
        Me.btnOunceToGram.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnOunceToGram.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnOunceToGram.ButtonBorderColor = System.Drawing.Color.White
        Me.btnOunceToGram.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnOunceToGram.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOunceToGram.ButtonRadius = 0
        Me.btnOunceToGram.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnOunceToGram.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnOunceToGram.ForeColor = System.Drawing.Color.White
        Me.btnOunceToGram.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnOunceToGram.Location = New System.Drawing.Point(60, 285)
        Me.btnOunceToGram.Name = "btnOunceToGram"
        Me.btnOunceToGram.Size = New System.Drawing.Size(48, 48)
        Me.btnOunceToGram.TabIndex = 22
        Me.btnOunceToGram.Text = "Oz-Gm"
        Me.btnOunceToGram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPI
        '
        Me.btnPI.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnPI.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnPI.ButtonBorderColor = System.Drawing.Color.White
        Me.btnPI.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnPI.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPI.ButtonRadius = 0
        Me.btnPI.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnPI.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnPI.ForeColor = System.Drawing.Color.White
        Me.btnPI.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnPI.Location = New System.Drawing.Point(10, 285)
        Me.btnPI.Name = "btnPI"
        Me.btnPI.Size = New System.Drawing.Size(48, 48)
        Me.btnPI.TabIndex = 21
        Me.btnPI.Text = "PI"
        Me.btnPI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClearEntry
        '
        Me.btnClearEntry.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnClearEntry.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnClearEntry.ButtonBorderColor = System.Drawing.Color.White
        Me.btnClearEntry.ButtonImage = Global.Evtelor.My.Resources.Resources.Red
        Me.btnClearEntry.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClearEntry.ButtonRadius = 0
        Me.btnClearEntry.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnClearEntry.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnClearEntry.ForeColor = System.Drawing.Color.White
        Me.btnClearEntry.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnClearEntry.Location = New System.Drawing.Point(260, 235)
        Me.btnClearEntry.Name = "btnClearEntry"
        Me.btnClearEntry.Size = New System.Drawing.Size(48, 48)
        Me.btnClearEntry.TabIndex = 20
        Me.btnClearEntry.Text = "CE"
        Me.btnClearEntry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnTangent
        '
        Me.btnTangent.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnTangent.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnTangent.ButtonBorderColor = System.Drawing.Color.White
        Me.btnTangent.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnTangent.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTangent.ButtonRadius = 0
        Me.btnTangent.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnTangent.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnTangent.ForeColor = System.Drawing.Color.White
        Me.btnTangent.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnTangent.Location = New System.Drawing.Point(210, 235)
        Me.btnTangent.Name = "btnTangent"
        Me.btnTangent.Size = New System.Drawing.Size(48, 48)
        Me.btnTangent.TabIndex = 19
        Me.btnTangent.Text = "Tan"
        Me.btnTangent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCosine
        '
        Me.btnCosine.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnCosine.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnCosine.ButtonBorderColor = System.Drawing.Color.White
        Me.btnCosine.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnCosine.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCosine.ButtonRadius = 0
        Me.btnCosine.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCosine.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnCosine.ForeColor = System.Drawing.Color.White
        Me.btnCosine.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnCosine.Location = New System.Drawing.Point(160, 235)
        Me.btnCosine.Name = "btnCosine"
        Me.btnCosine.Size = New System.Drawing.Size(48, 48)
        Me.btnCosine.TabIndex = 18
        Me.btnCosine.Text = "Cos"
        Me.btnCosine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSine
        '
        Me.btnSine.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnSine.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnSine.ButtonBorderColor = System.Drawing.Color.White
        Me.btnSine.ButtonImage = Global.Evtelor.My.Resources.Resources.Blue
        Me.btnSine.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSine.ButtonRadius = 0
        Me.btnSine.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSine.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnSine.ForeColor = System.Drawing.Color.White
        Me.btnSine.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnSine.Location = New System.Drawing.Point(110, 235)
        Me.btnSine.Name = "btnSine"
        Me.btnSine.Size = New System.Drawing.Size(48, 48)
        Me.btnSine.TabIndex = 17
        Me.btnSine.Text = "Sin"
        Me.btnSine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClear
        '
        Me.btnClear.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnClear.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnClear.ButtonBorderColor = System.Drawing.Color.White
        Me.btnClear.ButtonImage = Global.Evtelor.My.Resources.Resources.Red
        Me.btnClear.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClear.ButtonRadius = 0
        Me.btnClear.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnClear.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnClear.ForeColor = System.Drawing.Color.White
        Me.btnClear.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnClear.Location = New System.Drawing.Point(260, 185)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(48, 48)
        Me.btnClear.TabIndex = 16
        Me.btnClear.Text = "C"
        Me.btnClear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnI
        '
        Me.btnI.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnI.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnI.ButtonBorderColor = System.Drawing.Color.White
        Me.btnI.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnI.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnI.ButtonRadius = 0
        Me.btnI.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnI.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnI.ForeColor = System.Drawing.Color.White
        Me.btnI.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnI.Location = New System.Drawing.Point(210, 185)
        Me.btnI.Name = "btnI"
        Me.btnI.Size = New System.Drawing.Size(48, 48)
        Me.btnI.TabIndex = 15
        Me.btnI.Text = "I"
        Me.btnI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnV
        '
        Me.btnV.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnV.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnV.ButtonBorderColor = System.Drawing.Color.White
        Me.btnV.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnV.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnV.ButtonRadius = 0
        Me.btnV.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnV.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnV.ForeColor = System.Drawing.Color.White
        Me.btnV.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnV.Location = New System.Drawing.Point(160, 185)
        Me.btnV.Name = "btnV"
        Me.btnV.Size = New System.Drawing.Size(48, 48)
        Me.btnV.TabIndex = 14
        Me.btnV.Text = "V"
        Me.btnV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnX
        '
        Me.btnX.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnX.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnX.ButtonBorderColor = System.Drawing.Color.White
        Me.btnX.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnX.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnX.ButtonRadius = 0
        Me.btnX.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnX.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnX.ForeColor = System.Drawing.Color.White
        Me.btnX.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnX.Location = New System.Drawing.Point(110, 185)
        Me.btnX.Name = "btnX"
        Me.btnX.Size = New System.Drawing.Size(48, 48)
        Me.btnX.TabIndex = 13
        Me.btnX.Text = "X"
        Me.btnX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnL
        '
        Me.btnL.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnL.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnL.ButtonBorderColor = System.Drawing.Color.White
        Me.btnL.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnL.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnL.ButtonRadius = 0
        Me.btnL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnL.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnL.ForeColor = System.Drawing.Color.White
        Me.btnL.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnL.Location = New System.Drawing.Point(60, 185)
        Me.btnL.Name = "btnL"
        Me.btnL.Size = New System.Drawing.Size(48, 48)
        Me.btnL.TabIndex = 12
        Me.btnL.Text = "L"
        Me.btnL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnM
        '
        Me.btnM.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnM.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnM.ButtonBorderColor = System.Drawing.Color.White
        Me.btnM.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnM.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnM.ButtonRadius = 0
        Me.btnM.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnM.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnM.ForeColor = System.Drawing.Color.White
        Me.btnM.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnM.Location = New System.Drawing.Point(10, 185)
        Me.btnM.Name = "btnM"
        Me.btnM.Size = New System.Drawing.Size(48, 48)
        Me.btnM.TabIndex = 11
        Me.btnM.Text = "M"
        Me.btnM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnF
        '
        Me.btnF.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnF.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnF.ButtonBorderColor = System.Drawing.Color.White
        Me.btnF.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnF.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnF.ButtonRadius = 0
        Me.btnF.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnF.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnF.ForeColor = System.Drawing.Color.White
        Me.btnF.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnF.Location = New System.Drawing.Point(260, 135)
        Me.btnF.Name = "btnF"
        Me.btnF.Size = New System.Drawing.Size(48, 48)
        Me.btnF.TabIndex = 10
        Me.btnF.Text = "F"
        Me.btnF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnE
        '
        Me.btnE.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnE.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnE.ButtonBorderColor = System.Drawing.Color.White
        Me.btnE.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnE.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnE.ButtonRadius = 0
        Me.btnE.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnE.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnE.ForeColor = System.Drawing.Color.White
        Me.btnE.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnE.Location = New System.Drawing.Point(210, 135)
        Me.btnE.Name = "btnE"
        Me.btnE.Size = New System.Drawing.Size(48, 48)
        Me.btnE.TabIndex = 9
        Me.btnE.Text = "E"
        Me.btnE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnD
        '
        Me.btnD.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnD.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnD.ButtonBorderColor = System.Drawing.Color.White
        Me.btnD.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnD.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnD.ButtonRadius = 0
        Me.btnD.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnD.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnD.ForeColor = System.Drawing.Color.White
        Me.btnD.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnD.Location = New System.Drawing.Point(160, 135)
        Me.btnD.Name = "btnD"
        Me.btnD.Size = New System.Drawing.Size(48, 48)
        Me.btnD.TabIndex = 8
        Me.btnD.Text = "D"
        Me.btnD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnC
        '
        Me.btnC.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnC.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnC.ButtonBorderColor = System.Drawing.Color.White
        Me.btnC.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnC.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnC.ButtonRadius = 0
        Me.btnC.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnC.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnC.ForeColor = System.Drawing.Color.White
        Me.btnC.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnC.Location = New System.Drawing.Point(110, 135)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(48, 48)
        Me.btnC.TabIndex = 7
        Me.btnC.Text = "C"
        Me.btnC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnB
        '
        Me.btnB.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnB.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnB.ButtonBorderColor = System.Drawing.Color.White
        Me.btnB.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnB.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnB.ButtonRadius = 0
        Me.btnB.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnB.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnB.ForeColor = System.Drawing.Color.White
        Me.btnB.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnB.Location = New System.Drawing.Point(60, 135)
        Me.btnB.Name = "btnB"
        Me.btnB.Size = New System.Drawing.Size(48, 48)
        Me.btnB.TabIndex = 6
        Me.btnB.Text = "B"
        Me.btnB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnA
        '
        Me.btnA.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.btnA.ButtonBackColor = System.Drawing.Color.Transparent
        Me.btnA.ButtonBorderColor = System.Drawing.Color.White
        Me.btnA.ButtonImage = Global.Evtelor.My.Resources.Resources.Grey
        Me.btnA.ButtonImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnA.ButtonRadius = 0
        Me.btnA.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnA.FlatStyle = Evtelor.CustomButton.EnumFlatStyle.Traditional
        Me.btnA.ForeColor = System.Drawing.Color.White
        Me.btnA.Gradient.Orientation = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.btnA.Location = New System.Drawing.Point(10, 135)
        Me.btnA.Name = "btnA"
        Me.btnA.Size = New System.Drawing.Size(48, 48)
        Me.btnA.TabIndex = 5
        Me.btnA.Text = "A"
        Me.btnA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(318, 591)
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.btnEquals)
        Me.Controls.Add(Me.btnDecimal)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btnPlusMinus)
        Me.Controls.Add(Me.btnFarenheightToCelsius)
        Me.Controls.Add(Me.btnMemoryMinus)
        Me.Controls.Add(Me.btnPlus)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.btnInchToCentimeter)
        Me.Controls.Add(Me.btnMemoryPlus)
        Me.Controls.Add(Me.btnMinus)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btnMilesToKilometers)
        Me.Controls.Add(Me.btnMS)
        Me.Controls.Add(Me.btnMultiply)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btnGallonToLitre)
        Me.Controls.Add(Me.btnMemoryRecall)
        Me.Controls.Add(Me.btnDivide)
        Me.Controls.Add(Me.btnPower)
        Me.Controls.Add(Me.btnCube)
        Me.Controls.Add(Me.btnSquare)
        Me.Controls.Add(Me.btnPoundToKilogram)
        Me.Controls.Add(Me.btnMemoryClear)
        Me.Controls.Add(Me.btnBackSpace)
        Me.Controls.Add(Me.btnInverse)
        Me.Controls.Add(Me.btnSquareRoot)
        Me.Controls.Add(Me.btnFactorial)
        Me.Controls.Add(Me.btnOunceToGram)
        Me.Controls.Add(Me.btnPI)
        Me.Controls.Add(Me.btnClearEntry)
        Me.Controls.Add(Me.btnTangent)
        Me.Controls.Add(Me.btnCosine)
        Me.Controls.Add(Me.btnSine)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnI)
        Me.Controls.Add(Me.btnV)
        Me.Controls.Add(Me.btnX)
        Me.Controls.Add(Me.btnL)
        Me.Controls.Add(Me.btnM)
        Me.Controls.Add(Me.btnF)
        Me.Controls.Add(Me.btnE)
        Me.Controls.Add(Me.btnD)
        Me.Controls.Add(Me.btnC)
        Me.Controls.Add(Me.btnB)
        Me.Controls.Add(Me.btnA)
        Me.Controls.Add(Me.cbInv)
        Me.Controls.Add(Me.bgDRG)
        Me.Controls.Add(Me.gbBase)
        Me.Controls.Add(Me.OutputWindow)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmCalculator"
        Me.Text = "Calculator"
        Me.gbBase.ResumeLayout(False)
        Me.gbBase.PerformLayout()
        Me.bgDRG.ResumeLayout(False)
        Me.bgDRG.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
