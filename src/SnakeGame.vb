' Runs a grid-based snake game on a form, with extras for an animated agent, custom cursors, music
' and help. Each frame is drawn into an off-screen bitmap and then copied to the window.
' Timer_Tick advances the snake, checks for collisions and food, then calls Buffer to redraw and
' Draw to show the result. Key presses only queue directions into KeyBuffer, and the tick takes
' them one at a time. The snake lives in Segment as a ring: Fram indexes the head and Bak the
' tail, and each step moves the tail cell in front of the head.
Imports System.IO
Imports System.Windows.Forms.Cursor
Imports System.Windows.Forms.Application

Public Class SnakeGame

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Holds one grid cell position in pixels; cells are 12 pixels apart and are drawn as 10-pixel
    ''' circles.
    ''' </summary>
    Private Structure SGMNT
        Dim X As Short
        Dim Y As Short
    End Structure
    Private B As Bitmap
    Private G As Graphics
    Private M As Graphics
    ''' <summary>
    ''' Ring of snake cells where only indexes 0 to Length are live. NewGame parks the rest at X =
    ''' -12, outside every grid column, so the collision scan over the whole array cannot match
    ''' them.
    ''' </summary>
    Private Segment(890) As SGMNT
    Private GamePoint As SGMNT
    Private Center As New StringFormat
    ''' <summary>
    ''' Index of the tail cell, which the next tick overwrites to make the new head; it runs from 0
    ''' to Length and then wraps to 0.
    ''' </summary>
    Private Bak As Short
    Private Length As Short
    Private Fram As Short
    ''' <summary>
    ''' Current direction: 1 left, 2 up, 3 right, 4 down (the arrow key code minus 36). It stays 0
    ''' until the first arrow is taken, which keeps the snake still.
    ''' </summary>
    Private PlayerKey As Short
    ''' <summary>
    ''' Queue of up to five pending directions, where 0 marks an empty slot, so several presses
    ''' within one tick are kept in order.
    ''' </summary>
    Private KeyBuffer(4) As Short
    Private GameOver As Boolean
    Private Score As Short
    Private Paused As Boolean
    ''' <summary>
    ''' Last direction queued; its parity gives the axis (odd is horizontal, even is vertical).
    ''' NewGame sets it to -1 because -1 Mod 2 is -1, which matches neither 0 nor 1, so the first
    ''' arrow is always accepted.
    ''' </summary>
    Private LastKey As Short
    ''' <summary>
    ''' 396 = 33 * 12 and 324 = 27 * 12, so the field holds exactly 33 by 27 cells and wrapping
    ''' lands on column or row 0.
    ''' </summary>
    Private Const SPEL_WIDTH = 396
    Private Const SPEL_HEIGHT = 324
    Private BackCol As Color = Color.FromArgb(123, 174, 107)
    Private TextCol As Color = Color.FromArgb(50, 71, 45)
    Dim CtlAgent As New MyAgentFunctions
    Private TempMSagent As String
    Private TempCursor As String
    Public Declare Function ExtractIcon Lib "shell32.dll" Alias "ExtractIconA" _
    (ByVal hInst As Integer, ByVal lpszExeFileName As String, _
    ByVal nIconIndex As Integer) As Integer


    Private Sub Snake_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = New Icon(StartupPath & "\System Files\logo.ico")
        Me.BackColor = BackCol
        Me.ClientSize = New Size(SPEL_WIDTH, SPEL_HEIGHT)
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Use arrow keys to play the game and hit the white ball")
        ' Blocks the UI thread for four seconds while the agent greets, before the board is built.
        Threading.Thread.Sleep(4000)
        ' The bitmap and G must exist before NewGame, because NewGame calls Buffer, which draws
        ' into G; M draws on the form itself.
        B = New Bitmap(SPEL_WIDTH, SPEL_HEIGHT)
        G = Graphics.FromImage(B)
        M = Me.CreateGraphics
        G.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        Center.Alignment = StringAlignment.Center
        NewGame()
        Draw()
    End Sub

    Private Sub Draw()
        M.DrawImage(B, New Point(0, 0))
    End Sub

    Private Sub Buffer()
        G.Clear(BackCol)
        Dim i As Integer
        For i = 0 To Length
            ' Draws every live cell except those sharing the tail's position, which appear only
            ' once through the tail itself. At the start all three cells sit on one spot, so a
            ' single circle shows.
            If i = Bak OrElse Not (Segment(Bak).X = Segment(i).X And Segment(Bak).Y = Segment(i).Y) Then
                G.FillEllipse(Brushes.Black, New Rectangle(Segment(i).X, Segment(i).Y, 10, 10))
            End If
        Next i
        G.FillEllipse(Brushes.White, New Rectangle(GamePoint.X, GamePoint.Y, 10, 10))
        Using TextBrush As New SolidBrush(TextCol)
            G.DrawString(Score.ToString, Font, TextBrush, 10, 10)
        End Using
    End Sub

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        Dim i As Integer
        ' After a collision the interval is 3000 ms, so this branch restarts the game three
        ' seconds later.
        If GameOver = True Then NewGame() : Draw() : Exit Sub
        ' Moves the front of the queue into PlayerKey and shifts the rest left, so at most one
        ' direction change applies per tick.
        If KeyBuffer(0) <> Nothing AndAlso PlayerKey <> KeyBuffer(0) Then
            PlayerKey = KeyBuffer(0)
            For i = 1 To KeyBuffer.Length - 1
                KeyBuffer(i - 1) = KeyBuffer(i)
                KeyBuffer(i) = Nothing
            Next i
        End If
        Select Case PlayerKey
            Case 1
                Segment(Bak).X = Segment(Fram).X - 12
                ' Moving left from X = 0 means the head is on the left edge, so the new head wraps
                ' to 396 - 12 = 384, the last column.
                If Segment(Fram).X = 0 Then Segment(Bak).X = SPEL_WIDTH - 12
                Segment(Bak).Y = Segment(Fram).Y
            Case 2
                Segment(Bak).Y = Segment(Fram).Y - 12
                If Segment(Fram).Y = 0 Then Segment(Bak).Y = SPEL_HEIGHT - 12
                Segment(Bak).X = Segment(Fram).X
            Case 3
                Segment(Bak).X = Segment(Fram).X + 12
                If Segment(Fram).X = SPEL_WIDTH - 12 Then Segment(Bak).X = 0
                Segment(Bak).Y = Segment(Fram).Y
            Case 4
                Segment(Bak).Y = Segment(Fram).Y + 12
                If Segment(Fram).Y = SPEL_HEIGHT - 12 Then Segment(Bak).Y = 0
                Segment(Bak).X = Segment(Fram).X
            Case 0
                Exit Sub
        End Select
        ' The moved cell becomes the head and the tail index advances around the ring; with Length
        ' 2, Bak goes 0, 1, 2, 0.
        Fram = Bak
        If Bak = Length Then Bak = 0 Else Bak += 1
        ' Scans the whole array for any other cell on the head's position. A hit ends the game,
        ' and the Game Over text stays on screen until the restart tick.
        For i = 0 To Segment.Length - 1
            If i <> Fram And Segment(Fram).X = Segment(i).X And _
            Segment(Fram).Y = Segment(i).Y Then
                GameOver = True
                Timer.Interval = 3000
                G.DrawString("Game Over", Font, New SolidBrush(TextCol), _
                198, 262, Center)
                Draw()
                Exit Sub
            End If
        Next i
        ' Eating raises Length. The cell at the new index still sits at X = -12; it joins the ring
        ' when Bak reaches it, and that tick moves it in front of the head.
        If GamePoint.X = Segment(Fram).X And GamePoint.Y = Segment(Fram).Y Then
            NewPoint()
            Score += 1
            Length += 1
        End If
        Buffer()
        Draw()
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim i As Integer
        ' PlayerKey And a Boolean works bitwise, with True as -1. The test is nonzero only when a
        ' direction has been chosen, the game is not over and key code 13 (Enter) was pressed.
        If PlayerKey And (Not GameOver And e.KeyCode = 13) Then
            Paused = Not Paused
            If Paused = True Then
                Timer.Enabled = False
                G.DrawString("Paused", Font, New SolidBrush(TextCol), _
                198, 262, Center)
            Else
                ' Resuming calls Buffer so the redrawn board no longer shows the Paused text.
                Timer.Enabled = True
                Buffer()
            End If
            Draw()
        End If
        If Not Paused And Not GameOver And _
        e.KeyCode > 36 And e.KeyCode < 41 Then
            ' Accepts an arrow only when it changes axis from the last queued one. After left (1),
            ' up (2) or down (4) are taken, but left and right (3) are ignored, which blocks
            ' reversing into the body.
            If LastKey Mod 2 <> (e.KeyCode - 36) Mod 2 Then
                For i = 0 To KeyBuffer.Length - 1
                    If KeyBuffer(i) = Nothing Then
                        KeyBuffer(i) = e.KeyCode - 36
                        LastKey = KeyBuffer(i)
                        Exit For
                    End If
                Next i
            End If
        End If
    End Sub

    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Draw()
    End Sub

    ''' <summary>
    ''' Assigning Nothing sets the Short and Boolean fields to 0 and False, so the snake waits for
    ''' an arrow and ticks run every 100 ms.
    ''' </summary>
    Private Sub NewGame()
        Dim i As Integer
        Randomize()
        NewPoint()
        Score = Nothing
        Length = 2
        Fram = Nothing
        Bak = Nothing
        GameOver = Nothing
        Timer.Interval = 100
        PlayerKey = Nothing
        LastKey = -1
        For i = 0 To Length
            ' All starting cells stack at the centre: (396 - 12) / 2 = 192 and (324 - 12) / 2 =
            ' 156, both on the 12-pixel grid.
            Segment(i).X = (SPEL_WIDTH - 12) / 2
            Segment(i).Y = (SPEL_HEIGHT - 12) / 2
        Next i
        For i = Length + 1 To Segment.Length - 1
            Segment(i).X = -12
        Next i
        For i = 0 To KeyBuffer.Length - 1
            KeyBuffer(i) = Nothing
        Next i
        Buffer()
    End Sub

    Private Sub NewPoint()
