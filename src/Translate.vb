' Declares the designer-managed part of a Windows Forms window, holding its controls as fields: a
' text box, a web browser, two labels, a tool strip with numbered drop-down buttons, menu items
' named for source-to-target language pairs, a progress bar, and a tray icon with a context menu.
' Each control field is declared WithEvents, so methods in this partial class can respond to its
' events through Handles clauses. Four integer fields at the end hold size values for the rest of
' the class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Translate
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The drop-down buttons and the progress bar below are tool strip items, which appear on
    ''' screen only when placed in a ToolStrip such as this one.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' Despite its name this is a ToolStripDropDownButton, so it has no split-button members such
    ''' as ButtonClick, and a click opens its drop-down.
    ''' </summary>
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripDropDownButton
    ''' <summary>
    ''' The language pair exists only in the field name. Which button shows an item, and what
    ''' selecting it does, is set where the item is added and where a handler names this field.
    ''' </summary>
    Friend WithEvents EnglishToPortugueseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToSpanishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToVietnameseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToRussianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToJapaneseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToItalianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToFrenchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToGermanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToChineseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These buttons are numbered rather than named by language, so the menu items each one opens
    ''' are found only through its DropDownItems collection.
    ''' </summary>
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SpanishToEnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton5 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton6 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton7 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton8 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SpanishToPortugueseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishToGermanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishToItalianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishToJapaneseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishToRussianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishToFrenchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpanishToVietnameseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseToEnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseToSpanishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseToChineseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseToFrenchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseToGermanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseToItalianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This is a separate field from the Portuguese-to-Italian item above, so it needs its own
    ''' Handles clause to respond to clicks.
    ''' </summary>
    Friend WithEvents PortugueseToItalianToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseToRussianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton9 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PortugueseToVietnameseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanToJapaneseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanToVietnameseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanToChineseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanToRussianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanToFrenchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanToItalianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JapaneseToArabicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KoreanToArabicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicToKoreanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicToJapaneseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicToVietnameseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArabicToChineseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreekToArabicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A NotifyIcon shows in the notification area independently of the form's own visibility.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    ''' <summary>
    ''' These three items are named for tray actions. Like the language items, they do nothing until
    ''' a handler names them.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' As a ToolStripItem this bar is drawn inside a tool strip, not directly on the form.
    ''' </summary>
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar

    ''' <summary>
    ''' These Integer fields start at zero and keep that value until some code in the class assigns
    ''' them, so any arithmetic that runs earlier sees zero.
    ''' </summary>
    Private myXSize As Integer
    Private myYSize As Integer
    Private deskXSize As Integer
    Private deskYSize As Integer
End Class
