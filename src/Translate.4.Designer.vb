Partial Class Translate
    Inherits System.Windows.Forms.Form

    Friend WithEvents SpanishToKoreanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishToGreekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseToKoreanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseToGreekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanToKoreanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanToGreekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToKoreanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToGreekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToKoreanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToGreekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KoreanToJapaneseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KoreanToVietnameseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KoreanToChineseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KoreanToRussianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KoreanToGreekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RussianToKoreanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RussianToGreekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToKoreanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToGreekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VietnameseToKoreanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VietnameseToGreekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JapaneseToKoreanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JapaneseToGreekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton12 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnglishToArabicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishToArabicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseToArabicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanToArabicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToArabicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToArabicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RussianToArabicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicToRussianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicToGreekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicToFrenchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicToItalianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicToGermanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicToPortugueseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicToSpanishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicToEnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToArabicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VietnameseToArabicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