need:
        ' Picks column 0 to 32 and row 0 to 26 on the grid, and jumps back to pick again while the
        ' point lies on a live cell.
        GamePoint.X = 12 * Int(Rnd() * 33)
        GamePoint.Y = 12 * Int(Rnd() * 27)
        For i As Integer = 0 To Length
            If Segment(i).X = GamePoint.X And GamePoint.Y = Segment(i).Y Then GoTo need
        Next
    End Sub

    Private Sub mSpeechChar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mSpeechChar.Click
        Dim MsagChoose = New MSagents
        If MsagChoose.ShowDialog <> DialogResult.Cancel Then
            If MsagChoose.MSagent <> Nothing Then
                CtlAgent.UnloadAgent(TempMSagent)
                TempMSagent = MsagChoose.MSagent
                CtlAgent.loadAgent(TempMSagent)
                CtlAgent.playAgent("Pleased")
                CtlAgent.speakAgent("Thank you")
            End If
        End If
        ' Blocks the UI thread for two seconds while the agent reacts.
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mMoveAgent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mMoveAgent.Click
        Dim MoveAgent As New MoveAgent
        If MoveAgent.ShowDialog <> DialogResult.Cancel Then
            Dim TempLocX As Integer = MoveAgent.TempLocX
            Dim TempLocY As Integer = MoveAgent.TempLocY
            CtlAgent.MoveAgent(TempLocX, TempLocY)
        End If
    End Sub

    Private Sub mCursors_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mCursors.Click
        Dim MsCurs As New MyCursors()
        If MsCurs.ShowDialog <> DialogResult.Cancel Then
            TempCursor = MsCurs.NewCursor
            If TempCursor <> Nothing Then
                Me.Cursor = New Cursor(StartupPath & "\MyCursors\" & TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If
        Threading.Thread.Sleep(2000)
    End Sub

    Private Sub mPlay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim GetMusFile As New GetSoundFiles()
        ' The menu text holds the music state. When it reads On, a chosen file is opened and
        ' played and the text flips to Off; otherwise playback stops and the device closes.
        If mPlay.Text = "Play Music - On" Then
            If GetMusFile.ShowDialog() <> DialogResult.Cancel Then
                Dim Finame As String
                Finame = GetMusFile.NewFileName
                If Finame <> Nothing Then
                    AxMMControl1.FileName = Finame
                    AxMMControl1.Command = "Open"
                    AxMMControl1.Command = "Play"
                    mPlay.Text = "Play Music - Off"
                End If
            End If
        Else
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    Private Sub Init()
        ' OpenOrCreate makes an empty cookie file if none exists; ReadLine then returns Nothing,
        ' so the agent falls back to Merlin.
        Dim AgentCookieId As New FileStream(StartupPath & "\System Files\AgentCookie.dat", FileMode.OpenOrCreate)
        Dim ctlsr As New StreamReader(AgentCookieId)
        Dim CursorCookieId As New FileStream(StartupPath & "\System Files\CursorCookie.dat", FileMode.OpenOrCreate)
        Dim curssr As New StreamReader(CursorCookieId)
        Try
            ctlsr.BaseStream.Seek(0, SeekOrigin.Begin)
            Dim tmstr As String = ctlsr.ReadLine()
            AgentCookieId.Close()
            ctlsr.Close()
            TempMSagent = tmstr
            If TempMSagent Is Nothing Then TempMSagent = "Merlin"
        Catch ex As Exception
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try
        Try
            curssr.BaseStream.Seek(0, SeekOrigin.Begin)
            Dim crstr As String = curssr.ReadLine()
            ' The first line names a cursor file under MyCursors; if reading or loading it throws,
            ' the catch block sets the default cursor.
            Me.Cursor = New Cursor(StartupPath & "\MyCursors\" & crstr)
            CursorCookieId.Close()
            curssr.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            CursorCookieId.Close()
        End Try
    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' On notify code 1 the menu is reset to On and the device is closed, so the next Play
        ' click opens a file afresh.
        If e.notifyCode = 1 Then
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub

    ''' <summary>
    ''' Stops the timer and lets the agent say goodbye during a five-second blocking wait. Then it
    ''' unloads the agent and disposes any custom cursor.
    ''' </summary>
    Private Sub SnakeGame_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Timer.Enabled = False
        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")
        Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()
        Me.Close()
    End Sub

    Private Sub MnuHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnuHelp.Click
        Help.ShowHelp(Me, StartupPath & "\evtelorhelp.chm")
    End Sub
End Class
