Imports System.Reflection

''' <summary>
''' The address book, birthday and dictionary jobs: the database forms (PhoneBook, BirthdayList,
''' VisualDictionary) and the XML ones (MyAddressBook, BirthDays, Dictionary). Each test removes
''' what it adds: the database and the XML files beside the tests are shared.
''' </summary>
Public Class DataTests
    ''' <summary>
    ''' Folder beside the program that holds its XML files and pictures, under Ui.StartupPath.
    ''' KeepingFile restores files here, and the Dictionary test deletes the picture it copies here.
    ''' </summary>
    Private Shared ReadOnly SystemFiles As String = Path.Combine(Ui.StartupPath, "System Files")
    ''' <summary>
    ''' Picture chosen for every file dialog Drive meets. Its bytes are also stored as the database
    ''' picture in the birthday test and compared with the copy made in the Dictionary test.
    ''' </summary>
    Private Shared ReadOnly Picture As String = Path.Combine(SystemFiles, "Apple.jpg")
    ''' <summary>
    ''' Jet OleDb connection prefix. Sql appends the path of Ostrich.mdb to it to build the full
    ''' connection string.
    ''' </summary>
    Private Const Db As String = "Provider=Microsoft.Jet.Oledb.4.0;Data Source="

    ''' <summary>
    ''' Runs the action and answers each form it opens: a message box (its text kept) by its first
    ''' button (Yes or OK), a file dialog by choosing Picture, any other form by answer. The message
    ''' boxes are disposed at the end: Mono leaves them to a finalizer that, at exit, can lay out
    ''' their owner after its fonts are gone.
    ''' </summary>
    Private Shared Function Drive(ByVal action As Action, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        ' Message texts in the order the timer finds the boxes. Tests compare this order exactly,
        ' for example the delete confirmation before the deletion notice.
        Dim texts As New List(Of String)
        ' Boxes are collected here only so they can be disposed in the Finally block after the
        ' action returns.
        Dim boxes As New List(Of Form)
        ' Forms already open before the action, such as the form under test, start out as seen, so
        ' the timer does not answer them. HashSet.Add returning False also keeps a form from being
        ' answered again on later ticks.
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        ' A Windows Forms timer ticks on the UI thread. It can therefore fire while a modal box
        ' runs its own message loop inside the action. It polls every 100 ms.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' ToList copies the open-forms collection first, because clicking or closing forms
                ' during the loop can change it.
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    ' A hidden form is skipped without being marked seen. A form created hidden is
                    ' therefore handled on the first tick after it becomes visible.
                    If Not f.Visible OrElse Not seen.Add(f) Then Continue For
                    Dim kind = f.GetType()
                    ' The message box is recognised by its type name and read through the
                    ' non-public fields msgbox_text and buttons. If either field is absent,
                    ' GetField returns Nothing and the tick throws.
                    If kind.Name = "MessageBoxForm" Then
                        boxes.Add(f)
                        texts.Add(CStr(kind.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                        ' Index 0 is the first button, which is Yes or OK for the boxes these
                        ' tests meet. Every confirmation is therefore accepted.
                        Dim buttons = CType(kind.GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Button())
                        ' BeginInvoke posts the click instead of running it inside the tick. The
                        ' box then closes from its own message loop once the tick returns.
                        f.BeginInvoke(Sub() buttons(0).PerformClick())
                    ElseIf kind.Name = "DialogForm" Then
                        ' Ui.Picking below answers it.
                    ElseIf answer IsNot Nothing Then
                        ' The answer also runs posted. It may press buttons that open further
                        ' message boxes, and later ticks catch those because the timer runs until
                        ' the action returns.
                        f.BeginInvoke(Sub() answer(f))
                    End If
                Next
            End Sub
        ' Started before the action so that forms opened by it, including modal ones that block
        ' the action, get answered.
        timer.Start()
        Try
            Ui.Picking(Picture, action)
        Finally
            timer.Stop()
            timer.Dispose()
            ' Disposal happens only after the action has returned, when every box found has
            ' already been clicked.
            boxes.ForEach(Sub(b) b.Dispose())
        End Try
        ' The list is empty when the action opens no message box. The tests compare it with
        ' Assert.Equal, so unexpected extra messages fail them.
        Return texts
    End Function

    ' Runs SQL on the program's database through the program's own OleDb types (late bound).
    Private Shared Sub Sql(ByVal text As String, ByVal ParamArray values() As Object)
        ' Assembly.GetType searches only that assembly. If it defines no such type, CreateInstance
        ' receives Nothing and throws.
        Dim program = GetType(Evtelor.PhoneBook).Assembly
        ' The database path is joined with a backslash, not with Path.Combine as elsewhere in
        ' these tests.
        Dim connection As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbConnection"), Db & Ui.StartupPath & "\Ostrich.mdb")
        Dim cmd As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbCommand"), text, connection)
        For Each v In values
            ' OleDb binds "?" placeholders by position, not by name. Every parameter can therefore
            ' share the name @v, but values must come in placeholder order, e.g. seven for the
            ' phonebook INSERT.
            cmd.Parameters.Add(Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbParameter"), "@v", v))
        Next
        connection.Open()
        cmd.ExecuteNonQuery()
        connection.Close()
    End Sub

    ''' <summary>
    ''' GetItemText gives each item's displayed text whether the list is bound or holds strings.
    ''' IndexOf on the result is -1 when a name is missing.
    ''' </summary>
    Private Shared Function Names(ByVal list As ListBox) As List(Of String)
        Return list.Items.Cast(Of Object).Select(Function(i) list.GetItemText(i)).ToList()
    End Function

    <Fact>
    Public Sub PhoneBookAddsShowsEditsAndDeletesAContact()
        ' The Finally block deletes every phonebook row named Zubin, including the one re-added at
        ' the end. The shared database is cleaned even when an assertion fails.
        Try
            Dim book = Ui.Open(Of Evtelor.PhoneBook)()
            Ui.Raise(book, "ToolStripButton4_Click")
            Assert.Equal("Add Mode", book.ToolStripStatusLabel2.Text)
            book.txtFname.Text = "Zubin"
            book.txtLname.Text = "Mehta"
            book.txtPhone.Text = "044 1234"
            book.txtbd.Text = "01/02/03"
            book.txtaddressbook.Text = "1 Beach Road"
            ' The first save has no mail id and no picture. Both messages must appear in this
            ' order, and the contact must not reach the list.
            Dim shown = Drive(Sub() Ui.Raise(book, "ToolStripButton5_Click"))
            Assert.Equal({"Mail id is blank", "image is blank"}, shown)
            Assert.DoesNotContain("Zubin", Names(book.ListBox1))

            book.txtmailid.Text = "zubin@example.org"
            ' The browse handler opens a file dialog, which is answered with Picture, so
            ' PictureBox1 must then hold an image.
            Drive(Sub() Ui.Raise(book, "btnBrowse_Click"))
            Assert.NotNull(book.PictureBox1.Image)
            shown = Drive(Sub() Ui.Raise(book, "ToolStripButton5_Click"))
            Assert.Equal({"Contact saved Into the DataBase"}, shown)
            ' Closing and reopening makes the next checks read what was stored in the database,
            ' not what was typed.
            book.Close()

            ' Reopened, the book shows its first contact, the only one, and edits it as it is.
            book = Ui.Open(Of Evtelor.PhoneBook)()
            Assert.Equal("Edit Mode", book.ToolStripStatusLabel2.Text)
            Assert.Equal("Mehta", book.txtLname.Text)
            Assert.Equal("zubin@example.org", book.txtmailid.Text)
            Assert.Equal("01/02/03", book.txtbd.Text)
            Assert.Equal(New Size(1, 1), book.PictureBox1.Image.Size)

            ' The update's placeholders are bound by position (its SQL names @maildid for @mailid).
            book.txtmailid.Text = "z.mehta@example.org"
            book.txtPhone.Text = "044 9999"
            ' This save happens in Edit mode with the contact loaded, so it updates that row
            ' instead of adding one.
            Drive(Sub() Ui.Raise(book, "ToolStripButton5_Click"))
            ' Selecting the contact reloads the text boxes from the database. The assertions below
            ' then see the stored values.
            book.ListBox1.SelectedIndex = Names(book.ListBox1).IndexOf("Zubin")
            Assert.Equal("z.mehta@example.org", book.txtmailid.Text)
            Assert.Equal("044 9999", book.txtPhone.Text)

            ' The delete confirmation is answered Yes by Drive, so both the question and the
            ' result message are collected.
            shown = Drive(Sub() Ui.Raise(book, "ToolStripButton6_Click"))
            Assert.Equal({"Are You Sure To Delete This ?", "Delete contact From the DataBase"}, shown)
            Assert.DoesNotContain("Zubin", Names(book.ListBox1))

            ' With the last contact gone nothing is selected, so a contact typed in Edit mode is added.
            Assert.Equal(-1, book.ListBox1.SelectedIndex)
            book.txtFname.Text = "Zubin"
            book.txtLname.Text = "Mehta"
            book.txtPhone.Text = "044 1234"
            book.txtmailid.Text = "zubin@example.org"
            book.txtbd.Text = "01/02/03"
            book.txtaddressbook.Text = "1 Beach Road"
            Drive(Sub() Ui.Raise(book, "btnBrowse_Click"))
            Drive(Sub() Ui.Raise(book, "ToolStripButton5_Click"))
            Assert.Contains("Zubin", Names(book.ListBox1))
            book.Close()
        Finally
            ' Same positional binding as in Sql: the single value fills the single "?".
            Sql("DELETE FROM phonebook WHERE firstname = ?", "Zubin")
        End Try
    End Sub

    <Fact>
    Public Sub BirthdayListShowsTheSelectedContactsBirthday()
        ' The row is written directly, with values in column order, so the birthday list has a
        ' known contact to show.
        Sql("INSERT INTO phonebook(firstname, lastname, phone, mailid, birthday, address, picture) VALUES(?, ?, ?, ?, ?, ?, ?)",
            "Yamini", "Rao", "080 4321", "yamini@example.org", "21/09/07", "2 Hill Road", File.ReadAllBytes(Picture))
        Try
            Dim said As String = Nothing
            Dim list As Evtelor.BirthdayList = Nothing
            ' list is assigned inside the lambda, so it is declared beforehand. said holds the
            ' output produced while the form opens.
            said = Ui.Output(Sub() list = Ui.Open(Of Evtelor.BirthdayList)())
            Assert.Contains("speaks: Lets find birthdays of your friends", said)
            ' Selecting by displayed name fills the detail boxes and the picture from that row.
            list.ListBox1.SelectedIndex = Names(list.ListBox1).IndexOf("Yamini")
            Assert.Equal("Rao", list.txtLname.Text)
            Assert.Equal("080 4321", list.txtPhone.Text)
            Assert.Equal("21/09/07", list.txtbd.Text)
            Assert.NotNull(list.PictureBox1.Image)
            list.Close()
        Finally
            Sql("DELETE FROM phonebook WHERE firstname = ?", "Yamini")
        End Try
    End Sub

    <Fact>
    Public Sub VisualDictionaryAddsShowsAndDeletesAWord()
        Try
            Dim dict = Ui.Open(Of Evtelor.VisualDictionary)()
            Dim shown As List(Of String) = Nothing
            ' The AddPicWord form is filled in two passes. OK with only the word gives "Incomplete
            ' word values" and leaves the form open. The meaning and picture are then added and OK
            ' is pressed again.
            Dim said = Ui.Output(Sub() shown = Drive(Sub() Ui.Raise(dict, "BtnAdd_Click"),
                              Sub(f)
                                  Dim add = CType(f, Evtelor.AddPicWord)
                                  add.TextBox1.Text = "Xylophone"
                                  Ui.Raise(add, "ButtonOK_Click")
                                  add.TextBox2.Text = "A toy with bars that ring when struck"
                                  Ui.Raise(add, "ButtonPic_Click")
                                  Ui.Raise(add, "ButtonOK_Click")
                              End Sub))
            Assert.Equal({"Incomplete word values"}, shown)
            ' Output from the selection is appended, so said covers both opening the word and
            ' selecting it.
            said &= Ui.Output(Sub() dict.ListBox1.SelectedIndex = Names(dict.ListBox1).IndexOf("Xylophone"))
            Assert.Equal("A toy with bars that ring when struck", dict.TextBox1.Text)
            Assert.Contains("speaks: A toy with bars that ring when struck", said)
            Assert.Equal(New Size(1, 1), dict.PictureBox1.Image.Size)

            ' The delete confirmation is accepted by Drive, and then the deletion notice follows.
            shown = Drive(Sub() Ui.Raise(dict, "BtnDelete_Click"))
            Assert.Equal({"Are You Sure To Delete This ?", "Delete word From the DataBase"}, shown)
            Assert.DoesNotContain("Xylophone", Names(dict.ListBox1))
            dict.Close()
        Finally
            ' Runs even if an assertion failed, so no test word stays in the shared Dictionary
            ' table.
            Sql("DELETE FROM Dictionary WHERE DicWord = ?", "Xylophone")
        End Try
    End Sub

    ''' <summary>Runs the test and puts the XML file back as it was.</summary>
    Private Shared Sub KeepingFile(ByVal name As String, ByVal test As Action)
        ' The whole file is kept as bytes and written back after the test, whether it passes or
        ' fails.
        Dim xml = Path.Combine(SystemFiles, name)
        Dim before = File.ReadAllBytes(xml)
        Try
            test()
        Finally
            File.WriteAllBytes(xml, before)
        End Try
    End Sub

    <Fact>
    Public Sub MyAddressBookAddsKeepsShowsAndDeletesAContact()
        KeepingFile("MyAddress.xml",
            Sub()
                Dim book = Ui.Open(Of Evtelor.MyAddressBook)()
                ' On opening, the first entry is selected and its place, XML_data.Place(0), is
                ' shown in TextBox1.
                Assert.Equal(0, book.ListBox1.SelectedIndex)
                Assert.Equal(Evtelor.XML_data.Place(0), book.TextBox1.Text)
                ' Two passes again: name and place with OK give "Incomplete contact values". The
                ' telephone is then added and OK is pressed again.
                Dim shown = Drive(Sub() Ui.Raise(book, "BtnAdd_Click"),
                                  Sub(f)
                                      Dim add = CType(f, Evtelor.AddNewContact)
                                      add.TextBox1.Text = "Wasim"
                                      add.TextBox2.Text = "Mumbai"
                                      Ui.Raise(add, "ButtonOK_Click")
                                      add.TextBox3.Text = "022 5555"
                                      Ui.Raise(add, "ButtonOK_Click")
                                  End Sub)
                Assert.Equal({"Incomplete contact values"}, shown)
                Assert.Contains("Wasim", Names(book.ListBox1))
                book.Close()

                ' Reopened so the contact must come from the XML file.
                book = Ui.Open(Of Evtelor.MyAddressBook)()
                Dim said = Ui.Output(Sub() book.ListBox1.SelectedIndex = Names(book.ListBox1).IndexOf("Wasim"))
                ' TextBox2 holds the name, TextBox1 the place and TextBox3 the telephone.
                Assert.Equal({"Wasim", "Mumbai", "022 5555"}, {book.TextBox2.Text, book.TextBox1.Text, book.TextBox3.Text})
                Assert.Contains("speaks: Wasim", said)
                ' No message box is expected here, so the delete runs without Drive.
                Ui.Raise(book, "BtnDelete_Click")
                Assert.DoesNotContain("Wasim", Names(book.ListBox1))
                book.Close()
                ' Re-reads the file into the shared XML_data arrays, so the check covers the file
                ' on disk and not only the list box.
                Evtelor.XML_data.Read_Address(Evtelor.XML_data.MyName, Evtelor.XML_data.Place, Evtelor.XML_data.Telephone)
                Assert.DoesNotContain("Wasim", Evtelor.XML_data.MyName.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Public Sub BirthDaysAddsKeepsShowsAndDeletesABirthday()
        KeepingFile("Birthdays.xml",
            Sub()
                Dim days = Ui.Open(Of Evtelor.BirthDays)()
                Dim shown = Drive(Sub() Ui.Raise(days, "BtnAdd_Click"),
                                  Sub(f)
                                      Dim add = CType(f, Evtelor.AddNewDate)
                                      ' The date is set first, so the first OK, without a name,
                                      ' yields "Incomplete birthday values".
                                      add.DateTimePicker1.Value = New Date(2009, 5, 12)
                                      Ui.Raise(add, "ButtonOK_Click")
                                      add.TextBox1.Text = "Vinay"
                                      Ui.Raise(add, "ButtonOK_Click")
                                  End Sub)
                Assert.Equal({"Incomplete birthday values"}, shown)
                Assert.Contains("Vinay", Names(days.ListBox1))
                days.Close()

                days = Ui.Open(Of Evtelor.BirthDays)()
                days.ListBox1.SelectedIndex = Names(days.ListBox1).IndexOf("Vinay")
                ' The date is shown as day/month/two-digit year: 12 May 2009 becomes "12/05/09".
                Assert.Equal({"Vinay", "12/05/09"}, {days.TextBox2.Text, days.TextBox1.Text})
                Ui.Raise(days, "BtnDelete_Click")
                Assert.DoesNotContain("Vinay", Names(days.ListBox1))
                days.Close()
                ' Re-reads Birthdays.xml to confirm the deletion reached the file.
                Evtelor.XML_data.Read_Birthday(Evtelor.XML_data.BDName, Evtelor.XML_data.BDDate)
                Assert.DoesNotContain("Vinay", Evtelor.XML_data.BDName.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Public Sub DictionaryAddsKeepsShowsAndDeletesAWord()
        ' The dictionary copies the chosen picture here under the word's name. The outer Finally
        ' deletes it even if the test fails before its own deletion.
        Dim copied = Path.Combine(SystemFiles, "Umbrella.jpg")
        Try
            KeepingFile("Dictionary.xml",
                Sub()
                    Dim dict = Ui.Open(Of Evtelor.Dictionary)()
                    Drive(Sub() Ui.Raise(dict, "BtnAdd_Click"),
                          Sub(f)
                              Dim add = CType(f, Evtelor.AddDicWord)
                              add.TextBox1.Text = "Umbrella"
                              add.TextBox2.Text = "It keeps the rain off"
                              Ui.Raise(add, "ButtonPic_Click")
                              Ui.Raise(add, "ButtonOK_Click")
                          End Sub)
                    ' After adding, the new word is the selected item.
                    Assert.Equal("Umbrella", dict.ListBox1.SelectedItem)
                    ' The copy must be byte for byte the same as Picture.
                    Assert.Equal(File.ReadAllBytes(Picture), File.ReadAllBytes(copied))
                    dict.Close()

                    dict = Ui.Open(Of Evtelor.Dictionary)()
                    ' Opening shows some picture. Selecting Umbrella must then replace it with a
                    ' different Image object.
                    Dim first = dict.PictureBox1.Image
                    Assert.NotNull(first)
                    dict.ListBox1.SelectedIndex = Names(dict.ListBox1).IndexOf("Umbrella")
                    Assert.Equal("It keeps the rain off", dict.TextBox2.Text)
                    Assert.NotSame(first, dict.PictureBox1.Image)
                    ' A word whose picture is not shown is deleted as well.
                    dict.PictureBox1.Image = Nothing
                    Ui.Raise(dict, "BtnDelete_Click")
                    Assert.DoesNotContain("Umbrella", Names(dict.ListBox1))
                    ' Deleting the word also removes its copied picture file.
                    Assert.False(File.Exists(copied))
                    dict.Close()
                End Sub)
        Finally
            ' File.Delete does not throw when the file is already gone.
            File.Delete(copied)
        End Try
    End Sub
End Class
