Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports System.Management



Partial Public Class Translate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens a Google Translate page in the embedded WebBrowser1 for the text typed in TextBox1,
    ''' using one fixed language pair per menu item. Each menu handler builds the same kind of
    ''' address: a constant base, then a fragment holding the source code, a bar, the target code, a
    ''' bar and the current text, which it passes to WebBrowser1.Navigate. Among the ten languages
    ''' used as sources (en, es, pt, de, it, fr, ru, zh-CN, vi, ja), every ordered pair of two
    ''' different ones has exactly one handler, and Greek and Korean appear only as targets. The
    ''' handlers keep no state of their own; they read TextBox1 and drive WebBrowser1, so they can
    ''' fire in any order and each click replaces the page shown.
    ''' </summary>
    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        ' Any click in the box erases its contents, including a click meant only to move the
        ' caret, so the user must click first and type afterwards. Each menu handler reads the
        ' text at the moment it runs, so clearing the box does not change a page already opened in
        ' WebBrowser1.
        TextBox1.Text = String.Empty
    End Sub





    ''' <summary>
    ''' The English-source block starts here, and each method in it writes en before the first bar.
    ''' </summary>
    Private Sub EnglishToPortugueseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToPortugueseToolStripMenuItem.Click
        ' The language pair and the text follow the '#', so they form the fragment of the address.
        ' Under the URL standard a browser does not send the fragment in its request, so only the
        ' loaded page, not the server request, sees en|pt and the text. With TextBox1 holding
        ' 'good morning', the fragment built here is #en|pt|good morning.
        WebBrowser1.Navigate("http://translate.google.com/#en|pt|" + TextBox1.Text)
    End Sub
    Private Sub EnglishToSpanishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToSpanishToolStripMenuItem.Click
        ' The + here joins two Strings, so the text is appended exactly as typed. An empty box,
        ' for example right after the click that clears it, leaves the fragment as #en|es| with
        ' nothing after the second bar.
        WebBrowser1.Navigate("http://translate.google.com/#en|es|" + TextBox1.Text)
    End Sub
    Private Sub EnglishToChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToChineseToolStripMenuItem.Click
        ' Chinese is sent as the region-qualified tag zh-CN rather than a bare two-letter code.
        ' Every Chinese pair in this file uses the same form, both as source and as target.
        WebBrowser1.Navigate("http://translate.google.com/#en|zh-CN|" + TextBox1.Text)
    End Sub
    Private Sub EnglishToGermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToGermanToolStripMenuItem.Click
        ' Neither sender nor e is read, so the pair comes only from the literal in this line.
        ' Adding a second menu item to this method's Handles clause would make both items send
        ' en|de.
        WebBrowser1.Navigate("http://translate.google.com/#en|de|" + TextBox1.Text)
    End Sub
    Private Sub EnglishToFrenchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToFrenchToolStripMenuItem.Click
        ' Each literal ends in a bar and the text goes right after it, so the text is always the
        ' third bar-separated field of the fragment, after the source and the target.
        WebBrowser1.Navigate("http://translate.google.com/#en|fr|" + TextBox1.Text)
    End Sub
    Private Sub EnglishToItalianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToItalianToolStripMenuItem.Click
        ' Example: with 'thank you' in TextBox1, WebBrowser1 is sent to the base address followed
        ' by #en|it|thank you.
        WebBrowser1.Navigate("http://translate.google.com/#en|it|" + TextBox1.Text)
    End Sub
    Private Sub EnglishToJapaneseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToJapaneseToolStripMenuItem.Click
        ' Japanese is sent as ja and Vietnamese (below) as vi. These same codes are used wherever
        ' those languages are the source.
        WebBrowser1.Navigate("http://translate.google.com/#en|ja|" + TextBox1.Text)
    End Sub
    Private Sub EnglishToRussianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToRussianToolStripMenuItem.Click
        ' The class keeps no record of earlier requests. Each click just points WebBrowser1 at a
        ' new address, which replaces whatever it was showing.
        WebBrowser1.Navigate("http://translate.google.com/#en|ru|" + TextBox1.Text)
    End Sub
    Private Sub EnglishToVietnameseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToVietnameseToolStripMenuItem.Click
        ' This ends the English block's nine pairs among the core languages. English to Greek and
        ' English to Korean are near the end of the file, grouped with the other Greek and Korean
        ' targets.
        WebBrowser1.Navigate("http://translate.google.com/#en|vi|" + TextBox1.Text)
    End Sub
    Private Sub SpanishToEnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpanishToEnglishToolStripMenuItem.Click
        ' From here on the source code changes to es. The address still puts the source first and
        ' the target second, so swapping the two codes reverses the direction of translation.
        WebBrowser1.Navigate("http://translate.google.com/#es|en|" + TextBox1.Text)
    End Sub
    Private Sub SpanishToPortugueseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpanishToPortugueseToolStripMenuItem.Click
        ' The Handles clause is what ties this method to the item's Click event. It must name a
        ' WithEvents field of the form, so renaming the menu item means renaming it here as well.
        WebBrowser1.Navigate("http://translate.google.com/#es|pt|" + TextBox1.Text)
    End Sub
    Private Sub SpanishToToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpanishToToolStripMenuItem.Click
        ' This item's name has no target language, but the pair it sends is es|zh-CN, Spanish to
        ' Chinese.
        WebBrowser1.Navigate("http://translate.google.com/#es|zh-CN|" + TextBox1.Text)
    End Sub
    Private Sub SpanishToGermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpanishToGermanToolStripMenuItem.Click
        ' The handlers in each source block are ordered differently from block to block, so look a
        ' pair up by the two codes in its literal, not by its position.
        WebBrowser1.Navigate("http://translate.google.com/#es|de|" + TextBox1.Text)
    End Sub
    Private Sub SpanishToItalianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpanishToItalianToolStripMenuItem.Click
        ' Characters outside ASCII go into the string as typed: the Spanish text 'buenos días'
        ' gives the fragment #es|it|buenos días.
        WebBrowser1.Navigate("http://translate.google.com/#es|it|" + TextBox1.Text)
    End Sub
    Private Sub SpanishToJapaneseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpanishToJapaneseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#es|ja|" + TextBox1.Text)
    End Sub
    Private Sub SpanishToRussianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpanishToRussianToolStripMenuItem.Click
        ' Source and target are fixed in the literal. Nothing reads the user's locale or inspects
        ' the text to choose them, so the user has to pick the item that matches the language
        ' typed.
        WebBrowser1.Navigate("http://translate.google.com/#es|ru|" + TextBox1.Text)
    End Sub
    Private Sub SpanishToFrenchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpanishToFrenchToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#es|fr|" + TextBox1.Text)
    End Sub
    Private Sub SpanishToVietnameseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpanishToVietnameseToolStripMenuItem.Click
        ' This closes the Spanish block's nine core pairs; es|el and es|ko are handled further
        ' down.
        WebBrowser1.Navigate("http://translate.google.com/#es|vi|" + TextBox1.Text)
    End Sub
    Private Sub PortugueseToEnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToEnglishToolStripMenuItem.Click
        ' Portuguese-source pairs start here. Each menu item hard-codes exactly one pair, so
        ' adding a language means adding one item and one handler per partner language, each with
        ' the codes in the same order.
        WebBrowser1.Navigate("http://translate.google.com/#pt|en|" + TextBox1.Text)
    End Sub
    Private Sub PortugueseToSpanishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToSpanishToolStripMenuItem.Click
        ' Reversing a pair only swaps the two codes. This handler sends pt|es, while the Spanish
        ' block's Portuguese handler sends es|pt, and both put the text in the same slot after
        ' them.
        WebBrowser1.Navigate("http://translate.google.com/#pt|es|" + TextBox1.Text)
    End Sub
    Private Sub PortugueseToChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToChineseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#pt|zh-CN|" + TextBox1.Text)
    End Sub
    Private Sub PortugueseToFrenchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToFrenchToolStripMenuItem.Click
        ' Every handler names TextBox1 and WebBrowser1 directly rather than going through a shared
        ' helper, so renaming either control means editing each method in this file.
        WebBrowser1.Navigate("http://translate.google.com/#pt|fr|" + TextBox1.Text)
    End Sub
    Private Sub PortugueseToGermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToGermanToolStripMenuItem.Click
        ' Example: with 'obrigado' in the box, this navigates to the base address plus
        ' #pt|de|obrigado.
        WebBrowser1.Navigate("http://translate.google.com/#pt|de|" + TextBox1.Text)
    End Sub
    Private Sub PortugueseToItalianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToItalianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#pt|it|" + TextBox1.Text)
    End Sub
    Private Sub PortugueseToItalianToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToItalianToolStripMenuItem1.Click
        ' The pair sent here is pt|ja, Portuguese to Japanese, whatever the item's name says. The
        ' Portuguese to Italian pair (pt|it) is sent by the handler above.
        WebBrowser1.Navigate("http://translate.google.com/#pt|ja|" + TextBox1.Text)
    End Sub
    Private Sub PortugueseToRussianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToRussianToolStripMenuItem.Click
        ' Russian is written ru wherever it appears, both as a target here and as the source in
        ' its own block further down.
        WebBrowser1.Navigate("http://translate.google.com/#pt|ru|" + TextBox1.Text)
    End Sub
    Private Sub PortugueseToVietnameseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToVietnameseToolStripMenuItem.Click
        ' This closes the Portuguese block's core pairs; Portuguese to Greek and Portuguese to
        ' Korean come later in the file.
        WebBrowser1.Navigate("http://translate.google.com/#pt|vi|" + TextBox1.Text)
    End Sub
    Private Sub GermanToEnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanToEnglishToolStripMenuItem.Click
        ' German-source pairs start here, all with de before the first bar. The block lists nine
        ' core targets, and de|el and de|ko appear later.
        WebBrowser1.Navigate("http://translate.google.com/#de|en|" + TextBox1.Text)
    End Sub
    Private Sub GermanToSpanishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanToSpanishToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#de|es|" + TextBox1.Text)
    End Sub
    Private Sub GermanToPortugueseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanToPortugueseToolStripMenuItem.Click
        ' A pair and its reverse use identical spellings. This handler sends de|pt and the
        ' Portuguese block sends pt|de, so both connect the same two languages in opposite
        ' directions.
        WebBrowser1.Navigate("http://translate.google.com/#de|pt|" + TextBox1.Text)
    End Sub
    Private Sub GermanToItalianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanToItalianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#de|it|" + TextBox1.Text)
    End Sub
    Private Sub GermanToFrenchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanToFrenchToolStripMenuItem.Click
        ' Each target code is spelled exactly as in the other blocks, for example zh-CN in the
        ' Chinese handler below, so a language is named the same way in every address.
        WebBrowser1.Navigate("http://translate.google.com/#de|fr|" + TextBox1.Text)
    End Sub
    Private Sub GermanToRussianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanToRussianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#de|ru|" + TextBox1.Text)
    End Sub
    Private Sub GermanToChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanToChineseToolStripMenuItem.Click
        ' Example: 'Guten Tag' in the box gives the fragment #de|zh-CN|Guten Tag, with the
        ' hyphenated Chinese tag kept whole between the two bars.
        WebBrowser1.Navigate("http://translate.google.com/#de|zh-CN|" + TextBox1.Text)
    End Sub
    Private Sub GermanToVietnameseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanToVietnameseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#de|vi|" + TextBox1.Text)
    End Sub
    Private Sub GermanToJapaneseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanToJapaneseToolStripMenuItem.Click
        ' This is the last German core pair. Like the others, it navigates whether or not TextBox1
        ' holds any text.
        WebBrowser1.Navigate("http://translate.google.com/#de|ja|" + TextBox1.Text)
    End Sub
    ''' <summary>
    ''' This handler has no Handles clause and an empty body, so clicking a button does nothing
    ''' through this method unless it is attached elsewhere.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shell returns the ID of the rundll32 process it starts, and this method discards it. Unlike
    ''' the menu handlers, it reads no control and sends no text.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This opens the shop page through the shell's default URL handler, in the user's own
        ' browser rather than in WebBrowser1. Shell returns without waiting for that browser, and
        ' AppWinStyle.MaximizedFocus asks for a maximized, focused window.
        Shell("rundll32.exe url.dll,FileProtocolHandler http://vendor.example/shop_en.html", AppWinStyle.MaximizedFocus)

    End Sub


    Private Sub ItalianToEnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianToEnglishToolStripMenuItem.Click
        ' Italian-source pairs. These follow the same pattern as the blocks above: it first, then
        ' the target, then the text.
        WebBrowser1.Navigate("http://translate.google.com/#it|en|" + TextBox1.Text)
    End Sub
    ''' <summary>
    ''' Example: 'buongiorno' produces #it|es|buongiorno, appended to the same fixed base address
    ''' that every other handler uses.
    ''' </summary>
    Private Sub ItalianToSpanishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianToSpanishToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#it|es|" + TextBox1.Text)
    End Sub
    Private Sub ItalianToPortugueseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianToPortugueseToolStripMenuItem.Click
        ' Italian to Portuguese is the reverse of the Portuguese block's pt|it handler, and both
        ' keep the source code in the first slot.
        WebBrowser1.Navigate("http://translate.google.com/#it|pt|" + TextBox1.Text)
    End Sub
    Private Sub ItalianToGermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianToGermanToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#it|de|" + TextBox1.Text)
    End Sub
    Private Sub ItalianToFrenchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianToFrenchToolStripMenuItem.Click
        ' Example: 'grazie' gives #it|fr|grazie.
        WebBrowser1.Navigate("http://translate.google.com/#it|fr|" + TextBox1.Text)
    End Sub
    Private Sub ItalianToRussianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianToRussianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#it|ru|" + TextBox1.Text)
    End Sub
    Private Sub ItalianToChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianToChineseToolStripMenuItem.Click
        ' Chinese as a target keeps the region part after its hyphen. Writing zh alone here would
        ' make this the only Chinese pair not written as zh-CN.
        WebBrowser1.Navigate("http://translate.google.com/#it|zh-CN|" + TextBox1.Text)
    End Sub
    Private Sub ItalianToVietnameseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianToVietnameseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#it|vi|" + TextBox1.Text)
    End Sub
    Private Sub ItalianToJapaneseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianToJapaneseToolStripMenuItem.Click
        ' The Italian block's nine core targets end here with Japanese; Italian to Greek and
        ' Italian to Korean are handled further down.
        WebBrowser1.Navigate("http://translate.google.com/#it|ja|" + TextBox1.Text)
    End Sub
    Private Sub FrenchToEnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToEnglishToolStripMenuItem.Click
        ' French-source pairs begin here, and each one writes fr before the first bar.
        WebBrowser1.Navigate("http://translate.google.com/#fr|en|" + TextBox1.Text)
    End Sub
    Private Sub FrenchToSpanishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToSpanishToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#fr|es|" + TextBox1.Text)
    End Sub
    Private Sub FrenchToToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToToolStripMenuItem.Click
        ' This item's name has no target language, but the pair it sends is fr|pt, French to
        ' Portuguese.
        WebBrowser1.Navigate("http://translate.google.com/#fr|pt|" + TextBox1.Text)
    End Sub
    Private Sub FrenchToGermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToGermanToolStripMenuItem.Click
        ' Example: 'bonjour' produces #fr|de|bonjour.
        WebBrowser1.Navigate("http://translate.google.com/#fr|de|" + TextBox1.Text)
    End Sub
    Private Sub FrenchToItalianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToItalianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#fr|it|" + TextBox1.Text)
    End Sub
    Private Sub FrenchToRussianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToRussianToolStripMenuItem.Click
        ' Only the fragment differs between these handlers. The scheme, host and path before the
        ' '#' are the same in every call in this file.
        WebBrowser1.Navigate("http://translate.google.com/#fr|ru|" + TextBox1.Text)
    End Sub
    Private Sub FrenchToChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToChineseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#fr|zh-CN|" + TextBox1.Text)
    End Sub
    Private Sub FrenchToVietnameseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToVietnameseToolStripMenuItem.Click
        ' Text with spaces keeps them: 'merci beaucoup' is appended as is, giving #fr|vi|merci
        ' beaucoup.
        WebBrowser1.Navigate("http://translate.google.com/#fr|vi|" + TextBox1.Text)
    End Sub
    Private Sub FrenchToJapaneseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToJapaneseToolStripMenuItem.Click
        ' This is the last French core pair; fr|el and fr|ko appear later.
        WebBrowser1.Navigate("http://translate.google.com/#fr|ja|" + TextBox1.Text)
    End Sub
    Private Sub RussianToEnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RussianToEnglishToolStripMenuItem.Click
        ' Russian-source pairs use ru in the first slot. The text slot is still filled from
        ' TextBox1 at click time.
        WebBrowser1.Navigate("http://translate.google.com/#ru|en|" + TextBox1.Text)
    End Sub
    Private Sub RussianToSpanishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RussianToSpanishToolStripMenuItem.Click
        ' Example: Cyrillic text such as 'спасибо' is placed after the bars unchanged, giving
        ' #ru|es|спасибо.
        WebBrowser1.Navigate("http://translate.google.com/#ru|es|" + TextBox1.Text)
    End Sub
    Private Sub RussianToPortugueseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RussianToPortugueseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ru|pt|" + TextBox1.Text)
    End Sub
    Private Sub RussianToGermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RussianToGermanToolStripMenuItem.Click
        ' ru|de is the reverse of the German block's de|ru; only the order of the two codes
        ' changes.
        WebBrowser1.Navigate("http://translate.google.com/#ru|de|" + TextBox1.Text)
    End Sub
    Private Sub RussianToItalianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RussianToItalianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ru|it|" + TextBox1.Text)
    End Sub
    Private Sub RussianToFrenchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RussianToFrenchToolStripMenuItem.Click
        ' The whole address, base plus fragment, is built fresh on each click from the literal and
        ' the box's current contents, and then handed to Navigate as one String.
        WebBrowser1.Navigate("http://translate.google.com/#ru|fr|" + TextBox1.Text)
    End Sub
    Private Sub RussianToChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RussianToChineseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ru|zh-CN|" + TextBox1.Text)
    End Sub
    Private Sub RussianToVietnameseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RussianToVietnameseToolStripMenuItem.Click
        ' Example: 'привет' in the box gives #ru|vi|привет.
        WebBrowser1.Navigate("http://translate.google.com/#ru|vi|" + TextBox1.Text)
    End Sub
    Private Sub RussianToJapaneseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RussianToJapaneseToolStripMenuItem.Click
        ' This is the last Russian core pair; Russian to Greek and Russian to Korean are among the
        ' final handlers.
        WebBrowser1.Navigate("http://translate.google.com/#ru|ja|" + TextBox1.Text)
    End Sub
    Private Sub ChineseToToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToToolStripMenuItem.Click
        ' This item's name has no target language, but the pair it sends is zh-CN|en, Chinese to
        ' English. Chinese uses the region-qualified code zh-CN as a source too.
        WebBrowser1.Navigate("http://translate.google.com/#zh-CN|en|" + TextBox1.Text)
    End Sub
    Private Sub ChineseToSpanishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToSpanishToolStripMenuItem.Click
        ' Chinese as a source keeps the same zh-CN spelling before the first bar. For example,
        ' 'hello' gives #zh-CN|es|hello.
        WebBrowser1.Navigate("http://translate.google.com/#zh-CN|es|" + TextBox1.Text)
    End Sub
    Private Sub ChineseToPortugueseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToPortugueseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#zh-CN|pt|" + TextBox1.Text)
    End Sub
    Private Sub ChineseToGermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToGermanToolStripMenuItem.Click
        ' The hyphen in zh-CN stays inside the first field, so the first bar still marks where the
        ' source ends and the target begins.
        WebBrowser1.Navigate("http://translate.google.com/#zh-CN|de|" + TextBox1.Text)
    End Sub
    Private Sub ChineseToItalianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToItalianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#zh-CN|it|" + TextBox1.Text)
    End Sub
    Private Sub ChineseToFrenchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToFrenchToolStripMenuItem.Click
        ' The code only labels the text with a source language and does not check that the typed
        ' text is actually Chinese.
        WebBrowser1.Navigate("http://translate.google.com/#zh-CN|fr|" + TextBox1.Text)
    End Sub
    Private Sub ChineseToRussianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToRussianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#zh-CN|ru|" + TextBox1.Text)
    End Sub
    Private Sub ChineseToVietnameseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToVietnameseToolStripMenuItem.Click
        ' Example: '你好' in the box gives the fragment #zh-CN|vi|你好.
        WebBrowser1.Navigate("http://translate.google.com/#zh-CN|vi|" + TextBox1.Text)
    End Sub
    Private Sub ChineseToJapaneseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToJapaneseToolStripMenuItem.Click
        ' This is the last Chinese core pair; zh-CN|el and zh-CN|ko are handled near the end.
        WebBrowser1.Navigate("http://translate.google.com/#zh-CN|ja|" + TextBox1.Text)
    End Sub
    Private Sub VietnameseToEnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VietnameseToEnglishToolStripMenuItem.Click
        ' Vietnamese-source pairs use vi in the first slot.
        WebBrowser1.Navigate("http://translate.google.com/#vi|en|" + TextBox1.Text)
    End Sub
    Private Sub VietnameseToSpanishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VietnameseToSpanishToolStripMenuItem.Click
        ' Example: 'xin chào' becomes #vi|es|xin chào.
        WebBrowser1.Navigate("http://translate.google.com/#vi|es|" + TextBox1.Text)
    End Sub
    Private Sub VietnameseToPortugueseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VietnameseToPortugueseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#vi|pt|" + TextBox1.Text)
    End Sub
    Private Sub VietnameseToGermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VietnameseToGermanToolStripMenuItem.Click
        ' Every Vietnamese handler writes vi first, the same code used for Vietnamese as a target
        ' in the other blocks.
        WebBrowser1.Navigate("http://translate.google.com/#vi|de|" + TextBox1.Text)
    End Sub
    Private Sub VietnameseToItalianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VietnameseToItalianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#vi|it|" + TextBox1.Text)
    End Sub
    Private Sub VietnameseToFrenchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VietnameseToFrenchToolStripMenuItem.Click
        ' vi|fr is the reverse of the French block's fr|vi, with the same base address and the
        ' same text slot.
        WebBrowser1.Navigate("http://translate.google.com/#vi|fr|" + TextBox1.Text)
    End Sub
    Private Sub VietnameseToRussianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VietnameseToRussianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#vi|ru|" + TextBox1.Text)
    End Sub
    Private Sub VietnameseToChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VietnameseToChineseToolStripMenuItem.Click
        ' vi|zh-CN puts the Chinese tag, hyphen included, in the target slot.
        WebBrowser1.Navigate("http://translate.google.com/#vi|zh-CN|" + TextBox1.Text)
    End Sub
    Private Sub VietnameseToJaponeseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VietnameseToJaponeseToolStripMenuItem.Click
        ' The item name is kept as declared. The pair sent is vi|ja, Vietnamese to Japanese.
        WebBrowser1.Navigate("http://translate.google.com/#vi|ja|" + TextBox1.Text)
    End Sub
    Private Sub JapaneseToToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseToToolStripMenuItem.Click
        ' This item's name has no target language, but the pair it sends is ja|en, Japanese to
        ' English.
        WebBrowser1.Navigate("http://translate.google.com/#ja|en|" + TextBox1.Text)
    End Sub
    Private Sub JapaneseToSpanishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseToSpanishToolStripMenuItem.Click
        ' Japanese-source pairs all write ja before the first bar. For example, 'ありがとう' gives
        ' #ja|es|ありがとう.
        WebBrowser1.Navigate("http://translate.google.com/#ja|es|" + TextBox1.Text)
    End Sub
    Private Sub JapaneseToPortugueseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseToPortugueseToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ja|pt|" + TextBox1.Text)
    End Sub
    Private Sub JapaneseToGermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseToGermanToolStripMenuItem.Click
        ' ja|de is the reverse of the German block's de|ja handler.
        WebBrowser1.Navigate("http://translate.google.com/#ja|de|" + TextBox1.Text)
    End Sub
    Private Sub JapaneseToItalianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseToItalianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ja|it|" + TextBox1.Text)
    End Sub
    Private Sub JapaneseToFrenchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseToFrenchToolStripMenuItem.Click
        ' Example: 'hello' gives #ja|fr|hello, whatever language the text is actually in.
        WebBrowser1.Navigate("http://translate.google.com/#ja|fr|" + TextBox1.Text)
    End Sub
    Private Sub JapaneseToRussianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseToRussianToolStripMenuItem.Click
        WebBrowser1.Navigate("http://translate.google.com/#ja|ru|" + TextBox1.Text)
    End Sub
    Private Sub JapaneseToChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseToChineseToolStripMenuItem.Click
        ' ja|zh-CN pairs a two-letter source with the hyphenated Chinese tag. The fields are
        ' separated by the bars, not by a fixed width.
        WebBrowser1.Navigate("http://translate.google.com/#ja|zh-CN|" + TextBox1.Text)
    End Sub
    Private Sub JapaneseToVietnameseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseToVietnameseToolStripMenuItem.Click
        ' This is the last Japanese core pair; Japanese to Greek closes the file.
        WebBrowser1.Navigate("http://translate.google.com/#ja|vi|" + TextBox1.Text)
    End Sub

    Private Sub EnglishToGreekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToGreekToolStripMenuItem.Click
        ' Greek is sent as el. In this file Greek and Korean (ko) appear only as target codes, so
        ' each source language gets its own pair of handlers here.
        WebBrowser1.Navigate("http://translate.google.com/#en|el|" + TextBox1.Text)
    End Sub

    Private Sub EnglishToKoreanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToKoreanToolStripMenuItem.Click
        ' Korean is sent as ko, the two-letter code, like every other language here except
        ' Chinese.
        WebBrowser1.Navigate("http://translate.google.com/#en|ko|" + TextBox1.Text)
    End Sub

    Private Sub SpanishToGreekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpanishToGreekToolStripMenuItem.Click
        ' After the English one, the Greek-target handlers for the other sources follow, ten in
        ' all, and each writes el after its source code.
        WebBrowser1.Navigate("http://translate.google.com/#es|el|" + TextBox1.Text)
    End Sub

    Private Sub SpanishToKoreanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpanishToKoreanToolStripMenuItem.Click
        ' The Korean-target handlers, nine in all, write ko in the second slot.
        WebBrowser1.Navigate("http://translate.google.com/#es|ko|" + TextBox1.Text)
    End Sub

    Private Sub PortugueseToGreekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToGreekToolStripMenuItem.Click
        ' Example: 'bom dia' produces #pt|el|bom dia.
        WebBrowser1.Navigate("http://translate.google.com/#pt|el|" + TextBox1.Text)
    End Sub

    Private Sub PortugueseToKoreanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToKoreanToolStripMenuItem.Click
        ' pt|ko sends Portuguese text for Korean output, and the text slot is filled the same way
        ' as in every other handler.
        WebBrowser1.Navigate("http://translate.google.com/#pt|ko|" + TextBox1.Text)
    End Sub

    Private Sub GermanToGreekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanToGreekToolStripMenuItem.Click
        ' Example: 'danke' gives #de|el|danke.
        WebBrowser1.Navigate("http://translate.google.com/#de|el|" + TextBox1.Text)
    End Sub

    Private Sub GermanToKoreanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanToKoreanToolStripMenuItem.Click
        ' de|ko uses the same base address and bar layout as the German pairs above.
        WebBrowser1.Navigate("http://translate.google.com/#de|ko|" + TextBox1.Text)
    End Sub

    Private Sub ItalianToGreekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianToGreekToolStripMenuItem.Click
        ' Each of these later handlers is wired by its own Handles clause, as in the earlier
        ' blocks, so their position at the end of the file has no effect on the menus.
        WebBrowser1.Navigate("http://translate.google.com/#it|el|" + TextBox1.Text)
    End Sub

    Private Sub ItalianToKoreanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianToKoreanToolStripMenuItem.Click
        ' Example: 'ciao' gives #it|ko|ciao.
        WebBrowser1.Navigate("http://translate.google.com/#it|ko|" + TextBox1.Text)
    End Sub

    Private Sub FrenchToGreekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToGreekToolStripMenuItem.Click
        ' fr|el has French as the source and Greek as the target; the text goes after the second
        ' bar as usual.
        WebBrowser1.Navigate("http://translate.google.com/#fr|el|" + TextBox1.Text)
    End Sub

    Private Sub FrenchToKoreanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToKoreanToolStripMenuItem.Click
        ' Example: 'salut' gives #fr|ko|salut.
        WebBrowser1.Navigate("http://translate.google.com/#fr|ko|" + TextBox1.Text)
    End Sub

    Private Sub RussianToGreekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RussianToGreekToolStripMenuItem.Click
        ' ru|el uses the same ru code as the Russian block.
        WebBrowser1.Navigate("http://translate.google.com/#ru|el|" + TextBox1.Text)
    End Sub

    Private Sub RussianToKoreanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RussianToKoreanToolStripMenuItem.Click
        ' Example: 'привет' gives #ru|ko|привет.
        WebBrowser1.Navigate("http://translate.google.com/#ru|ko|" + TextBox1.Text)
    End Sub

    Private Sub ChineseToGreekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToGreekToolStripMenuItem.Click
        ' Here zh-CN is the source and el is the target, and the hyphenated tag is again kept
        ' whole before the first bar.
        WebBrowser1.Navigate("http://translate.google.com/#zh-CN|el|" + TextBox1.Text)
    End Sub

    Private Sub ChineseToKoreanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToKoreanToolStripMenuItem.Click
        ' Example: with 'hello' in the box, the fragment is #zh-CN|ko|hello.
        WebBrowser1.Navigate("http://translate.google.com/#zh-CN|ko|" + TextBox1.Text)
    End Sub

    Private Sub VietnameseToGreekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VietnameseToGreekToolStripMenuItem.Click
        ' vi|el has Vietnamese as the source and Greek as the target, with the text appended after
        ' the second bar.
        WebBrowser1.Navigate("http://translate.google.com/#vi|el|" + TextBox1.Text)
    End Sub

    Private Sub VietnameseToKoreanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VietnameseToKoreanToolStripMenuItem.Click
        ' This is the last Korean-target handler; the final method below sends Japanese to Greek.
        WebBrowser1.Navigate("http://translate.google.com/#vi|ko|" + TextBox1.Text)
    End Sub
    ''' <summary>
    ''' Example: 'こんにちは' in the box gives the fragment #ja|el|こんにちは.
    ''' </summary>
    Private Sub JapaneseToGreekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseToGreekToolStripMenuItem.Click
        ' This is the last pair in the file. Like the others, it only starts a navigation in
        ' WebBrowser1. Navigate returns before the page has loaded, so nothing here waits for or
        ' checks the result.
        WebBrowser1.Navigate("http://translate.google.com/#ja|el|" + TextBox1.Text)
    End Sub


End Class
