Partial Class Translate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Translate))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.EnglishToKoreanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToJapaneseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToVietnameseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToChineseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToRussianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToGreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToFrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToGermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToPortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToSpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SpanishToKoreanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToJapaneseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToVietnameseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToRussianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToGreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToFrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToGermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToPortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToEnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PortugueseToKoreanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseToItalianToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseToVietnameseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseToChineseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseToArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseToRussianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseToGreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseToFrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseToItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseToGermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseToSpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseToEnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.GermanToKoreanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToJapaneseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToVietnameseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToChineseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToRussianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToGreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToFrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToPortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToSpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToEnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton5 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ItalianToKoreanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToJapaneseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToVietnameseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToChineseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToRussianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToGreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToFrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToGermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToPortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToSpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToEnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton6 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FrenchToKoreanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToJapaneseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToVietnameseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToChineseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToRussianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToGreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToGermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToSpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToEnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton10 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.GreekToKoreanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreekToJapaneseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreekToVietnameseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreekToChineseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreekToArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreekToRussianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreekToFrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreekTItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreekToGermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreekToPortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreekToSpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreekToEnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton9 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.RussianToKoreanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RussianToJapaneseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RussianToVietnameseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RussianToChineseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RussianToArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RussianToGreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RussianToFrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RussianToItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RussianToGermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RussianToPortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RussianToSpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RussianToEnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton12 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ArabicToKoreanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicToJapaneseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicToVietnameseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicToChineseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicToRussianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicToGreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicToFrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicToItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicToGermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicToPortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicToSpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicToEnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ChineseToKoreanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseToJapaneseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseToVietnameseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseToArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseToRussianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseToGreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseToFrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseToItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseToGermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseToPortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseToSpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton7 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.VietnameseToKoreanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VietnameseToJaponeseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VietnameseToChineseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VietnameseToArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VietnameseToRussianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VietnameseToGreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VietnameseToFrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VietnameseToItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VietnameseToGermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VietnameseToPortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VietnameseToSpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VietnameseToEnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton8 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.JapaneseToKoreanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JapaneseToVietnameseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JapaneseToChineseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JapaneseToArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JapaneseToRussianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JapaneseToGreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JapaneseToFrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JapaneseToItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JapaneseToGermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JapaneseToPortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JapaneseToSpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JapaneseToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton11 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.KoreanToJapaneseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KoreanToVietnameseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KoreanToChineseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KoreanToArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KoreanToRussianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KoreanToGreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KoreanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KoreanToItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KoreanToGermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KoreanToPortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KoreanToSpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KoreanToEnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(3, 16)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(860, 134)
        Me.TextBox1.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton1, Me.ToolStripSeparator1, Me.ToolStripDropDownButton1, Me.ToolStripSeparator2, Me.ToolStripDropDownButton2, Me.ToolStripSeparator4, Me.ToolStripDropDownButton3, Me.ToolStripSeparator5, Me.ToolStripDropDownButton5, Me.ToolStripSeparator6, Me.ToolStripDropDownButton6, Me.ToolStripSeparator11, Me.ToolStripDropDownButton10, Me.ToolStripSeparator7, Me.ToolStripDropDownButton9, Me.ToolStripSeparator3, Me.ToolStripDropDownButton12, Me.ToolStripSeparator13, Me.ToolStripDropDownButton4, Me.ToolStripSeparator8, Me.ToolStripDropDownButton7, Me.ToolStripSeparator9, Me.ToolStripDropDownButton8, Me.ToolStripSeparator10, Me.ToolStripDropDownButton11, Me.ToolStripSeparator12, Me.ToolStripProgressBar1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 397)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(865, 39)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToKoreanToolStripMenuItem, Me.EnglishToJapaneseToolStripMenuItem, Me.EnglishToVietnameseToolStripMenuItem, Me.EnglishToChineseToolStripMenuItem, Me.EnglishToArabicToolStripMenuItem, Me.EnglishToRussianToolStripMenuItem, Me.EnglishToGreekToolStripMenuItem, Me.EnglishToFrenchToolStripMenuItem, Me.EnglishToItalianToolStripMenuItem, Me.EnglishToGermanToolStripMenuItem, Me.EnglishToPortugueseToolStripMenuItem, Me.EnglishToSpanishToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripSplitButton1.Tag = "English To"
        Me.ToolStripSplitButton1.Text = "English To"
        '
        'EnglishToKoreanToolStripMenuItem
        '
        Me.EnglishToKoreanToolStripMenuItem.Name = "EnglishToKoreanToolStripMenuItem"
        Me.EnglishToKoreanToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EnglishToKoreanToolStripMenuItem.Text = "English To Korean"
        '
        'EnglishToJapaneseToolStripMenuItem
        '
        Me.EnglishToJapaneseToolStripMenuItem.Name = "EnglishToJapaneseToolStripMenuItem"
        Me.EnglishToJapaneseToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EnglishToJapaneseToolStripMenuItem.Text = "English To Japanese"
        '
        'EnglishToVietnameseToolStripMenuItem
        '
        Me.EnglishToVietnameseToolStripMenuItem.Name = "EnglishToVietnameseToolStripMenuItem"
        Me.EnglishToVietnameseToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EnglishToVietnameseToolStripMenuItem.Text = "English To Vietnamese"
        '
        'EnglishToChineseToolStripMenuItem
        '
        Me.EnglishToChineseToolStripMenuItem.Name = "EnglishToChineseToolStripMenuItem"
        Me.EnglishToChineseToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EnglishToChineseToolStripMenuItem.Text = "English To Chinese"
        '
        'EnglishToArabicToolStripMenuItem
        '
        Me.EnglishToArabicToolStripMenuItem.Name = "EnglishToArabicToolStripMenuItem"
        Me.EnglishToArabicToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EnglishToArabicToolStripMenuItem.Text = "English To Arabic"
        '
        'EnglishToRussianToolStripMenuItem
        '
        Me.EnglishToRussianToolStripMenuItem.Name = "EnglishToRussianToolStripMenuItem"
        Me.EnglishToRussianToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EnglishToRussianToolStripMenuItem.Text = "English To Russian"
        '
        'EnglishToGreekToolStripMenuItem
        '
        Me.EnglishToGreekToolStripMenuItem.Name = "EnglishToGreekToolStripMenuItem"
        Me.EnglishToGreekToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EnglishToGreekToolStripMenuItem.Text = "English To Greek"
        '
        'EnglishToFrenchToolStripMenuItem
        '
        Me.EnglishToFrenchToolStripMenuItem.Name = "EnglishToFrenchToolStripMenuItem"
        Me.EnglishToFrenchToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EnglishToFrenchToolStripMenuItem.Text = "English To French"
        '
        'EnglishToItalianToolStripMenuItem
        '
        Me.EnglishToItalianToolStripMenuItem.Name = "EnglishToItalianToolStripMenuItem"
        Me.EnglishToItalianToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EnglishToItalianToolStripMenuItem.Text = "English To Italian"
        '
        'EnglishToGermanToolStripMenuItem
        '
        Me.EnglishToGermanToolStripMenuItem.Name = "EnglishToGermanToolStripMenuItem"
        Me.EnglishToGermanToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EnglishToGermanToolStripMenuItem.Text = "English To German"
        '
        'EnglishToPortugueseToolStripMenuItem
        '
        Me.EnglishToPortugueseToolStripMenuItem.Name = "EnglishToPortugueseToolStripMenuItem"
        Me.EnglishToPortugueseToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EnglishToPortugueseToolStripMenuItem.Text = "English To Portuguese"
        '
        'EnglishToSpanishToolStripMenuItem
        '
        Me.EnglishToSpanishToolStripMenuItem.Name = "EnglishToSpanishToolStripMenuItem"
        Me.EnglishToSpanishToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EnglishToSpanishToolStripMenuItem.Text = "English To Spanish"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpanishToKoreanToolStripMenuItem, Me.SpanishToJapaneseToolStripMenuItem, Me.SpanishToVietnameseToolStripMenuItem, Me.SpanishToToolStripMenuItem, Me.SpanishToArabicToolStripMenuItem, Me.SpanishToRussianToolStripMenuItem, Me.SpanishToGreekToolStripMenuItem, Me.SpanishToFrenchToolStripMenuItem, Me.SpanishToItalianToolStripMenuItem, Me.SpanishToGermanToolStripMenuItem, Me.SpanishToPortugueseToolStripMenuItem, Me.SpanishToEnglishToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripDropDownButton1.Text = "Spanish To"
        '
        'SpanishToKoreanToolStripMenuItem
        '
        Me.SpanishToKoreanToolStripMenuItem.Name = "SpanishToKoreanToolStripMenuItem"
        Me.SpanishToKoreanToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SpanishToKoreanToolStripMenuItem.Text = "Spanish To Korean"
        '
        'SpanishToJapaneseToolStripMenuItem
        '
        Me.SpanishToJapaneseToolStripMenuItem.Name = "SpanishToJapaneseToolStripMenuItem"
        Me.SpanishToJapaneseToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SpanishToJapaneseToolStripMenuItem.Text = "Spanish To Japanese"
        '
        'SpanishToVietnameseToolStripMenuItem
        '
        Me.SpanishToVietnameseToolStripMenuItem.Name = "SpanishToVietnameseToolStripMenuItem"
        Me.SpanishToVietnameseToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SpanishToVietnameseToolStripMenuItem.Text = "Spanish To Vietnamese"
        '
        'SpanishToToolStripMenuItem
        '
        Me.SpanishToToolStripMenuItem.Name = "SpanishToToolStripMenuItem"
        Me.SpanishToToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SpanishToToolStripMenuItem.Text = "Spanish To Chinese"
        '
        'SpanishToArabicToolStripMenuItem
        '
        Me.SpanishToArabicToolStripMenuItem.Name = "SpanishToArabicToolStripMenuItem"
        Me.SpanishToArabicToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SpanishToArabicToolStripMenuItem.Text = "Spanish To Arabic"
        '
        'SpanishToRussianToolStripMenuItem
        '
        Me.SpanishToRussianToolStripMenuItem.Name = "SpanishToRussianToolStripMenuItem"
        Me.SpanishToRussianToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SpanishToRussianToolStripMenuItem.Text = "Spanish To Russian"
        '
        'SpanishToGreekToolStripMenuItem
        '
        Me.SpanishToGreekToolStripMenuItem.Name = "SpanishToGreekToolStripMenuItem"
        Me.SpanishToGreekToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SpanishToGreekToolStripMenuItem.Text = "Spanish To Greek"
        '
        'SpanishToFrenchToolStripMenuItem
        '
        Me.SpanishToFrenchToolStripMenuItem.Name = "SpanishToFrenchToolStripMenuItem"
        Me.SpanishToFrenchToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SpanishToFrenchToolStripMenuItem.Text = "Spanish To French"
        '
        'SpanishToItalianToolStripMenuItem
        '
        Me.SpanishToItalianToolStripMenuItem.Name = "SpanishToItalianToolStripMenuItem"
        Me.SpanishToItalianToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SpanishToItalianToolStripMenuItem.Text = "Spanish To Italian"
        '
        'SpanishToGermanToolStripMenuItem
        '
        Me.SpanishToGermanToolStripMenuItem.Name = "SpanishToGermanToolStripMenuItem"
        Me.SpanishToGermanToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SpanishToGermanToolStripMenuItem.Text = "Spanish To German"
        '
        'SpanishToPortugueseToolStripMenuItem
        '
        Me.SpanishToPortugueseToolStripMenuItem.Name = "SpanishToPortugueseToolStripMenuItem"
        Me.SpanishToPortugueseToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SpanishToPortugueseToolStripMenuItem.Text = "Spanish To Portuguese"
        '
        'SpanishToEnglishToolStripMenuItem
        '
        Me.SpanishToEnglishToolStripMenuItem.Name = "SpanishToEnglishToolStripMenuItem"
        Me.SpanishToEnglishToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SpanishToEnglishToolStripMenuItem.Text = "Spanish To English"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PortugueseToKoreanToolStripMenuItem, Me.PortugueseToItalianToolStripMenuItem1, Me.PortugueseToVietnameseToolStripMenuItem, Me.PortugueseToChineseToolStripMenuItem, Me.PortugueseToArabicToolStripMenuItem, Me.PortugueseToRussianToolStripMenuItem, Me.PortugueseToGreekToolStripMenuItem, Me.PortugueseToFrenchToolStripMenuItem, Me.PortugueseToItalianToolStripMenuItem, Me.PortugueseToGermanToolStripMenuItem, Me.PortugueseToSpanishToolStripMenuItem, Me.PortugueseToEnglishToolStripMenuItem})
        Me.ToolStripDropDownButton2.Image = CType(resources.GetObject("ToolStripDropDownButton2.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripDropDownButton2.Text = "Porutguese To"
        '
        'PortugueseToKoreanToolStripMenuItem
        '
        Me.PortugueseToKoreanToolStripMenuItem.Name = "PortugueseToKoreanToolStripMenuItem"
        Me.PortugueseToKoreanToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PortugueseToKoreanToolStripMenuItem.Text = "Portuguese To Korean"
        '
        'PortugueseToItalianToolStripMenuItem1
        '
        Me.PortugueseToItalianToolStripMenuItem1.Name = "PortugueseToItalianToolStripMenuItem1"
        Me.PortugueseToItalianToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.PortugueseToItalianToolStripMenuItem1.Text = "Portuguese To Japanese"
        '
        'PortugueseToVietnameseToolStripMenuItem
        '
        Me.PortugueseToVietnameseToolStripMenuItem.Name = "PortugueseToVietnameseToolStripMenuItem"
        Me.PortugueseToVietnameseToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PortugueseToVietnameseToolStripMenuItem.Text = "Portuguese To Vietnamese"
        '
        'PortugueseToChineseToolStripMenuItem
        '
        Me.PortugueseToChineseToolStripMenuItem.Name = "PortugueseToChineseToolStripMenuItem"
        Me.PortugueseToChineseToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PortugueseToChineseToolStripMenuItem.Text = "Portuguese To Chinese"
        '
        'PortugueseToArabicToolStripMenuItem
        '
        Me.PortugueseToArabicToolStripMenuItem.Name = "PortugueseToArabicToolStripMenuItem"
        Me.PortugueseToArabicToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PortugueseToArabicToolStripMenuItem.Text = "Portuguese To Arabic"
        '
        'PortugueseToRussianToolStripMenuItem
        '
        Me.PortugueseToRussianToolStripMenuItem.Name = "PortugueseToRussianToolStripMenuItem"
        Me.PortugueseToRussianToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PortugueseToRussianToolStripMenuItem.Text = "Portuguese To Russian"
        '
        'PortugueseToGreekToolStripMenuItem
        '
        Me.PortugueseToGreekToolStripMenuItem.Name = "PortugueseToGreekToolStripMenuItem"
        Me.PortugueseToGreekToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PortugueseToGreekToolStripMenuItem.Text = "Portuguese To Greek"
        '
        'PortugueseToFrenchToolStripMenuItem
        '
        Me.PortugueseToFrenchToolStripMenuItem.Name = "PortugueseToFrenchToolStripMenuItem"
        Me.PortugueseToFrenchToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PortugueseToFrenchToolStripMenuItem.Text = "Portuguese To French"
        '
        'PortugueseToItalianToolStripMenuItem
        '
        Me.PortugueseToItalianToolStripMenuItem.Name = "PortugueseToItalianToolStripMenuItem"
        Me.PortugueseToItalianToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PortugueseToItalianToolStripMenuItem.Text = "Portuguese To Italian"
        '
        'PortugueseToGermanToolStripMenuItem
        '
        Me.PortugueseToGermanToolStripMenuItem.Name = "PortugueseToGermanToolStripMenuItem"
        Me.PortugueseToGermanToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PortugueseToGermanToolStripMenuItem.Text = "Portuguese To German"
        '
        'PortugueseToSpanishToolStripMenuItem
        '
        Me.PortugueseToSpanishToolStripMenuItem.Name = "PortugueseToSpanishToolStripMenuItem"
        Me.PortugueseToSpanishToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PortugueseToSpanishToolStripMenuItem.Text = "Portuguese To Spanish"
        '
        'PortugueseToEnglishToolStripMenuItem
        '
        Me.PortugueseToEnglishToolStripMenuItem.Name = "PortugueseToEnglishToolStripMenuItem"
        Me.PortugueseToEnglishToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.PortugueseToEnglishToolStripMenuItem.Text = "Portuguese To English"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GermanToKoreanToolStripMenuItem, Me.GermanToJapaneseToolStripMenuItem, Me.GermanToVietnameseToolStripMenuItem, Me.GermanToChineseToolStripMenuItem, Me.GermanToArabicToolStripMenuItem, Me.GermanToRussianToolStripMenuItem, Me.GermanToGreekToolStripMenuItem, Me.GermanToFrenchToolStripMenuItem, Me.GermanToItalianToolStripMenuItem, Me.GermanToPortugueseToolStripMenuItem, Me.GermanToSpanishToolStripMenuItem, Me.GermanToEnglishToolStripMenuItem})
        Me.ToolStripDropDownButton3.Image = CType(resources.GetObject("ToolStripDropDownButton3.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripDropDownButton3.Text = "German To"
        '
        'GermanToKoreanToolStripMenuItem
        '
        Me.GermanToKoreanToolStripMenuItem.Name = "GermanToKoreanToolStripMenuItem"
        Me.GermanToKoreanToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GermanToKoreanToolStripMenuItem.Text = "German To Korean"
        '
        'GermanToJapaneseToolStripMenuItem
        '
        Me.GermanToJapaneseToolStripMenuItem.Name = "GermanToJapaneseToolStripMenuItem"
        Me.GermanToJapaneseToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GermanToJapaneseToolStripMenuItem.Text = "German To Japanese"
        '
        'GermanToVietnameseToolStripMenuItem
        '
        Me.GermanToVietnameseToolStripMenuItem.Name = "GermanToVietnameseToolStripMenuItem"
        Me.GermanToVietnameseToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GermanToVietnameseToolStripMenuItem.Text = "German To Vietnamese"
        '
        'GermanToChineseToolStripMenuItem
        '
        Me.GermanToChineseToolStripMenuItem.Name = "GermanToChineseToolStripMenuItem"
        Me.GermanToChineseToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GermanToChineseToolStripMenuItem.Text = "German To Chinese "
        '
        'GermanToArabicToolStripMenuItem
        '
        Me.GermanToArabicToolStripMenuItem.Name = "GermanToArabicToolStripMenuItem"
        Me.GermanToArabicToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GermanToArabicToolStripMenuItem.Text = "German To Arabic"
        '
        'GermanToRussianToolStripMenuItem
        '
        Me.GermanToRussianToolStripMenuItem.Name = "GermanToRussianToolStripMenuItem"
        Me.GermanToRussianToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GermanToRussianToolStripMenuItem.Text = "German To Russian"
        '
        'GermanToGreekToolStripMenuItem
        '
        Me.GermanToGreekToolStripMenuItem.Name = "GermanToGreekToolStripMenuItem"
        Me.GermanToGreekToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GermanToGreekToolStripMenuItem.Text = "German To Greek"
        '
        'GermanToFrenchToolStripMenuItem
        '
        Me.GermanToFrenchToolStripMenuItem.Name = "GermanToFrenchToolStripMenuItem"
        Me.GermanToFrenchToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GermanToFrenchToolStripMenuItem.Text = "German To French"
        '
        'GermanToItalianToolStripMenuItem
        '
        Me.GermanToItalianToolStripMenuItem.Name = "GermanToItalianToolStripMenuItem"
        Me.GermanToItalianToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GermanToItalianToolStripMenuItem.Text = "German To Italian"
        '
        'GermanToPortugueseToolStripMenuItem
        '
        Me.GermanToPortugueseToolStripMenuItem.Name = "GermanToPortugueseToolStripMenuItem"
        Me.GermanToPortugueseToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GermanToPortugueseToolStripMenuItem.Text = "German To Portuguese"
        '
        'GermanToSpanishToolStripMenuItem
        '
        Me.GermanToSpanishToolStripMenuItem.Name = "GermanToSpanishToolStripMenuItem"
        Me.GermanToSpanishToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GermanToSpanishToolStripMenuItem.Text = "German To Spanish"
        '
        'GermanToEnglishToolStripMenuItem
        '
        Me.GermanToEnglishToolStripMenuItem.Name = "GermanToEnglishToolStripMenuItem"
        Me.GermanToEnglishToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GermanToEnglishToolStripMenuItem.Text = "German To English"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripDropDownButton5
        '
        Me.ToolStripDropDownButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItalianToKoreanToolStripMenuItem, Me.ItalianToJapaneseToolStripMenuItem, Me.ItalianToVietnameseToolStripMenuItem, Me.ItalianToChineseToolStripMenuItem, Me.ItalianToArabicToolStripMenuItem, Me.ItalianToRussianToolStripMenuItem, Me.ItalianToGreekToolStripMenuItem, Me.ItalianToFrenchToolStripMenuItem, Me.ItalianToGermanToolStripMenuItem, Me.ItalianToPortugueseToolStripMenuItem, Me.ItalianToSpanishToolStripMenuItem, Me.ItalianToEnglishToolStripMenuItem})
        Me.ToolStripDropDownButton5.Image = CType(resources.GetObject("ToolStripDropDownButton5.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton5.Name = "ToolStripDropDownButton5"
        Me.ToolStripDropDownButton5.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripDropDownButton5.Text = "Italian To"
        '
        'ItalianToKoreanToolStripMenuItem
        '
        Me.ItalianToKoreanToolStripMenuItem.Name = "ItalianToKoreanToolStripMenuItem"
        Me.ItalianToKoreanToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ItalianToKoreanToolStripMenuItem.Text = "Italian To Korean"
        '
        'ItalianToJapaneseToolStripMenuItem
        '
        Me.ItalianToJapaneseToolStripMenuItem.Name = "ItalianToJapaneseToolStripMenuItem"
        Me.ItalianToJapaneseToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ItalianToJapaneseToolStripMenuItem.Text = "Italian To Japanese"
        '
        'ItalianToVietnameseToolStripMenuItem
        '
        Me.ItalianToVietnameseToolStripMenuItem.Name = "ItalianToVietnameseToolStripMenuItem"
        Me.ItalianToVietnameseToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ItalianToVietnameseToolStripMenuItem.Text = "Italian To Vietnamese"
        '
        'ItalianToChineseToolStripMenuItem
        '
        Me.ItalianToChineseToolStripMenuItem.Name = "ItalianToChineseToolStripMenuItem"
        Me.ItalianToChineseToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ItalianToChineseToolStripMenuItem.Text = "Italian To Chinese"
        '
        'ItalianToArabicToolStripMenuItem
        '
        Me.ItalianToArabicToolStripMenuItem.Name = "ItalianToArabicToolStripMenuItem"
        Me.ItalianToArabicToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ItalianToArabicToolStripMenuItem.Text = "Italian To Arabic"
        '
        'ItalianToRussianToolStripMenuItem
        '
        Me.ItalianToRussianToolStripMenuItem.Name = "ItalianToRussianToolStripMenuItem"
        Me.ItalianToRussianToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ItalianToRussianToolStripMenuItem.Text = "Italian To Russian"
        '
        'ItalianToGreekToolStripMenuItem
        '
        Me.ItalianToGreekToolStripMenuItem.Name = "ItalianToGreekToolStripMenuItem"
        Me.ItalianToGreekToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ItalianToGreekToolStripMenuItem.Text = "Italian To Greek"
        '
        'ItalianToFrenchToolStripMenuItem
        '
        Me.ItalianToFrenchToolStripMenuItem.Name = "ItalianToFrenchToolStripMenuItem"
        Me.ItalianToFrenchToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ItalianToFrenchToolStripMenuItem.Text = "Italian To French"
        '
        'ItalianToGermanToolStripMenuItem
        '
        Me.ItalianToGermanToolStripMenuItem.Name = "ItalianToGermanToolStripMenuItem"
        Me.ItalianToGermanToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ItalianToGermanToolStripMenuItem.Text = "Italian To German"
        '
        'ItalianToPortugueseToolStripMenuItem
        '
        Me.ItalianToPortugueseToolStripMenuItem.Name = "ItalianToPortugueseToolStripMenuItem"
        Me.ItalianToPortugueseToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ItalianToPortugueseToolStripMenuItem.Text = "Italian To Portuguese"
        '
        'ItalianToSpanishToolStripMenuItem
        '
        Me.ItalianToSpanishToolStripMenuItem.Name = "ItalianToSpanishToolStripMenuItem"
        Me.ItalianToSpanishToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ItalianToSpanishToolStripMenuItem.Text = "Italian To Spanish"
        '
        'ItalianToEnglishToolStripMenuItem
        '
        Me.ItalianToEnglishToolStripMenuItem.Name = "ItalianToEnglishToolStripMenuItem"
        Me.ItalianToEnglishToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ItalianToEnglishToolStripMenuItem.Text = "Italian To English"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripDropDownButton6
        '
        Me.ToolStripDropDownButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FrenchToKoreanToolStripMenuItem, Me.FrenchToJapaneseToolStripMenuItem, Me.FrenchToVietnameseToolStripMenuItem, Me.FrenchToChineseToolStripMenuItem, Me.FrenchToArabicToolStripMenuItem, Me.FrenchToRussianToolStripMenuItem, Me.FrenchToGreekToolStripMenuItem, Me.FrenchToItalianToolStripMenuItem, Me.FrenchToGermanToolStripMenuItem, Me.FrenchToToolStripMenuItem, Me.FrenchToSpanishToolStripMenuItem, Me.FrenchToEnglishToolStripMenuItem})
        Me.ToolStripDropDownButton6.Image = CType(resources.GetObject("ToolStripDropDownButton6.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton6.Name = "ToolStripDropDownButton6"
        Me.ToolStripDropDownButton6.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripDropDownButton6.Text = "French To"
        '
        'FrenchToKoreanToolStripMenuItem
        '
        Me.FrenchToKoreanToolStripMenuItem.Name = "FrenchToKoreanToolStripMenuItem"
        Me.FrenchToKoreanToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FrenchToKoreanToolStripMenuItem.Text = "French To Korean"
        '
        'FrenchToJapaneseToolStripMenuItem
        '
        Me.FrenchToJapaneseToolStripMenuItem.Name = "FrenchToJapaneseToolStripMenuItem"
        Me.FrenchToJapaneseToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FrenchToJapaneseToolStripMenuItem.Text = "French To Japanese"
        '
        'FrenchToVietnameseToolStripMenuItem
        '
        Me.FrenchToVietnameseToolStripMenuItem.Name = "FrenchToVietnameseToolStripMenuItem"
        Me.FrenchToVietnameseToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FrenchToVietnameseToolStripMenuItem.Text = "French To Vietnamese"
        '
        'FrenchToChineseToolStripMenuItem
        '
        Me.FrenchToChineseToolStripMenuItem.Name = "FrenchToChineseToolStripMenuItem"
        Me.FrenchToChineseToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FrenchToChineseToolStripMenuItem.Text = "French To Chinese"
        '
        'FrenchToArabicToolStripMenuItem
        '
        Me.FrenchToArabicToolStripMenuItem.Name = "FrenchToArabicToolStripMenuItem"
        Me.FrenchToArabicToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FrenchToArabicToolStripMenuItem.Text = "French To Arabic"
        '
        'FrenchToRussianToolStripMenuItem
        '
        Me.FrenchToRussianToolStripMenuItem.Name = "FrenchToRussianToolStripMenuItem"
        Me.FrenchToRussianToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FrenchToRussianToolStripMenuItem.Text = "French To Russian"
        '
        'FrenchToGreekToolStripMenuItem
        '
        Me.FrenchToGreekToolStripMenuItem.Name = "FrenchToGreekToolStripMenuItem"
        Me.FrenchToGreekToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FrenchToGreekToolStripMenuItem.Text = "French To Greek"
        '
        'FrenchToItalianToolStripMenuItem
        '
        Me.FrenchToItalianToolStripMenuItem.Name = "FrenchToItalianToolStripMenuItem"
        Me.FrenchToItalianToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FrenchToItalianToolStripMenuItem.Text = "French To Italian"
        '
        'FrenchToGermanToolStripMenuItem
        '
        Me.FrenchToGermanToolStripMenuItem.Name = "FrenchToGermanToolStripMenuItem"
        Me.FrenchToGermanToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FrenchToGermanToolStripMenuItem.Text = "French To German"
        '
        'FrenchToToolStripMenuItem
        '
        Me.FrenchToToolStripMenuItem.Name = "FrenchToToolStripMenuItem"
        Me.FrenchToToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FrenchToToolStripMenuItem.Text = "French To Portuguese"
        '
        'FrenchToSpanishToolStripMenuItem
        '
        Me.FrenchToSpanishToolStripMenuItem.Name = "FrenchToSpanishToolStripMenuItem"
        Me.FrenchToSpanishToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FrenchToSpanishToolStripMenuItem.Text = "French To Spanish"
        '
        'FrenchToEnglishToolStripMenuItem
        '
        Me.FrenchToEnglishToolStripMenuItem.Name = "FrenchToEnglishToolStripMenuItem"
        Me.FrenchToEnglishToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FrenchToEnglishToolStripMenuItem.Text = "French To English"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripDropDownButton10
        '
        Me.ToolStripDropDownButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GreekToKoreanToolStripMenuItem, Me.GreekToJapaneseToolStripMenuItem, Me.GreekToVietnameseToolStripMenuItem, Me.GreekToChineseToolStripMenuItem, Me.GreekToArabicToolStripMenuItem, Me.GreekToRussianToolStripMenuItem, Me.GreekToFrenchToolStripMenuItem, Me.GreekTItalianToolStripMenuItem, Me.GreekToGermanToolStripMenuItem, Me.GreekToPortugueseToolStripMenuItem, Me.GreekToSpanishToolStripMenuItem, Me.GreekToEnglishToolStripMenuItem})
        Me.ToolStripDropDownButton10.Image = CType(resources.GetObject("ToolStripDropDownButton10.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton10.Name = "ToolStripDropDownButton10"
        Me.ToolStripDropDownButton10.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripDropDownButton10.Text = "Greek To"
        '
        'GreekToKoreanToolStripMenuItem
        '
        Me.GreekToKoreanToolStripMenuItem.Name = "GreekToKoreanToolStripMenuItem"
        Me.GreekToKoreanToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.GreekToKoreanToolStripMenuItem.Text = "Greek To Korean"
        '
        'GreekToJapaneseToolStripMenuItem
        '
        Me.GreekToJapaneseToolStripMenuItem.Name = "GreekToJapaneseToolStripMenuItem"
        Me.GreekToJapaneseToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.GreekToJapaneseToolStripMenuItem.Text = "Greek To Japanese"
        '
        'GreekToVietnameseToolStripMenuItem
        '
        Me.GreekToVietnameseToolStripMenuItem.Name = "GreekToVietnameseToolStripMenuItem"
        Me.GreekToVietnameseToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.GreekToVietnameseToolStripMenuItem.Text = "Greek To Vietnamese"
        '
        'GreekToChineseToolStripMenuItem
        '
        Me.GreekToChineseToolStripMenuItem.Name = "GreekToChineseToolStripMenuItem"
        Me.GreekToChineseToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.GreekToChineseToolStripMenuItem.Text = "Greek To Chinese"
        '
        'GreekToArabicToolStripMenuItem
        '
        Me.GreekToArabicToolStripMenuItem.Name = "GreekToArabicToolStripMenuItem"
        Me.GreekToArabicToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.GreekToArabicToolStripMenuItem.Text = "Greek To Arabic"
        '
        'GreekToRussianToolStripMenuItem
        '
        Me.GreekToRussianToolStripMenuItem.Name = "GreekToRussianToolStripMenuItem"
        Me.GreekToRussianToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.GreekToRussianToolStripMenuItem.Text = "Greek To Russian"
        '
        'GreekToFrenchToolStripMenuItem
        '
        Me.GreekToFrenchToolStripMenuItem.Name = "GreekToFrenchToolStripMenuItem"
        Me.GreekToFrenchToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.GreekToFrenchToolStripMenuItem.Text = "Greek To French"
        '
        'GreekTItalianToolStripMenuItem
        '
        Me.GreekTItalianToolStripMenuItem.Name = "GreekTItalianToolStripMenuItem"
        Me.GreekTItalianToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.GreekTItalianToolStripMenuItem.Text = "Greek To Italian"
        '
        'GreekToGermanToolStripMenuItem
        '
        Me.GreekToGermanToolStripMenuItem.Name = "GreekToGermanToolStripMenuItem"
        Me.GreekToGermanToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.GreekToGermanToolStripMenuItem.Text = "Greek To German"
        '
        'GreekToPortugueseToolStripMenuItem
        '
        Me.GreekToPortugueseToolStripMenuItem.Name = "GreekToPortugueseToolStripMenuItem"
        Me.GreekToPortugueseToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.GreekToPortugueseToolStripMenuItem.Text = "Greek To Portuguese"
        '
        'GreekToSpanishToolStripMenuItem
        '
        Me.GreekToSpanishToolStripMenuItem.Name = "GreekToSpanishToolStripMenuItem"
        Me.GreekToSpanishToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.GreekToSpanishToolStripMenuItem.Text = "Greek To Spanish"
        '
        'GreekToEnglishToolStripMenuItem
        '
        Me.GreekToEnglishToolStripMenuItem.Name = "GreekToEnglishToolStripMenuItem"
        Me.GreekToEnglishToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.GreekToEnglishToolStripMenuItem.Text = "Greek To English"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripDropDownButton9
        '
        Me.ToolStripDropDownButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RussianToKoreanToolStripMenuItem, Me.RussianToJapaneseToolStripMenuItem, Me.RussianToVietnameseToolStripMenuItem, Me.RussianToChineseToolStripMenuItem, Me.RussianToArabicToolStripMenuItem, Me.RussianToGreekToolStripMenuItem, Me.RussianToFrenchToolStripMenuItem, Me.RussianToItalianToolStripMenuItem, Me.RussianToGermanToolStripMenuItem, Me.RussianToPortugueseToolStripMenuItem, Me.RussianToSpanishToolStripMenuItem, Me.RussianToEnglishToolStripMenuItem})
        Me.ToolStripDropDownButton9.Image = CType(resources.GetObject("ToolStripDropDownButton9.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton9.Name = "ToolStripDropDownButton9"
        Me.ToolStripDropDownButton9.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripDropDownButton9.Text = "Russian To"
        '
        'RussianToKoreanToolStripMenuItem
        '
        Me.RussianToKoreanToolStripMenuItem.Name = "RussianToKoreanToolStripMenuItem"
        Me.RussianToKoreanToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.RussianToKoreanToolStripMenuItem.Text = "Russian To Korean"
        '
        'RussianToJapaneseToolStripMenuItem
        '
        Me.RussianToJapaneseToolStripMenuItem.Name = "RussianToJapaneseToolStripMenuItem"
        Me.RussianToJapaneseToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.RussianToJapaneseToolStripMenuItem.Text = "Russian To Japanese"
        '
        'RussianToVietnameseToolStripMenuItem
        '
        Me.RussianToVietnameseToolStripMenuItem.Name = "RussianToVietnameseToolStripMenuItem"
        Me.RussianToVietnameseToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.RussianToVietnameseToolStripMenuItem.Text = "Russian To Vietnamese"
        '
        'RussianToChineseToolStripMenuItem
        '
        Me.RussianToChineseToolStripMenuItem.Name = "RussianToChineseToolStripMenuItem"
        Me.RussianToChineseToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.RussianToChineseToolStripMenuItem.Text = "Russian To Chinese "
        '
        'RussianToArabicToolStripMenuItem
        '
        Me.RussianToArabicToolStripMenuItem.Name = "RussianToArabicToolStripMenuItem"
        Me.RussianToArabicToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.RussianToArabicToolStripMenuItem.Text = "Russian To Arabic"
        '
        'RussianToGreekToolStripMenuItem
        '
        Me.RussianToGreekToolStripMenuItem.Name = "RussianToGreekToolStripMenuItem"
        Me.RussianToGreekToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.RussianToGreekToolStripMenuItem.Text = "Russian To Greek"
        '
        'RussianToFrenchToolStripMenuItem
        '
        Me.RussianToFrenchToolStripMenuItem.Name = "RussianToFrenchToolStripMenuItem"
        Me.RussianToFrenchToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.RussianToFrenchToolStripMenuItem.Text = "Russian To French"
        '
        'RussianToItalianToolStripMenuItem
        '
        Me.RussianToItalianToolStripMenuItem.Name = "RussianToItalianToolStripMenuItem"
        Me.RussianToItalianToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.RussianToItalianToolStripMenuItem.Text = "Russian To Italian"
        '
        'RussianToGermanToolStripMenuItem
        '
        Me.RussianToGermanToolStripMenuItem.Name = "RussianToGermanToolStripMenuItem"
        Me.RussianToGermanToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.RussianToGermanToolStripMenuItem.Text = "Russian To German"
        '
        'RussianToPortugueseToolStripMenuItem
        '
        Me.RussianToPortugueseToolStripMenuItem.Name = "RussianToPortugueseToolStripMenuItem"
        Me.RussianToPortugueseToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.RussianToPortugueseToolStripMenuItem.Text = "Russian To Portuguese"
        '
        'RussianToSpanishToolStripMenuItem
        '
        Me.RussianToSpanishToolStripMenuItem.Name = "RussianToSpanishToolStripMenuItem"
        Me.RussianToSpanishToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.RussianToSpanishToolStripMenuItem.Text = "Russian To Spanish"
        '
        'RussianToEnglishToolStripMenuItem
        '
        Me.RussianToEnglishToolStripMenuItem.Name = "RussianToEnglishToolStripMenuItem"
        Me.RussianToEnglishToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.RussianToEnglishToolStripMenuItem.Text = "Russian To English"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripDropDownButton12
        '
        Me.ToolStripDropDownButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton12.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArabicToKoreanToolStripMenuItem, Me.ArabicToJapaneseToolStripMenuItem, Me.ArabicToVietnameseToolStripMenuItem, Me.ArabicToChineseToolStripMenuItem, Me.ArabicToRussianToolStripMenuItem, Me.ArabicToGreekToolStripMenuItem, Me.ArabicToFrenchToolStripMenuItem, Me.ArabicToItalianToolStripMenuItem, Me.ArabicToGermanToolStripMenuItem, Me.ArabicToPortugueseToolStripMenuItem, Me.ArabicToSpanishToolStripMenuItem, Me.ArabicToEnglishToolStripMenuItem})
        Me.ToolStripDropDownButton12.Image = CType(resources.GetObject("ToolStripDropDownButton12.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton12.Name = "ToolStripDropDownButton12"
        Me.ToolStripDropDownButton12.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripDropDownButton12.Text = "Arabic To"
        '
        'ArabicToKoreanToolStripMenuItem
        '
        Me.ArabicToKoreanToolStripMenuItem.Name = "ArabicToKoreanToolStripMenuItem"
        Me.ArabicToKoreanToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ArabicToKoreanToolStripMenuItem.Text = "Arabic To Korean"
        '
        'ArabicToJapaneseToolStripMenuItem
        '
        Me.ArabicToJapaneseToolStripMenuItem.Name = "ArabicToJapaneseToolStripMenuItem"
        Me.ArabicToJapaneseToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ArabicToJapaneseToolStripMenuItem.Text = "Arabic To Japanese"
        '
        'ArabicToVietnameseToolStripMenuItem
        '
        Me.ArabicToVietnameseToolStripMenuItem.Name = "ArabicToVietnameseToolStripMenuItem"
        Me.ArabicToVietnameseToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ArabicToVietnameseToolStripMenuItem.Text = "Arabic To Vietnamese"
        '
        'ArabicToChineseToolStripMenuItem
        '
        Me.ArabicToChineseToolStripMenuItem.Name = "ArabicToChineseToolStripMenuItem"
        Me.ArabicToChineseToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ArabicToChineseToolStripMenuItem.Text = "Arabic To Chinese"
        '
        'ArabicToRussianToolStripMenuItem
        '
        Me.ArabicToRussianToolStripMenuItem.Name = "ArabicToRussianToolStripMenuItem"
        Me.ArabicToRussianToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ArabicToRussianToolStripMenuItem.Text = "Arabic To Russian"
        '
        'ArabicToGreekToolStripMenuItem
        '
        Me.ArabicToGreekToolStripMenuItem.Name = "ArabicToGreekToolStripMenuItem"
        Me.ArabicToGreekToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ArabicToGreekToolStripMenuItem.Text = "Arabic To Greek"
        '
        'ArabicToFrenchToolStripMenuItem
        '
        Me.ArabicToFrenchToolStripMenuItem.Name = "ArabicToFrenchToolStripMenuItem"
        Me.ArabicToFrenchToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ArabicToFrenchToolStripMenuItem.Text = "Arabic To French"
        '
        'ArabicToItalianToolStripMenuItem
        '
        Me.ArabicToItalianToolStripMenuItem.Name = "ArabicToItalianToolStripMenuItem"
        Me.ArabicToItalianToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ArabicToItalianToolStripMenuItem.Text = "Arabic To Italian"
        '
        'ArabicToGermanToolStripMenuItem
        '
        Me.ArabicToGermanToolStripMenuItem.Name = "ArabicToGermanToolStripMenuItem"
        Me.ArabicToGermanToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ArabicToGermanToolStripMenuItem.Text = "Arabic To German"
        '
        'ArabicToPortugueseToolStripMenuItem
        '
        Me.ArabicToPortugueseToolStripMenuItem.Name = "ArabicToPortugueseToolStripMenuItem"
        Me.ArabicToPortugueseToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ArabicToPortugueseToolStripMenuItem.Text = "Arabic To Portuguese"
        '
        'ArabicToSpanishToolStripMenuItem
        '
        Me.ArabicToSpanishToolStripMenuItem.Name = "ArabicToSpanishToolStripMenuItem"
        Me.ArabicToSpanishToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ArabicToSpanishToolStripMenuItem.Text = "Arabic To Spanish"
        '
        'ArabicToEnglishToolStripMenuItem
        '
        Me.ArabicToEnglishToolStripMenuItem.Name = "ArabicToEnglishToolStripMenuItem"
        Me.ArabicToEnglishToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ArabicToEnglishToolStripMenuItem.Text = "Arabic To English"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripDropDownButton4
        '
        Me.ToolStripDropDownButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChineseToKoreanToolStripMenuItem, Me.ChineseToJapaneseToolStripMenuItem, Me.ChineseToVietnameseToolStripMenuItem, Me.ChineseToArabicToolStripMenuItem, Me.ChineseToRussianToolStripMenuItem, Me.ChineseToGreekToolStripMenuItem, Me.ChineseToFrenchToolStripMenuItem, Me.ChineseToItalianToolStripMenuItem, Me.ChineseToGermanToolStripMenuItem, Me.ChineseToPortugueseToolStripMenuItem, Me.ChineseToSpanishToolStripMenuItem, Me.ChineseToToolStripMenuItem})
        Me.ToolStripDropDownButton4.Image = CType(resources.GetObject("ToolStripDropDownButton4.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        Me.ToolStripDropDownButton4.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripDropDownButton4.Text = "Chinese To"
        '
        'ChineseToKoreanToolStripMenuItem
        '
        Me.ChineseToKoreanToolStripMenuItem.Name = "ChineseToKoreanToolStripMenuItem"
        Me.ChineseToKoreanToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ChineseToKoreanToolStripMenuItem.Text = "Chinese To Korean"
        '
        'ChineseToJapaneseToolStripMenuItem
        '
        Me.ChineseToJapaneseToolStripMenuItem.Name = "ChineseToJapaneseToolStripMenuItem"
        Me.ChineseToJapaneseToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ChineseToJapaneseToolStripMenuItem.Text = "Chinese To Japanese"
        '
        'ChineseToVietnameseToolStripMenuItem
        '
        Me.ChineseToVietnameseToolStripMenuItem.Name = "ChineseToVietnameseToolStripMenuItem"
        Me.ChineseToVietnameseToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ChineseToVietnameseToolStripMenuItem.Text = "Chinese To Vietnamese"
        '
        'ChineseToArabicToolStripMenuItem
        '
        Me.ChineseToArabicToolStripMenuItem.Name = "ChineseToArabicToolStripMenuItem"
        Me.ChineseToArabicToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ChineseToArabicToolStripMenuItem.Text = "Chinese To Arabic"
        '
        'ChineseToRussianToolStripMenuItem
        '
        Me.ChineseToRussianToolStripMenuItem.Name = "ChineseToRussianToolStripMenuItem"
        Me.ChineseToRussianToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ChineseToRussianToolStripMenuItem.Text = "Chinese To Russian"
        '
        'ChineseToGreekToolStripMenuItem
        '
        Me.ChineseToGreekToolStripMenuItem.Name = "ChineseToGreekToolStripMenuItem"
        Me.ChineseToGreekToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ChineseToGreekToolStripMenuItem.Text = "Chinese To Greek"
        '
        'ChineseToFrenchToolStripMenuItem
        '
        Me.ChineseToFrenchToolStripMenuItem.Name = "ChineseToFrenchToolStripMenuItem"
        Me.ChineseToFrenchToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ChineseToFrenchToolStripMenuItem.Text = "Chinese To French"
        '
        'ChineseToItalianToolStripMenuItem
        '
        Me.ChineseToItalianToolStripMenuItem.Name = "ChineseToItalianToolStripMenuItem"
        Me.ChineseToItalianToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ChineseToItalianToolStripMenuItem.Text = "Chinese To Italian"
        '
        'ChineseToGermanToolStripMenuItem
        '
        Me.ChineseToGermanToolStripMenuItem.Name = "ChineseToGermanToolStripMenuItem"
        Me.ChineseToGermanToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ChineseToGermanToolStripMenuItem.Text = "Chinese To German"
        '
        'ChineseToPortugueseToolStripMenuItem
        '
        Me.ChineseToPortugueseToolStripMenuItem.Name = "ChineseToPortugueseToolStripMenuItem"
        Me.ChineseToPortugueseToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ChineseToPortugueseToolStripMenuItem.Text = "Chinese To Portuguese"
        '
        'ChineseToSpanishToolStripMenuItem
        '
        Me.ChineseToSpanishToolStripMenuItem.Name = "ChineseToSpanishToolStripMenuItem"
        Me.ChineseToSpanishToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ChineseToSpanishToolStripMenuItem.Text = "Chinese To Spanish"
        '
        'ChineseToToolStripMenuItem
        '
        Me.ChineseToToolStripMenuItem.Name = "ChineseToToolStripMenuItem"
        Me.ChineseToToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ChineseToToolStripMenuItem.Text = "Chinese To English"
        Me.ChineseToToolStripMenuItem.ToolTipText = "Chinese To"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripDropDownButton7
        '
        Me.ToolStripDropDownButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VietnameseToKoreanToolStripMenuItem, Me.VietnameseToJaponeseToolStripMenuItem, Me.VietnameseToChineseToolStripMenuItem, Me.VietnameseToArabicToolStripMenuItem, Me.VietnameseToRussianToolStripMenuItem, Me.VietnameseToGreekToolStripMenuItem, Me.VietnameseToFrenchToolStripMenuItem, Me.VietnameseToItalianToolStripMenuItem, Me.VietnameseToGermanToolStripMenuItem, Me.VietnameseToPortugueseToolStripMenuItem, Me.VietnameseToSpanishToolStripMenuItem, Me.VietnameseToEnglishToolStripMenuItem})
        Me.ToolStripDropDownButton7.Image = CType(resources.GetObject("ToolStripDropDownButton7.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton7.Name = "ToolStripDropDownButton7"
        Me.ToolStripDropDownButton7.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripDropDownButton7.Text = "Vietnamese To"
        '
        'VietnameseToKoreanToolStripMenuItem
        '
        Me.VietnameseToKoreanToolStripMenuItem.Name = "VietnameseToKoreanToolStripMenuItem"
        Me.VietnameseToKoreanToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VietnameseToKoreanToolStripMenuItem.Text = "Vietnamese To Korean"
        '
        'VietnameseToJaponeseToolStripMenuItem
        '
        Me.VietnameseToJaponeseToolStripMenuItem.Name = "VietnameseToJaponeseToolStripMenuItem"
        Me.VietnameseToJaponeseToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VietnameseToJaponeseToolStripMenuItem.Text = "Vietnamese To Japanese"
        '
        'VietnameseToChineseToolStripMenuItem
        '
        Me.VietnameseToChineseToolStripMenuItem.Name = "VietnameseToChineseToolStripMenuItem"
        Me.VietnameseToChineseToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VietnameseToChineseToolStripMenuItem.Text = "Vietnamese To Chinese"
        '
        'VietnameseToArabicToolStripMenuItem
        '
        Me.VietnameseToArabicToolStripMenuItem.Name = "VietnameseToArabicToolStripMenuItem"
        Me.VietnameseToArabicToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VietnameseToArabicToolStripMenuItem.Text = "Vietnamese To Arabic"
        '
        'VietnameseToRussianToolStripMenuItem
        '
        Me.VietnameseToRussianToolStripMenuItem.Name = "VietnameseToRussianToolStripMenuItem"
        Me.VietnameseToRussianToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VietnameseToRussianToolStripMenuItem.Text = "Vietnamese To Russian"
        '
        'VietnameseToGreekToolStripMenuItem
        '
        Me.VietnameseToGreekToolStripMenuItem.Name = "VietnameseToGreekToolStripMenuItem"
        Me.VietnameseToGreekToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VietnameseToGreekToolStripMenuItem.Text = "Vietnamese To Greek"
        '
        'VietnameseToFrenchToolStripMenuItem
        '
        Me.VietnameseToFrenchToolStripMenuItem.Name = "VietnameseToFrenchToolStripMenuItem"
        Me.VietnameseToFrenchToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VietnameseToFrenchToolStripMenuItem.Text = "Vietnamese To French"
        '
        'VietnameseToItalianToolStripMenuItem
        '
        Me.VietnameseToItalianToolStripMenuItem.Name = "VietnameseToItalianToolStripMenuItem"
        Me.VietnameseToItalianToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VietnameseToItalianToolStripMenuItem.Text = "Vietnamese To Italian"
        '
        'VietnameseToGermanToolStripMenuItem
        '
        Me.VietnameseToGermanToolStripMenuItem.Name = "VietnameseToGermanToolStripMenuItem"
        Me.VietnameseToGermanToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VietnameseToGermanToolStripMenuItem.Text = "Vietnamese To German"
        '
        'VietnameseToPortugueseToolStripMenuItem
        '
        Me.VietnameseToPortugueseToolStripMenuItem.Name = "VietnameseToPortugueseToolStripMenuItem"
        Me.VietnameseToPortugueseToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VietnameseToPortugueseToolStripMenuItem.Text = "Vietnamese To Portuguese"
        '
        'VietnameseToSpanishToolStripMenuItem
        '
        Me.VietnameseToSpanishToolStripMenuItem.Name = "VietnameseToSpanishToolStripMenuItem"
        Me.VietnameseToSpanishToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VietnameseToSpanishToolStripMenuItem.Text = "Vietnamese To Spanish"
        '
        'VietnameseToEnglishToolStripMenuItem
        '
        Me.VietnameseToEnglishToolStripMenuItem.Name = "VietnameseToEnglishToolStripMenuItem"
        Me.VietnameseToEnglishToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VietnameseToEnglishToolStripMenuItem.Text = "Vietnamese To English"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripDropDownButton8
        '
        Me.ToolStripDropDownButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JapaneseToKoreanToolStripMenuItem, Me.JapaneseToVietnameseToolStripMenuItem, Me.JapaneseToChineseToolStripMenuItem, Me.JapaneseToArabicToolStripMenuItem, Me.JapaneseToRussianToolStripMenuItem, Me.JapaneseToGreekToolStripMenuItem, Me.JapaneseToFrenchToolStripMenuItem, Me.JapaneseToItalianToolStripMenuItem, Me.JapaneseToGermanToolStripMenuItem, Me.JapaneseToPortugueseToolStripMenuItem, Me.JapaneseToSpanishToolStripMenuItem, Me.JapaneseToToolStripMenuItem})
        Me.ToolStripDropDownButton8.Image = CType(resources.GetObject("ToolStripDropDownButton8.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton8.Name = "ToolStripDropDownButton8"
        Me.ToolStripDropDownButton8.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripDropDownButton8.Text = "Japanese To"
        Me.ToolStripDropDownButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'JapaneseToKoreanToolStripMenuItem
        '
        Me.JapaneseToKoreanToolStripMenuItem.Name = "JapaneseToKoreanToolStripMenuItem"
        Me.JapaneseToKoreanToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.JapaneseToKoreanToolStripMenuItem.Text = "Japanese To Korean"
        '
        'JapaneseToVietnameseToolStripMenuItem
        '
        Me.JapaneseToVietnameseToolStripMenuItem.Name = "JapaneseToVietnameseToolStripMenuItem"
        Me.JapaneseToVietnameseToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.JapaneseToVietnameseToolStripMenuItem.Text = "Japanese To Vietnamese"
        '
        'JapaneseToChineseToolStripMenuItem
        '
        Me.JapaneseToChineseToolStripMenuItem.Name = "JapaneseToChineseToolStripMenuItem"
        Me.JapaneseToChineseToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.JapaneseToChineseToolStripMenuItem.Text = "Japanese To Chinese"
        '
        'JapaneseToArabicToolStripMenuItem
        '
        Me.JapaneseToArabicToolStripMenuItem.Name = "JapaneseToArabicToolStripMenuItem"
        Me.JapaneseToArabicToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.JapaneseToArabicToolStripMenuItem.Text = "Japanese To Arabic"
        '
        'JapaneseToRussianToolStripMenuItem
        '
        Me.JapaneseToRussianToolStripMenuItem.Name = "JapaneseToRussianToolStripMenuItem"
        Me.JapaneseToRussianToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.JapaneseToRussianToolStripMenuItem.Text = "Japanese To Russian"
        '
        'JapaneseToGreekToolStripMenuItem
        '
        Me.JapaneseToGreekToolStripMenuItem.Name = "JapaneseToGreekToolStripMenuItem"
        Me.JapaneseToGreekToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.JapaneseToGreekToolStripMenuItem.Text = "Japanese To Greek"
        '
        'JapaneseToFrenchToolStripMenuItem
        '
        Me.JapaneseToFrenchToolStripMenuItem.Name = "JapaneseToFrenchToolStripMenuItem"
        Me.JapaneseToFrenchToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.JapaneseToFrenchToolStripMenuItem.Text = "Japanese To French"
        '
        'JapaneseToItalianToolStripMenuItem
        '
        Me.JapaneseToItalianToolStripMenuItem.Name = "JapaneseToItalianToolStripMenuItem"
        Me.JapaneseToItalianToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.JapaneseToItalianToolStripMenuItem.Text = "Japanese To Italian"
        '
        'JapaneseToGermanToolStripMenuItem
        '
        Me.JapaneseToGermanToolStripMenuItem.Name = "JapaneseToGermanToolStripMenuItem"
        Me.JapaneseToGermanToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.JapaneseToGermanToolStripMenuItem.Text = "Japanese To German"
        '
        'JapaneseToPortugueseToolStripMenuItem
        '
        Me.JapaneseToPortugueseToolStripMenuItem.Name = "JapaneseToPortugueseToolStripMenuItem"
        Me.JapaneseToPortugueseToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.JapaneseToPortugueseToolStripMenuItem.Text = "Japanese To Portuguese"
        '
        'JapaneseToSpanishToolStripMenuItem
        '
        Me.JapaneseToSpanishToolStripMenuItem.Name = "JapaneseToSpanishToolStripMenuItem"
        Me.JapaneseToSpanishToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.JapaneseToSpanishToolStripMenuItem.Text = "Japanese To Spanish"
        '
        'JapaneseToToolStripMenuItem
        '
        Me.JapaneseToToolStripMenuItem.Name = "JapaneseToToolStripMenuItem"
        Me.JapaneseToToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.JapaneseToToolStripMenuItem.Text = "Japanese To English"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripDropDownButton11
        '
        Me.ToolStripDropDownButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KoreanToJapaneseToolStripMenuItem, Me.KoreanToVietnameseToolStripMenuItem, Me.KoreanToChineseToolStripMenuItem, Me.KoreanToArabicToolStripMenuItem, Me.KoreanToRussianToolStripMenuItem, Me.KoreanToGreekToolStripMenuItem, Me.KoreanToolStripMenuItem, Me.KoreanToItalianToolStripMenuItem, Me.KoreanToGermanToolStripMenuItem, Me.KoreanToPortugueseToolStripMenuItem, Me.KoreanToSpanishToolStripMenuItem, Me.KoreanToEnglishToolStripMenuItem})
        Me.ToolStripDropDownButton11.Image = CType(resources.GetObject("ToolStripDropDownButton11.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton11.Name = "ToolStripDropDownButton11"
        Me.ToolStripDropDownButton11.Size = New System.Drawing.Size(45, 36)
        Me.ToolStripDropDownButton11.Text = "Korean To"
        '
        'KoreanToJapaneseToolStripMenuItem
        '
        Me.KoreanToJapaneseToolStripMenuItem.Name = "KoreanToJapaneseToolStripMenuItem"
        Me.KoreanToJapaneseToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.KoreanToJapaneseToolStripMenuItem.Text = "Korean To Japanese"
        '
        'KoreanToVietnameseToolStripMenuItem
        '
        Me.KoreanToVietnameseToolStripMenuItem.Name = "KoreanToVietnameseToolStripMenuItem"
        Me.KoreanToVietnameseToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.KoreanToVietnameseToolStripMenuItem.Text = "Korean To Vietnamese"
        '
        'KoreanToChineseToolStripMenuItem
        '
        Me.KoreanToChineseToolStripMenuItem.Name = "KoreanToChineseToolStripMenuItem"
        Me.KoreanToChineseToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.KoreanToChineseToolStripMenuItem.Text = "Korean To Chinese"
        '
        'KoreanToArabicToolStripMenuItem
        '
        Me.KoreanToArabicToolStripMenuItem.Name = "KoreanToArabicToolStripMenuItem"
        Me.KoreanToArabicToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.KoreanToArabicToolStripMenuItem.Text = "Korean To Arabic"
        '
        'KoreanToRussianToolStripMenuItem
        '
        Me.KoreanToRussianToolStripMenuItem.Name = "KoreanToRussianToolStripMenuItem"
        Me.KoreanToRussianToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.KoreanToRussianToolStripMenuItem.Text = "Korean To Russian"
        '
        'KoreanToGreekToolStripMenuItem
        '
        Me.KoreanToGreekToolStripMenuItem.Name = "KoreanToGreekToolStripMenuItem"
        Me.KoreanToGreekToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.KoreanToGreekToolStripMenuItem.Text = "Korean To Greek"
        '
        'KoreanToolStripMenuItem
        '
        Me.KoreanToolStripMenuItem.Name = "KoreanToolStripMenuItem"
        Me.KoreanToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.KoreanToolStripMenuItem.Text = "Korean  To French"
        '
        'KoreanToItalianToolStripMenuItem
        '
        Me.KoreanToItalianToolStripMenuItem.Name = "KoreanToItalianToolStripMenuItem"
        Me.KoreanToItalianToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.KoreanToItalianToolStripMenuItem.Text = "Korean To Italian"
        '
        'KoreanToGermanToolStripMenuItem
        '
        Me.KoreanToGermanToolStripMenuItem.Name = "KoreanToGermanToolStripMenuItem"
        Me.KoreanToGermanToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.KoreanToGermanToolStripMenuItem.Text = "Korean To German"
        '
        'KoreanToPortugueseToolStripMenuItem
        '
        Me.KoreanToPortugueseToolStripMenuItem.Name = "KoreanToPortugueseToolStripMenuItem"
        Me.KoreanToPortugueseToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.KoreanToPortugueseToolStripMenuItem.Text = "Korean To Portuguese"
        '
        'KoreanToSpanishToolStripMenuItem
        '
        Me.KoreanToSpanishToolStripMenuItem.Name = "KoreanToSpanishToolStripMenuItem"
        Me.KoreanToSpanishToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.KoreanToSpanishToolStripMenuItem.Text = "Korean To Spanish"
        '
        'KoreanToEnglishToolStripMenuItem
        '
        Me.KoreanToEnglishToolStripMenuItem.Name = "KoreanToEnglishToolStripMenuItem"
        Me.KoreanToEnglishToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.KoreanToEnglishToolStripMenuItem.Text = "Korean To English"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(70, 36)
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 169)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(860, 219)
        Me.WebBrowser1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Enter the Text :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(0, 153)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Translate To :"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Translate Board"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestoreToolStripMenuItem, Me.HideToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(114, 70)
        '
        'RestoreToolStripMenuItem
        '
        Me.RestoreToolStripMenuItem.Name = "RestoreToolStripMenuItem"
        Me.RestoreToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.RestoreToolStripMenuItem.Text = "Restore"
        '
        'HideToolStripMenuItem
        '
        Me.HideToolStripMenuItem.Name = "HideToolStripMenuItem"
        Me.HideToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.HideToolStripMenuItem.Text = "Hide"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Translate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(865, 436)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "Translate"
        Me.Text = "Translate Board"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
