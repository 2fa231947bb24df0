Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' Walks every leaf menu item the main window shows and checks both directions: each item opens the
''' form its text names, and each activity form is reached by some item.
''' </summary>
Public Class MenuTests
    ' The form each menu text names.
    Private Shared ReadOnly Expected As New Dictionary(Of String, String) From {
        {"Learn Alpahbets", "LearnAlphabets"}, {"Catch Alphabets", "CatchAlphabets"}, {"Colored Alphabets", "ColorAlphabets"},
        {"Identify Alphabets", "IdentifyAlphabets"}, {"Missing Letters", "MissingLetters"}, {"My First Numbers", "MyNumbers"},
        {"Catch Numbers", "CatchNumbers"}, {"Identify Numbers", "IdentifyNumbers"}, {"Counting", "numcounting"},
        {"Missing Numbers", "MissingNumbers"}, {"Spell Numbers", "SpellNumbers"}, {"Roman Numbers", "RomanNum"},
        {"Number to words", "Numtowords"}, {"Additions", "NumbersAdd"}, {"Substractions", "NumbersSub"},
        {"Math Multiplication", "MathMulti"}, {"Math Tables", "MathTables"}, {"Calculate Age", "CalcAge"},
        {"Learn Words", "LearnWords"}, {"Spell Words", "Spellwords"}, {"Visual Dictionary", "VisualDictionary"},
        {"Dictionary", "Dictionary"}, {"Language Translate", "Translate"}, {"White Board", "whiteboard"},
        {"Color Bites", "ColorBite"}, {"Color Book", "ColorBook"}, {"Paint Book", "PaintBook"}, {"Drawing Paper", "ColorPaper"},
        {"My Canvas", "MyCanvas"}, {"Clock", "Clock"}, {"Calendar", "Calendar"}, {"Draw Calendar", "Draw_Calendar"},
        {"World Clock", "WorldClock"}, {"Memory Test", "MemorySkill"}, {"Puzzles", "Puzzles"},
        {"Scramble Numbers", "ScrambleNumbers"}, {"Text Twist", "TextTwist"}, {"Animal Match", "AnimalMatch"},
        {"My Video", "MyVideoList"}, {"My Audio", "MyAudioList"}, {"World Around", "WorldAround"},
        {"Nursery Rhymes", "Rhymes"}, {"Natural Sounds", "Mysounds"}, {"Photo Albums", "photoalbum"},
        {"My Address Book", "PhoneBook"}, {"Address Book", "MyAddressBook"}, {"My Birthday List", "BirthdayList"},
        {"My Friend's Birthday List", "BirthDays"}, {"Media Management", "MediaManagement"}, {"Online Radio", "OnlineRadio"},
        {"Tic Tak Toe", "tictactoe"}, {"Snake", "SnakeGame"}, {"Moving Blocks", "BlockForm"}, {"Internet", "Myinternet"},
        {"Word", "Myword"}, {"ASCII Table", "ASCII"}, {"Hardware Info", "HardwareInfo"}, {"Wall Paper", "Wall_Paper"},
        {"Empty Recycle Bin", "EmptyRecycleBin"}, {"Vending ", "VendingMachine"}, {"Vending Machine", "VendingMachine"},
        {"Saving water", "SaveWater"}, {"Energy Sources", "EnergySources"}, {"Calculator", "frmCalculator"},
        {"Length Conversion", "LengthConversion"}, {"Temperature Conversion", "TempCon"},
        {"Add Agents", "AddAgents"}, {"Add Cursors", "AddCursors"},
        {"Registration", "Registration"}}

    ' The type of the first object the handler creates: the form (or dialog) it opens.
    Private Shared Function FirstCreated(ByVal handler As MethodInfo) As Type
        ' Scans the raw IL bytes for the newobj opcode (0x73), whose next four bytes are a
        ' metadata token for the constructor being called.
        Dim il = handler.GetMethodBody().GetILAsByteArray()
        ' Stopping at Length - 5 keeps the four token bytes inside the array: for a 20-byte body
        ' the last i is 15 and the token ends at byte 19.
        For i = 0 To il.Length - 5
            If il(i) = &H73 Then
                ' ResolveMethod turns the token into the constructor in the handler's module, and
                ' its declaring type is the class being instantiated.
                Dim ctor = handler.Module.ResolveMethod(BitConverter.ToInt32(il, i + 1))
                ' Objects that are not forms are passed over, so the scan goes on to the next
                ' creation.
                If GetType(Form).IsAssignableFrom(ctor.DeclaringType) Then Return ctor.DeclaringType
            End If
        Next
        ' Nothing means the handler constructs no form at all, which the test reports as wrong.
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads the handlers attached to an item's Click event through WinForms internals, since an
    ''' event has no public way to list its subscribers.
    ''' </summary>
    Private Shared Function ClickHandlers(ByVal item As ToolStripItem) As MethodInfo()
        ' ToolStripItem keeps a private static key object for Click; GetValue(Nothing) reads it
        ' because the field is static.
        Dim key = GetType(ToolStripItem).GetField("ClickEvent", BindingFlags.Static Or BindingFlags.NonPublic)
        ' Component stores its event delegates in the non-public Events list, indexed by those
        ' keys.
        Dim events = CType(GetType(Component).GetProperty("Events", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(item), EventHandlerList)
        Dim handler = events(key.GetValue(Nothing))
        ' An item with no Click subscriber yields an empty array, not Nothing.
        If handler Is Nothing Then Return New MethodInfo() {}
        ' A multicast delegate holds one entry per subscriber, so the array has one method for
        ' each.
        Return handler.GetInvocationList().Select(Function(d) d.Method).ToArray()
    End Function

    <Fact>
    Public Sub EveryVisibleItemOpensTheFormItsTextNames()
        Dim main As Evtelor.MyActivities = Nothing
        ' The main window is opened inside Ui.Output, and what it writes is discarded.
        Ui.Output(Sub() main = Ui.Open(Of Evtelor.MyActivities)())
        Dim wrong As New List(Of String)
        Dim opened As New HashSet(Of Type)
        ' Each tab is selected before it is searched, because a control on an unselected page
        ' reports Visible as False and the filter below would skip its strip; DoEvents lets the
        ' switch take effect.
        For Each page As TabPage In main.TabControl1.TabPages
            main.TabControl1.SelectedTab = page
            Application.DoEvents()
            For Each strip In page.Controls.OfType(Of MenuStrip)().Where(Function(s) s.Visible)
                ' Depth-first walk over the menu tree. Items with children are only containers and
                ' are not checked themselves. Separators and other non-menu items are dropped by
                ' OfType.
                Dim pending As New Stack(Of ToolStripMenuItem)(strip.Items.OfType(Of ToolStripMenuItem)())
                While pending.Count > 0
                    Dim item = pending.Pop()
                    If item.DropDownItems.Count > 0 Then
                        For Each child In item.DropDownItems.OfType(Of ToolStripMenuItem)()
                            pending.Push(child)
                        Next
                        Continue While
                    End If
                    Dim handlers = ClickHandlers(item)
                    ' Exactly one handler is required; none or several leave form as Nothing.
                    Dim form = If(handlers.Length = 1, FirstCreated(handlers(0)), Nothing)
                    ' An item fails if it is hidden or disabled, opens no form, has a text missing
                    ' from Expected, or opens a form with a different name.
                    If Not item.Available OrElse Not item.Enabled OrElse form Is Nothing OrElse Not Expected.ContainsKey(item.Text) OrElse Expected(item.Text) <> form.Name Then
                        ' Entries read like "page: text -> FormName", so the failure message lists
                        ' every bad item at once.
                        wrong.Add(page.Text & ": " & item.Text & " -> " & If(form Is Nothing, "nothing", form.Name))
                    Else
                        opened.Add(form)
                    End If
                End While
            Next
        Next
        ' Closing before the assertion keeps the main window from staying open when the assertion
        ' throws.
        main.Close()
        Assert.Empty(wrong)
        ' Every activity form of the program opens from some visible item.
        Dim activities = GetType(Evtelor.MyActivities).Assembly.GetTypes().Where(Function(t) GetType(Form).IsAssignableFrom(t) AndAlso Not t.IsAbstract AndAlso Not t.Name.StartsWith("Add") AndAlso
            Not {"MyActivities", "MainMenu", "WasteManagement", "ColorBites", "GetSoundFiles", "MoveAgent", "MSagents", "MyCursors"}.Contains(t.Name))
        ' Every concrete form in the program's assembly must be in opened, except the listed names
        ' and those starting with Add; the failure lists the names never reached.
        Assert.Empty(activities.Where(Function(t) Not opened.Contains(t)).Select(Function(t) t.Name))
    End Sub
End Class
