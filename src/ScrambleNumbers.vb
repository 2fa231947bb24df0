' A 4×4 sliding-number puzzle form whose sixteen buttons are numbered as slots 1 to 16, row by
' row, with the empty tile tracked by Blank_Index and OldBTN. Load first runs Init to read the
' saved agent and cursor names, then greets through the agent, wires every tile to Button_Click
' and lays the tiles out in a grid. Button_Click moves a tile only when it sits directly beside
' the blank. ResetBTN and ScrmBTN both change the whole board and then set Blank_Index and OldBTN
' again. The remaining handlers, reachable from both menu items and toolbar buttons, choose the
' agent character, its position, the cursor and background music, and open help.
Imports System.IO
Imports AxMCI
Public Class ScrambleNumbers
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' btn_Index is the slot of the clicked tile, Blank_Index the slot of the empty tile, and
    ''' New_index a scratch value for the neighbour being tested; slots run 1 to 4 along the top
    ''' row, 5 to 8 on the next, and so on.
    ''' </summary>
    Dim btn_Index, Blank_Index, New_index As Integer
    ''' <summary>
    ''' OldBTN has to be the button whose slot is Blank_Index, because a move writes the clicked
    ''' tile's number into it; NewBTN is the button last clicked.
    ''' </summary>
    Dim NewBTN, OldBTN As Button
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' TempMSagent keeps the name of the loaded agent character so that it can be unloaded before
    ''' another is loaded or when the form closes; TempCursor is the last cursor file name chosen.
    ''' </summary>
    Dim TempMSagent, TempCursor As String

    ''' <summary>
    ''' Moves the clicked tile into the empty slot if that slot is directly above, below, right or
    ''' left of it, by swapping text and colour between NewBTN and OldBTN. At most one move happens
    ''' per click: once a swap sets Blank_Index to btn_Index, none of the later neighbour indexes
    ''' can equal it. A sender that is none of the sixteen buttons reuses btn_Index and NewBTN from
    ''' the previous click.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As Object, ByVal e As EventArgs)
        If sender Is BTN01 Then btn_Index = 1 : NewBTN = BTN01
        If sender Is BTN02 Then btn_Index = 2 : NewBTN = BTN02
        If sender Is BTN03 Then btn_Index = 3 : NewBTN = BTN03
        If sender Is BTN04 Then btn_Index = 4 : NewBTN = BTN04
        If sender Is BTN05 Then btn_Index = 5 : NewBTN = BTN05
        If sender Is BTN06 Then btn_Index = 6 : NewBTN = BTN06
        If sender Is BTN07 Then btn_Index = 7 : NewBTN = BTN07
        If sender Is BTN08 Then btn_Index = 8 : NewBTN = BTN08
        If sender Is BTN09 Then btn_Index = 9 : NewBTN = BTN09
        If sender Is BTN10 Then btn_Index = 10 : NewBTN = BTN10
        If sender Is BTN11 Then btn_Index = 11 : NewBTN = BTN11
        If sender Is BTN12 Then btn_Index = 12 : NewBTN = BTN12
        If sender Is BTN13 Then btn_Index = 13 : NewBTN = BTN13
        If sender Is BTN14 Then btn_Index = 14 : NewBTN = BTN14
        If sender Is BTN15 Then btn_Index = 15 : NewBTN = BTN15
        If sender Is BTN16 Then btn_Index = 16 : NewBTN = BTN16

        ' Tile above: slot 7 checks slot 3, while slots 1 to 4 give zero or less and are skipped.
        New_index = btn_Index - 4
        If New_index >= 1 Then
            If New_index = Blank_Index Then
                OldBTN.BackColor = Color.LawnGreen
                OldBTN.Text = NewBTN.Text
                NewBTN.BackColor = Color.Black
                NewBTN.Text = ""
                OldBTN = NewBTN
                Blank_Index = btn_Index
            End If
        End If

        ' Tile below: slot 7 checks slot 11, while slots 13 to 16 would pass 16 and are skipped.
        New_index = btn_Index + 4
        If New_index <= 16 Then
            If New_index = Blank_Index Then
                OldBTN.BackColor = Color.LawnGreen
                OldBTN.Text = NewBTN.Text
                NewBTN.BackColor = Color.Black
                NewBTN.Text = ""
                OldBTN = NewBTN
                Blank_Index = btn_Index
            End If
        End If

        ' A tile at the end of a row has no right-hand neighbour, and one at the start no left.
        New_index = btn_Index + 1
        ' Slot 8 Mod 4 is 0, so slot 9, the first tile of the next row, is never treated as its
        ' neighbour.
        If New_index <= 16 And btn_Index Mod 4 <> 0 Then
            If New_index = Blank_Index Then
                OldBTN.BackColor = Color.LawnGreen
                OldBTN.Text = NewBTN.Text
                NewBTN.BackColor = Color.Black
                NewBTN.Text = ""
                OldBTN = NewBTN
                Blank_Index = btn_Index
            End If
        End If

        New_index = btn_Index - 1
        ' Likewise slot 5 Mod 4 is 1, so slot 4 at the end of the row above is excluded.
        If New_index >= 1 And btn_Index Mod 4 <> 1 Then
            If New_index = Blank_Index Then
                OldBTN.BackColor = Color.LawnGreen
                OldBTN.Text = NewBTN.Text
                NewBTN.BackColor = Color.Black
                NewBTN.Text = ""
                OldBTN = NewBTN
                Blank_Index = btn_Index
            End If
        End If
    End Sub

    Private Sub ScrambleNumbers_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath + "\System Files\logo.ico") 'set form icon
        ' Init must run before loadAgent because it fills TempMSagent from the cookie file.
        Init()
        'OnLoad welcomes the user with speech
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets have fun with numbers")
        ' The Sleep blocks the UI thread, so the form does not respond for five seconds while the
        ' greeting plays.
        System.Threading.Thread.Sleep(5000)
        'Handle all Button click Event together

        AddHandler BTN01.Click, AddressOf Button_Click
        AddHandler BTN02.Click, AddressOf Button_Click
        AddHandler BTN03.Click, AddressOf Button_Click
        AddHandler BTN04.Click, AddressOf Button_Click
        AddHandler BTN05.Click, AddressOf Button_Click
        AddHandler BTN06.Click, AddressOf Button_Click
        AddHandler BTN07.Click, AddressOf Button_Click
        AddHandler BTN08.Click, AddressOf Button_Click
        AddHandler BTN09.Click, AddressOf Button_Click
        AddHandler BTN10.Click, AddressOf Button_Click
        AddHandler BTN11.Click, AddressOf Button_Click
        AddHandler BTN12.Click, AddressOf Button_Click
        AddHandler BTN13.Click, AddressOf Button_Click
        AddHandler BTN14.Click, AddressOf Button_Click
        AddHandler BTN15.Click, AddressOf Button_Click
        AddHandler BTN16.Click, AddressOf Button_Click

        'Arrange number buttons
        ' Emptied first so that each Add below appends, as re-adding a child does in .NET (Mono
        ' leaves a re-added child where it was).
        ScrmBox.Controls.Clear()
        ScrmBox.Controls.Add(BTN01)
        ScrmBox.Controls.Add(BTN02)
        ScrmBox.Controls.Add(BTN03)
        ScrmBox.Controls.Add(BTN04)
        ScrmBox.Controls.Add(BTN05)
        ScrmBox.Controls.Add(BTN06)
        ScrmBox.Controls.Add(BTN07)
        ScrmBox.Controls.Add(BTN08)
        ScrmBox.Controls.Add(BTN09)
        ScrmBox.Controls.Add(BTN10)
        ScrmBox.Controls.Add(BTN11)
        ScrmBox.Controls.Add(BTN12)
        ScrmBox.Controls.Add(BTN13)
        ScrmBox.Controls.Add(BTN14)
        ScrmBox.Controls.Add(BTN15)
        ScrmBox.Controls.Add(BTN16)

        ' IC is the column and y the row: each tile sits 70 pixels right of the previous one and
        ' each row 60 pixels lower, wrapping after four, so the sixth button lands at (80, 70).
        Dim X_Coordinate, Y_Coordinate, x, y, I, IC As Integer
        IC = 0
        y = 0
        x = 0
        For I = 0 To 15
            X_Coordinate = 10 + IC * 70
            Y_Coordinate = 10 + y * 60
            IC = IC + 1
            If IC = 4 Then
                IC = 0
                y = y + 1
            End If
            ScrmBox.Controls(x).Location = New Point(X_Coordinate, Y_Coordinate)
            ' BringToFront moves the child to index 0 of the collection, so on each pass
            ' Controls(x) is still the next unplaced button. When the loop ends the order is
            ' reversed and Controls(i) holds BTN(16 - i); ScrmBTN relies on this to turn a
            ' collection position back into a slot.
            ScrmBox.Controls(x).BringToFront()
            x = x + 1
        Next
        ' Set last so the first click sees slot 16 as empty, matching the solved layout that
        ' ResetBTN restores.
        Blank_Index = 16
        OldBTN = BTN16
    End Sub

    ''' <summary>
    ''' Puts the board back in solved order, with numbers 1 to 15 in green and BTN16 black and
    ''' empty. It then resets Blank_Index and OldBTN, which Button_Click would otherwise still read
    ''' for the previous blank.
    ''' </summary>
    Private Sub ResetBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetBTN.Click
        CtlAgent.playAgent("domagic1")
        System.Threading.Thread.Sleep(2000)
        BTN01.Text = "1"
        BTN01.BackColor = Color.LawnGreen
        BTN02.Text = "2"
        BTN02.BackColor = Color.LawnGreen
        BTN03.Text = "3"
        BTN03.BackColor = Color.LawnGreen
        BTN04.Text = "4"
        BTN04.BackColor = Color.LawnGreen
        BTN05.Text = "5"
        BTN05.BackColor = Color.LawnGreen
        BTN06.Text = "6"
        BTN06.BackColor = Color.LawnGreen
        BTN07.Text = "7"
        BTN07.BackColor = Color.LawnGreen
        BTN08.Text = "8"
        BTN08.BackColor = Color.LawnGreen
        BTN09.Text = "9"
        BTN09.BackColor = Color.LawnGreen
        BTN10.Text = "10"
        BTN10.BackColor = Color.LawnGreen
        BTN11.Text = "11"
        BTN11.BackColor = Color.LawnGreen
        BTN12.Text = "12"
        BTN12.BackColor = Color.LawnGreen
        BTN13.Text = "13"
        BTN13.BackColor = Color.LawnGreen
        BTN14.Text = "14"
        BTN14.BackColor = Color.LawnGreen
        BTN15.Text = "15"
        BTN15.BackColor = Color.LawnGreen
        BTN16.Text = ""
        BTN16.BackColor = Color.Black
        Blank_Index = 16
        OldBTN = BTN16
    End Sub

    ''' <summary>
    ''' Shuffles by replaying random clicks through Button_Click rather than assigning numbers, then
    ''' finds the empty button and resets Blank_Index and OldBTN from it.
    ''' </summary>
    Private Sub ScrmBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScrmBTN.Click
        Dim I, Z As Integer
        Dim MyRand As Random = New Random
        CtlAgent.playAgent("Domagic2")
        System.Threading.Thread.Sleep(2000)
        For I = 0 To 15
            ' The blank is turned green first, and black is given back afterwards to whichever
            ' button ends up empty.
            If ScrmBox.Controls(I).Text = "" Then
                ScrmBox.Controls(I).BackColor = Color.LawnGreen
            End If
        Next

        ' 2,500 clicks on random tiles. Only a tile beside the blank moves, as for the player, so
        ' the board can always be solved; exactly one button stays empty.
        For I = 1 To 50
            For Z = 1 To 50
                ' Next(0, 16) yields 0 to 15, covering every child; Button_Click identifies the
                ' tile by reference, so the reversed collection order does not matter here. Most
                ' picks are not next to the blank and change nothing.
                Button_Click(ScrmBox.Controls(MyRand.Next(0, 16)), e)
            Next
        Next
        For I = 0 To 15
            If ScrmBox.Controls(I).Text = "" Then
                ScrmBox.Controls(I).BackColor = Color.Black
                ' After the layout in Load, Controls(I) is BTN(16 - I), so a blank found at I = 5
                ' is slot 11.
                Blank_Index = 16 - I
                OldBTN = CType(ScrmBox.Controls(I), Button)
            End If
        Next
    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim Dlg As New MSagents
        Dim dr As DialogResult
        dr = Dlg.ShowDialog
        ' VB string comparison treats an empty name like Nothing, so an empty choice is ignored
        ' just as a cancel is.
        If dr <> Windows.Forms.DialogResult.Cancel AndAlso Dlg.MSagent <> Nothing Then

            'Unload Old Agent
            CtlAgent.UnloadAgent(TempMSagent)

            'Assign New Agent
            TempMSagent = Dlg.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If
        ' The pause runs even when the dialog was cancelled.
        System.Threading.Thread.Sleep(2000)
    End Sub

    Private Sub ScrambleNumbers_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' The farewell gets five seconds to be seen before the agent is unloaded. A custom cursor
        ' created from a file is disposed, while the shared default cursor is left alone.
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim Dlg As New MoveAgent
        Dim dr As DialogResult
        Dim NewLocX, NewLocY As Integer
        dr = Dlg.ShowDialog
        ' Cancel leaves the agent where it is; otherwise the dialog's TempLocX and TempLocY are
        ' passed to MoveAgent.
        If dr = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            NewLocX = Dlg.TempLocX
            NewLocY = Dlg.TempLocY
        End If
        'Move Agent to new position
        CtlAgent.MoveAgent(NewLocX, NewLocY)
    End Sub

    ''' <summary>
    ''' The chosen name is looked up in the MyCursors folder under the startup path, and an empty
    ''' name leaves the current cursor in place.
    ''' </summary>
    Private Sub mCursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mCursor.Click
        Dim Dlg As New MyCursors
        Dim dr As DialogResult
        dr = Dlg.ShowDialog
        If dr <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = Dlg.NewCursor
            If TempCursor <> Nothing Then
                'replace old cursor with New cursor
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000) 'give time to read message
    End Sub

    ''' <summary>
    ''' The menu caption is the only record of whether music is playing. While it reads "Play Music
    ''' - On", a click picks a file and starts it; with any other caption, a click stops and closes
    ''' the device. The captions must match these literals exactly.
    ''' </summary>
    Private Sub mPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim Dlg As New GetSoundFiles
        Dim dr As DialogResult
        Dim TempFile As String
        If mPlay.Text = "Play Music - On" Then
            'Select Music to play
            dr = Dlg.ShowDialog
            If dr = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            Else
                TempFile = Dlg.NewFileName
            End If
            ' Returns before the device is touched, so the caption stays "On" when no file was
            ' picked.
            If TempFile = Nothing Then Exit Sub
            'Open MultiMedia File
            AxMMControl1.FileName = TempFile
            'Open control
            AxMMControl1.Command = "Open"
            'play
            AxMMControl1.Command = "Play"
            'Change caption
            mPlay.Text = "Play Music - Off"
            Exit Sub
        End If
        'Stop Music
        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "Close"
        mPlay.Text = "Play Music - On"
    End Sub

    ''' <summary>
    ''' Only notify code 1 resets the caption and closes the device, so the next click on mPlay
    ''' offers a new file instead of trying to stop.
    ''' </summary>
    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' After finishing songs/music sets text to default

        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If

    End Sub

    ''' <summary>
    ''' Reads the saved agent name and cursor file name, each from the first line of a cookie file
    ''' in System Files. OpenOrCreate creates a missing file empty, and ReadLine then returns
    ''' Nothing, which the agent branch turns into "Merlin".
    ''' </summary>
    Private Sub Init()
        Dim FS As New FileStream(Application.StartupPath + "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim SR As New StreamReader(FS)
        Dim FC As New FileStream(Application.StartupPath + "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim SC As New StreamReader(FC)
        Dim CursorName As String


        'Load Names from File

        Try
            'Retrieve agent data from file
            SR.BaseStream.Seek(0, SeekOrigin.Begin)
            TempMSagent = SR.ReadLine()
            FS.Close()
            SR.Close()
            'prevent a program crash if file is damaged or deleted
            If TempMSagent Is Nothing Then
                TempMSagent = "Merlin"
            End If
            'prevent a crash if agent is not installed
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        Try
            'Retrieve cursor data from file
            SC.BaseStream.Seek(0, SeekOrigin.Begin)
            CursorName = SC.ReadLine()
            ' The cursor is built before the streams close, so if building it fails, the Catch
            ' closes FC and falls back to the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + CursorName)
            FC.Close()
            SC.Close()
        Catch ex As Exception
            FC.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens the compiled help file in the startup folder, with this form as owner.
    ''' </summary>
    Private Sub MnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub

    ''' <summary>
    ''' Toolbar twin of mPlay_Click. It reads and writes mPlay.Text too, so the menu and the toolbar
    ''' share one on/off state.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim Dlg As New GetSoundFiles
        Dim dr As DialogResult
        Dim TempFile As String
        If mPlay.Text = "Play Music - On" Then
            'Select Music to play
            dr = Dlg.ShowDialog
            If dr = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            Else
                TempFile = Dlg.NewFileName
            End If
            If TempFile = Nothing Then Exit Sub
            'Open MultiMedia File
            AxMMControl1.FileName = TempFile
            'Open control
            AxMMControl1.Command = "Open"
            'play
            AxMMControl1.Command = "Play"
            'Change caption
            mPlay.Text = "Play Music - Off"
            Exit Sub
        End If
        'Stop Music
        AxMMControl1.Command = "stop"
        AxMMControl1.Command = "Close"
        mPlay.Text = "Play Music - On"
    End Sub

    ''' <summary>
    ''' Toolbar version of mCursor_Click, with the same behaviour.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim Dlg As New MyCursors
        Dim dr As DialogResult
        dr = Dlg.ShowDialog
        If dr <> Windows.Forms.DialogResult.Cancel Then
            TempCursor = Dlg.NewCursor
            If TempCursor <> Nothing Then
                'replace old cursor with New cursor
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        System.Threading.Thread.Sleep(2000) 'give time to read message
    End Sub

    ''' <summary>
    ''' Toolbar version of mSpeechChar_Click: the old agent is unloaded before the new one is
    ''' loaded.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim Dlg As New MSagents
        Dim dr As DialogResult
        dr = Dlg.ShowDialog
        If dr <> Windows.Forms.DialogResult.Cancel AndAlso Dlg.MSagent <> Nothing Then

            'Unload Old Agent
            CtlAgent.UnloadAgent(TempMSagent)

            'Assign New Agent
            TempMSagent = Dlg.MSagent
            CtlAgent.loadAgent(TempMSagent)
            CtlAgent.playAgent("Pleased")
            CtlAgent.speakAgent("Thank you")
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Toolbar version of MnuHelp_Click; both open the same help file beside the executable.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Help.ShowHelp(Me, Application.StartupPath + "\evtelorhelp.chm")
    End Sub
End Class
