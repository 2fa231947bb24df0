' A Windows Forms address book that reads names, places and telephone numbers into three shared
' lists through XML_data, shows the names in a list box, and fills three text boxes for the
' selected entry. A speaking character, driven through CtlAgent, greets the user, reads each
' selected name aloud and says goodbye on close. The agent name and the form cursor are restored
' at startup from two one-line cookie files. The three lists are indexed together, so every
' removal must take the same index from all of them. Menu items and toolbar buttons open small
' dialogs to pick an agent, a cursor, an agent position or a music file played through an MCI
' control.
Option Explicit On
Imports System.IO
Public Class MyAddressBook

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' One agent controller is shared by every handler. TempMSagent holds the name of the loaded
    ''' character, so the same name can be passed to UnloadAgent later.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions()
    Dim TempMSagent, TempCursor As String

    Private Sub MyAddressBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim X As String
        Me.Icon = New System.Drawing.Icon(Application.StartupPath & "\System Files\logo.ico")
        ' Init must run before loadAgent because it is what sets TempMSagent.
        Call Init()
        Call CtlAgent.loadAgent(TempMSagent)
        Call CtlAgent.playAgent("Greet")
        Call CtlAgent.speakAgent("Lets find address of your friends")
        System.Threading.Thread.Sleep(2000)
        ' Each name added here lines up by index with the entries in Place and Telephone.
        XML_data.Read_Address(MyName, Place, Telephone)
        For Each X In MyName
            ListBox1.Items.Add(X)
        Next
        ' Setting the index raises SelectedIndexChanged, which fills the text boxes, so at least
        ' one name is expected to have been read.
        ListBox1.SelectedIndex = 0
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim LOC, Tel, Place1 As String
        ' The list reports -1 when nothing is selected, including right after Items.Clear in the
        ' add and delete handlers.
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        Place1 = Place.Item(ListBox1.SelectedIndex)
        ' Only the text after the last backslash is shown: "a\b\Paris" gives "Paris". With no
        ' backslash, LastIndexOf returns -1 and Substring(0) keeps the whole string.
        LOC = Place1.LastIndexOf("\")
        Place1 = Place1.Substring(LOC + 1)
        Tel = Telephone.Item(ListBox1.SelectedIndex)
        LOC = Tel.LastIndexOf("\")
        Tel = Tel.Substring(LOC + 1)
        ' Failures while filling the boxes or speaking are swallowed, so the display may stay
        ' partly updated.
        Try
            TextBox2.Text = MyName.Item(ListBox1.SelectedIndex)
            TextBox1.Text = Place1
            TextBox3.Text = Tel
            CtlAgent.speakAgent(TextBox2.Text)
            System.Threading.Thread.Sleep(1000)
        Catch ex As Exception
            ' error.
        End Try
    End Sub

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        Dim Frm As New AddNewContact()
        Dim X As String
        ' The current name is remembered by value so it can be selected again after the list is
        ' rebuilt.
        Dim Lst As String = ListBox1.SelectedItem
        ' Any result other than Cancel rebuilds the list from MyName, so new entries show up. The
        ' list is rebuilt only here; the contact itself is added by AddNewContact.
        If Frm.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            ListBox1.Items.Clear()
            For Each X In MyName
                ListBox1.Items.Add(X)
            Next
        End If
        ListBox1.SelectedItem = Lst
        ListBox1.Focus()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        Dim X As String
        ' The index is held in a String, and later comparisons and arithmetic convert it back to a
        ' number.
        Dim Ind As String = ListBox1.SelectedIndex
        ' Entry 0 is protected from deletion.
        If Ind = 0 Then
            CtlAgent.speakAgent("The first word can not be deleted")
            Exit Sub
        End If
        Try
            ' The same index is removed from all three lists, which keeps the name, place and
            ' telephone for each entry aligned. With no selection the index is -1, RemoveAt
            ' throws, and the Catch ignores it.
            MyName.RemoveAt(ListBox1.SelectedIndex)
            Place.RemoveAt(ListBox1.SelectedIndex)
            Telephone.RemoveAt(ListBox1.SelectedIndex)
            ListBox1.Items.Clear()
            For Each X In MyName
                ListBox1.Items.Add(X)
            Next
            If Ind <> 0 Then
                ' The entry just before the deleted one is selected: deleting index 3 selects
                ' index 2, which refreshes the text boxes.
                ListBox1.SelectedIndex = Ind - 1
            End If
            ListBox1.Focus()
            ' The shortened lists are saved only after the list box has been rebuilt.
            XML_data.Write_Address(MyName, Place, Telephone)
        Catch ex As Exception
            'do nothing
        End Try
    End Sub

    Private Sub mAddWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mAddWord.Click
        ' The menu item reuses the button handler, so both behave the same.
        Call BtnAdd_Click(sender, e)
    End Sub

    Private Sub mDelWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mDelWord.Click
        Call BtnDelete_Click(sender, e)
    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim Frmagent As New MSagents
        If Frmagent.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            If Frmagent.MSagent <> Nothing Then
                ' The old character is unloaded under its stored name before TempMSagent is
                ' replaced. Without this, the later unload on close would target the wrong
                ' character.
                Call CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = Frmagent.MSagent
                Call CtlAgent.loadAgent(TempMSagent)
                Call CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub MyAddressBook_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Call CtlAgent.playAgent("wave")
        Call CtlAgent.speakAgent("Bye Bye come back soon")
        ' The five-second pause lets the farewell play before the agent is unloaded.
        System.Threading.Thread.Sleep(5000)
        ' unload agent
        Call CtlAgent.UnloadAgent(TempMSagent)
        ' dispose the cursor and close the form.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim FrmMove As New MoveAgent
        Dim TempLocX, TempLocY As Integer
        If FrmMove.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempLocX = FrmMove.TempLocX
            TempLocY = FrmMove.TempLocY
            ' The coordinates come from the MoveAgent dialog and are passed on unchanged.
            Call CtlAgent.MoveAgent(TempLocX, TempLocY)
        End If
    End Sub

    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim FrmCursor As New MyCursors()
        If FrmCursor.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = FrmCursor.NewCursor
            If TempCursor <> Nothing Then
                ' Cursor files are looked up by name in the MyCursors folder under the startup
                ' path.
                Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim FormSound As New GetSoundFiles()
        Dim tmpFile As String
        ' The menu text also serves as the play state. "On" means nothing is playing, so a file is
        ' chosen and started; any other text stops and closes the device.
        If mPlay.Text = "Play Music - On" Then
            If FormSound.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                tmpFile = FormSound.NewFileName
                If tmpFile <> Nothing Then
                    Me.AxMMControl1.FileName = tmpFile
                    ' The file must be opened before Play is sent; the command order matters to
                    ' the MCI control.
                    Me.AxMMControl1.Command = "Open"
                    Me.AxMMControl1.Command = "Play"
                    Me.mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            Me.AxMMControl1.Command = "stop"
            Me.AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' When the Done event reports notifyCode 1, the menu text is reset and the device is
        ' closed, so the next click opens a new file.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    Private Sub Init()
        ' OpenOrCreate makes an empty cookie if none exists. ReadLine then returns Nothing, which
        ' is how the default agent name is chosen.
        Dim FS As New FileStream(Application.StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim SR As New StreamReader(FS)
        Dim FS2 As New FileStream(Application.StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim SR2 As New StreamReader(FS2)
        Dim Str, Str2 As String
        Try
            FS.Seek(0, SeekOrigin.Begin)
            Str = SR.ReadLine
            FS.Close()
            SR.Close()
            TempMSagent = Str
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
        Catch ex As Exception
            ' If reading the agent cookie fails, the form closes after this message.
            System.Windows.Forms.MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        Try
            FS2.Seek(0, SeekOrigin.Begin)
            Str2 = SR2.ReadLine
            ' An empty or missing cursor name makes the Cursor constructor throw, and the Catch
            ' falls back to the default cursor.
            Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & Str2)
            FS2.Close()
            SR2.Close()
        Catch ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            FS2.Close()
        End Try
    End Sub

    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Call Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' This mirrors mPlay_Click and reads and writes mPlay.Text, so the menu and the toolbar share
    ''' one play state.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim FormSound As New GetSoundFiles()
        Dim tmpFile As String
        If mPlay.Text = "Play Music - On" Then
            If FormSound.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                tmpFile = FormSound.NewFileName
                If tmpFile <> Nothing Then
                    Me.AxMMControl1.FileName = tmpFile
                    Me.AxMMControl1.Command = "Open"
                    Me.AxMMControl1.Command = "Play"
                    Me.mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            Me.AxMMControl1.Command = "stop"
            Me.AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    ''' <summary>
    ''' Same steps as mCursor_Click.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim FrmCursor As New MyCursors()
        If FrmCursor.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = FrmCursor.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New System.Windows.Forms.Cursor(Application.StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Same steps as mSpeechChar_Click, with one more spoken line.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim Frmagent As New MSagents
        If Frmagent.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            If Frmagent.MSagent <> Nothing Then
                Call CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = Frmagent.MSagent
                Call CtlAgent.loadAgent(TempMSagent)
                Call CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
                CtlAgent.speakAgent("Now I will teach math tables")
            End If
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Same help file as MnuHelp_Click.
        Call Help.ShowHelp(Me, Application.StartupPath & "\evtelorhelp.chm")
    End Sub
End Class
