' Turns the form into a front end for the Google Translate web page shown in WebBrowser1. Each
' language menu item's Click handler builds an address from a fixed source and target language
' fragment followed by TextBox1's text, then navigates the browser there. The browser's Navigating
' event fills ToolStripProgressBar1 in timed steps and DocumentCompleted empties it again, so the
' bar is the only link between those two events. NotifyIcon1's double-click and the Restore and
' Hide menu items share one pair of show and hide sequences that move the form between a hidden
' minimized state and a shown normal one. LocationChanged snaps the form to the primary screen's
' working-area edges.
Partial Public Class Translate
    Inherits System.Windows.Forms.Form

    Private Sub JapaneseToKoreanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseToKoreanToolStripMenuItem.Click
        ' Every language handler has this shape: after the hash comes the source code, a pipe, the
        ' target code, another pipe, then TextBox1.Text concatenated as it stands. The text is
        ' read at click time, so an empty box still navigates with just the two codes.
        WebBrowser1.Navigate("http://translate.google.com/#ja|ko|" + TextBox1.Text)

    End Sub

    Private Sub GreekToEnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekToEnglishToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#el|en|" + TextBox1.Text)
    End Sub

    Private Sub GreekToSpanishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekToSpanishToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#el|es|" + TextBox1.Text)

    End Sub

    Private Sub GreekToPortugueseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekToPortugueseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#el|pt|" + TextBox1.Text)

    End Sub

    Private Sub GreekToGermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekToGermanToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#el|de|" + TextBox1.Text)

    End Sub

    ''' <summary>
    ''' The handler and menu item are spelled GreekTItalian. The Handles clause must match the
    ''' declared item name exactly, so renaming only one side stops the class from compiling.
    ''' </summary>
    Private Sub GreekTItalianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekTItalianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#el|it|" + TextBox1.Text)

    End Sub

    Private Sub GreekToFrenchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekToFrenchToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#el|fr|" + TextBox1.Text)

    End Sub

    Private Sub GreekToRussianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekToRussianToolStripMenuItem.Click

        WebBrowser1.Navigate("http://translate.google.com/#el|ru|" + TextBox1.Text)
    End Sub

    Private Sub GreekToChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekToChineseToolStripMenuItem.Click
        ' zh-CN is the only code in these handlers with a region suffix, and it is used in this
        ' exact form wherever Chinese is the source or the target.
        WebBrowser1.Navigate("http://translate.google.com/#el|zh-CN|" + TextBox1.Text)
    End Sub

    Private Sub GreekToVietnameseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekToVietnameseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#el|vi|" + TextBox1.Text)
    End Sub
    Private Sub GreekToJapaneseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekToJapaneseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#el|ja|" + TextBox1.Text)
    End Sub
    Private Sub GreekToKoreanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekToKoreanToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#el|ko|" + TextBox1.Text)

    End Sub

    ''' <summary>
    ''' The Korean-source group varies only the second code. Its French entry is handled under a
    ''' different item name further down.
    ''' </summary>
    Private Sub KoreanToEnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KoreanToEnglishToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ko|en|" + TextBox1.Text)

    End Sub

    Private Sub KoreanToSpanishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KoreanToSpanishToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ko|es|" + TextBox1.Text)

    End Sub

    Private Sub KoreanToPortugueseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KoreanToPortugueseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ko|pt|" + TextBox1.Text)

    End Sub

    Private Sub KoreanToGermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KoreanToGermanToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ko|de|" + TextBox1.Text)
    End Sub

    Private Sub KoreanToItalianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KoreanToItalianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ko|it|" + TextBox1.Text)
    End Sub
    ''' <summary>
    ''' Despite the name KoreanToolStripMenuItem, this handler sends the ko to fr pair, so this item
    ''' is the Korean-to-French entry. Find it by its Handles clause, not by its name.
    ''' </summary>
    Private Sub KoreanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KoreanToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ko|fr|" + TextBox1.Text)

    End Sub

    Private Sub KoreanToGreekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KoreanToGreekToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ko|el|" + TextBox1.Text)

    End Sub

    Private Sub KoreanToRussianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KoreanToRussianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ko|ru|" + TextBox1.Text)

    End Sub

    Private Sub KoreanToChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KoreanToChineseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ko|zh-CN|" + TextBox1.Text)

    End Sub

    Private Sub KoreanToVietnameseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KoreanToVietnameseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ko|vi|" + TextBox1.Text)
    End Sub

    Private Sub KoreanToJapaneseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KoreanToJapaneseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ko|ja|" + TextBox1.Text)

    End Sub

    ''' <summary>
    ''' The Arabic-target handlers start here, one per source language. Each differs only in the
    ''' first code of the fragment.
    ''' </summary>
    Private Sub EnglishToArabicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToArabicToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#en|ar|" + TextBox1.Text)

    End Sub

    Private Sub SpanishToArabicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpanishToArabicToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#es|ar|" + TextBox1.Text)

    End Sub

    Private Sub PortugueseToArabicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToArabicToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#pt|ar|" + TextBox1.Text)

    End Sub

    Private Sub GermanToArabicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanToArabicToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#de|ar|" + TextBox1.Text)

    End Sub

    Private Sub ItalianToArabicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianToArabicToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#it|ar|" + TextBox1.Text)

    End Sub

    Private Sub FrenchToArabicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToArabicToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#fr|ar|" + TextBox1.Text)

    End Sub

    Private Sub GreekToArabicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekToArabicToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#el|ar|" + TextBox1.Text)

    End Sub

    Private Sub RussianToArabicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RussianToArabicToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ru|ar|" + TextBox1.Text)

    End Sub

    Private Sub ChineseToArabicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToArabicToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#zh-CN|ar|" + TextBox1.Text)

    End Sub

    Private Sub VietnameseToArabicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VietnameseToArabicToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#vi|ar|" + TextBox1.Text)

    End Sub

    Private Sub JapaneseToArabicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseToArabicToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ja|ar|" + TextBox1.Text)

    End Sub

    Private Sub KoreanToArabicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KoreanToArabicToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ko|ar|" + TextBox1.Text)

    End Sub

    ''' <summary>
    ''' The reverse set keeps ar as the source and varies only the target code, matching the target
    ''' list used by the other source groups.
    ''' </summary>
    Private Sub ArabicToEnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArabicToEnglishToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ar|en|" + TextBox1.Text)

    End Sub

    Private Sub ArabicToSpanishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArabicToSpanishToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ar|es|" + TextBox1.Text)

    End Sub

    Private Sub ArabicToPortugueseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArabicToPortugueseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ar|pt|" + TextBox1.Text)

    End Sub


    Private Sub ArabicToGermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArabicToGermanToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ar|de|" + TextBox1.Text)
    End Sub

    Private Sub ArabicToItalianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArabicToItalianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ar|it|" + TextBox1.Text)
    End Sub

    Private Sub ArabicToFrenchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArabicToFrenchToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ar|fr|" + TextBox1.Text)
    End Sub
    Private Sub ArabicToGreekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArabicToGreekToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ar|el|" + TextBox1.Text)
    End Sub

    Private Sub ArabicToRussianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArabicToRussianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ar|ru|" + TextBox1.Text)
    End Sub

    Private Sub ArabicToChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArabicToChineseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ar|zh-CN|" + TextBox1.Text)

    End Sub

    Private Sub ArabicToVietnameseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArabicToVietnameseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ar|vi|" + TextBox1.Text)

    End Sub

    Private Sub ArabicToJapaneseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArabicToJapaneseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ar|ja|" + TextBox1.Text)

    End Sub

    Private Sub ArabicToKoreanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArabicToKoreanToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ar|ko|" + TextBox1.Text)

    End Sub

    Private Sub ToolStripProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripProgressBar1.Click

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        ' Resetting to 0 marks the end of loading. Navigating leaves the bar at its maximum of 50,
        ' so the bar stays full from the end of that loop until this event arrives.
        With ToolStripProgressBar1
            .Value = 0
        End With
    End Sub

    Private Sub WebBrowser1_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        Dim i As Integer

        ' The range is set before any Value is written because the progress bar throws an
        ' exception for values outside Minimum to Maximum. With 0 to 50, every value the loop
        ' writes is valid.
        With ToolStripProgressBar1
            .Minimum = 0
            .Maximum = 50
            .Step = 5
        End With

        ' The loop writes 0, 5, up to 50, which is eleven values, with a 35 ms Sleep after each.
        ' The handler therefore holds the UI thread for about 385 ms on every navigation,
        ' including links followed inside the page and not only menu clicks.
        For i = 0 To 50 Step 5
            ToolStripProgressBar1.Value = i
            System.Threading.Thread.Sleep(35)
        Next

    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick

        ' The tray double-click is a toggle. A minimized form is shown and restored. Any other
        ' state, Maximized included, becomes minimized and hidden.
        If Me.WindowState = FormWindowState.Minimized Then
            ' Show is called on both sides of the state change, the same sequence as
            ' RestoreToolStripMenuItem_Click. Keep the two in step if either one changes.
            Me.Show()
            Me.WindowState = FormWindowState.Normal
            Me.Show()
        Else
            ' Minimizing before Hide leaves WindowState at Minimized. That is what sends the next
            ' double-click into the restore branch. Hide also removes the taskbar button, leaving
            ' the tray icon as the way back.
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        ' Close raises FormClosing, where the close can still be cancelled, and then FormClosed.
        Me.Close()

    End Sub

    Private Sub RestoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreToolStripMenuItem.Click
        Me.Show()
        ' This applies the restore sequence unconditionally, so choosing Restore on a form that is
        ' already normal just shows it again.
        Me.WindowState = FormWindowState.Normal
        Me.Show()
    End Sub

    Private Sub HideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideToolStripMenuItem.Click
        ' This mirrors the hide branch of the tray double-click and leaves the form in the state
        ' that branch's test looks for.
        Me.WindowState = FormWindowState.Minimized
        Me.Hide()
    End Sub

    Private Sub Form1_LocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.LocationChanged

        ' The right and bottom edges are screen coordinates, and they are compared with the
        ' working-area size, which excludes the taskbar. These four values are overwritten on
        ' every move.
        myXSize = Me.Left + Me.Width
        deskXSize = Screen.PrimaryScreen.WorkingArea.Width
        myYSize = Me.Top + Me.Height
        deskYSize = Screen.PrimaryScreen.WorkingArea.Height

        ' Snap horizontal
        If myXSize >= deskXSize - 10 And myXSize < deskXSize Then
            ' A right edge up to 10 pixels short of the working-area width snaps flush. For
            ' example, with a width of 1920 and a form width of 800, Left 1115 gives an edge of
            ' 1915, which lies in 1910 to 1919, so Left becomes 1120. The strict less-than matters
            ' because setting Left raises LocationChanged again; on that pass the edge equals
            ' 1920, the test fails, and the recursion stops.
            Me.Left = Screen.PrimaryScreen.WorkingArea.Width - Me.Width
        End If
        ' A Left from 1 to 10 snaps to 0, so 7 becomes 0. Zero or negative values are left alone,
        ' so the nested LocationChanged raised by this assignment changes nothing.
        If Me.Left <= 10 And Me.Left > 0 Then Me.Left = 0

        ' Snap vertical
        If myYSize >= deskYSize - 10 And myYSize < deskYSize Then
            ' The same rule applies vertically. With a working height of 1040 and a form height of
            ' 600, Top 435 puts the bottom at 1035, inside 1030 to 1039, so Top becomes 440, and
            ' the re-raised event then sees the bottom exactly at 1040 and stops.
            Me.Top = Screen.PrimaryScreen.WorkingArea.Height - Me.Height
        End If
        ' A Top from 1 to 10 snaps to 0. Because the lower bound is strict, the re-raised event
        ' with Top at 0 makes no further change.
        If Me.Top <= 10 And Me.Top > 0 Then Me.Top = 0
    End Sub

End Class
