Partial Class Translate
    Inherits System.Windows.Forms.Form

    Friend WithEvents GermanToPortugueseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanToSpanishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanToEnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToJapaneseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToVietnameseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToChineseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToRussianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToFrenchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToGermanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToPortugueseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToSpanishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToEnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToSpanishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToEnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToJapaneseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToVietnameseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToChineseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToRussianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToItalianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToGermanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RussianToJapaneseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RussianToVietnameseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RussianToChineseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RussianToFrenchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RussianToItalianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RussianToGermanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RussianToPortugueseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RussianToSpanishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RussianToEnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToJapaneseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToVietnameseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToRussianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToFrenchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToItalianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToGermanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToPortugueseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToSpanishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VietnameseToJaponeseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VietnameseToChineseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
