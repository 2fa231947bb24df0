' Runs a dodge game on one form: the player presses a mouse button on MainBox to start a round,
' drags it to stay clear of four moving boxes, and the round ends on a hit or when that button is
' released. Three timers drive play: Timer1 checks hits, bounces and moves the boxes each tick,
' CountTime counts the score in GameTime, and IncreaseSpeed raises Speed. Each box's direction is
' a string in its Tag, written by CheckHit, CheckBounce and GameOver and read by MoveBox. Typed
' keys build up in CheatLabel, whose change handler matches whole codes that toggle modes or
' recolour the form. Load reads the agent and cursor names from two files, and menu and toolbar
' items choose music, cursors, agents and help.
Imports System.IO

Public Class BlockForm
    ''' <summary>
    ''' Drives the animated agent character. Load loads the character named in TempMSagent, and the
    ''' greeting, the menu choices and the close handler play animations and speech through this
    ''' object.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' Name of the agent character in use. Init sets it from the first line of the agent file, or
    ''' to "Merlin" when that file is empty. GetNewAgent replaces it, and it is passed back when the
    ''' character is unloaded.
    ''' </summary>
    Dim TempMSagent As String
    ''' <summary>
    ''' Cursor file name picked in GetNewCursor. It is resolved under the MyCursors folder beside
    ''' the executable.
    ''' </summary>
    Dim TempCursor As String

    ''' <summary>
    ''' True from StartGame until GameOver. While it is False, Timer1, MouseMove and HalfCount do
    ''' nothing, and only then does MouseDown start a game.
    ''' </summary>
    Dim GameOn As Boolean
    ''' <summary>
    ''' Start positions captured in Load: index 0 to 3 hold Box1 to Box4 and index 4 holds MainBox.
    ''' GameOver moves every box back to these values, and index 5 is not read.
    ''' </summary>
    Dim StartL(5), StartT(5) As Integer 'starting x and y of 4 boxes and 1 big box
    ''' <summary>
    ''' Pixels each box moves per Timer1 tick along each axis it travels on. A diagonal box
    ''' therefore moves Speed on X and Speed on Y in the same tick.
    ''' </summary>
    Dim Speed As Integer
    ''' <summary>
    ''' Speed a new game begins at. Load sets it to 1.
    ''' </summary>
    Dim StartSpeed As Integer

    ''' <summary>
    ''' When True, dragging may carry MainBox past the form's edges. The "screen" code toggles it.
    ''' </summary>
    Dim OffScreen As Boolean
    ''' <summary>
    ''' When True, CheckHit still detects contact but does not call GameOver. The "god" code toggles
    ''' it.
    ''' </summary>
    Dim GodMode As Boolean
    ''' <summary>
    ''' When True, IncreaseSpeed draws a random Speed up to ConstSpeed instead of adding one. The
    ''' "rand" code toggles it.
    ''' </summary>
    Dim RandSpeedMode As Boolean
    ''' <summary>
    ''' When True, IncreaseSpeed changes nothing at all. The "lock" code toggles it.
    ''' </summary>
    Dim SpeedLocked As Boolean
    ''' <summary>
    ''' When True, GameOver reports the raw CountTime count instead of dividing it by 100. The
    ''' "quick" code toggles it.
    ''' </summary>
    Dim QuickTime As Boolean

    ''' <summary>
    ''' Box colour saved when spikes or go buttons are switched on. It is written back to the four
    ''' boxes when that mode is switched off.
    ''' </summary>
    Dim OldColor As System.Drawing.Color
    ''' <summary>
    ''' When True, HalfCount ticks recolour the form through RandColorGenerator. The "color" code
    ''' toggles this flag together with the HalfCount timer.
    ''' </summary>
    Dim ColorChange As Boolean

    ''' <summary>
    ''' When True, most of CheckHit's overlap cases send the touched box off in a random new
    ''' direction instead of ending the game. The "spikes" code toggles it.
    ''' </summary>
    Dim SpikesActive As Boolean
    ''' <summary>
    ''' Ceiling for random speeds. StartGame sets it to the starting speed, and each IncreaseSpeed
    ''' tick in random mode adds one. Turning "rand" off copies it back into Speed.
    ''' </summary>
    Dim ConstSpeed As Integer

    ''' <summary>
    ''' Button that pressed MainBox to start the current game. Releasing that same button ends the
    ''' round.
    ''' </summary>
    Dim MouseButton As Integer

    ''' <summary>
    ''' Form's back colour as laid out, saved in Load. The c1, c2 and c3 codes and
    ''' RandColorGenerator use it to return to that colour.
    ''' </summary>
    Dim Control As System.Drawing.Color
    ''' <summary>
    ''' Box1's back colour as laid out, saved in Load. The g1, g2 and g3 codes and
    ''' RandColorGenerator use it.
    ''' </summary>
    Dim LightGreen As System.Drawing.Color

    ''' <summary>
    ''' Resets Speed and ConstSpeed to the starting speed, starts the three game timers and zeroes
    ''' the score. Speed changes from the previous round or from cheat codes are discarded here.
    ''' </summary>
    Private Sub StartGame()
        Speed = StartSpeed
        ConstSpeed = Speed


        'turn on timers
        Timer1.Enabled = True
        CountTime.Enabled = True 'increase counttime every 1 mill1 second

        ' Puts the first speed step back at 10 seconds for each game. The first IncreaseSpeed tick
        ' shortens the interval to 5 seconds, so without this reset a later game would ramp up
        ' sooner.
        IncreaseSpeed.Interval = 10000
        IncreaseSpeed.Enabled = True 'increase speed every interval

        GameOn = True 'game is running
        ' CountTime_Tick adds to this text numerically, so it must hold a number before CountTime
        ' first fires.
        GameTime.Text = "0"

    End Sub

    ''' <summary>
    ''' Game loop tick. Hits are checked before the boxes bounce and move.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'check to game running
        If GameOn Then
            CheckHit()
            ' If CheckHit ended the round, GameOver has already moved the boxes back to their
            ' start points and reset their tags. Leaving here keeps CheckBounce and MoveBox from
            ' shifting them again before the next game.
            If Not GameOn Then Exit Sub
            CheckBounce()
            MoveBox()
        End If
    End Sub

    ''' <summary>
    ''' Moves each of the four boxes by Speed pixels in the direction named by its Tag. Top grows
    ''' downward, so "up" subtracts from Top and "left" subtracts from Left, and a diagonal changes
    ''' both. For example, with Speed 3 a box at Left 100, Top 50 tagged "rightup" ends at Left 103,
    ''' Top 47.
    ''' </summary>
    Private Sub MoveBox()

        'move box one or four blocks
        Dim Direction As String
        For i As Integer = 1 To 4 '4 blocks
            If i = 1 Then 'block 1
                ' Tag holds the box's direction string, written by CheckHit, CheckBounce and
                ' GameOver.
                Direction = Box1.Tag
                Select Case Direction
                    Case "left"
                        Box1.Left = Box1.Left - Speed
                    Case "right"
                        Box1.Left = Box1.Left + Speed
                    Case "up"
                        Box1.Top = Box1.Top - Speed
                    Case "down"
                        Box1.Top = Box1.Top + Speed
                    Case "leftup"
                        Box1.Left = Box1.Left - Speed
                        Box1.Top = Box1.Top - Speed
                    Case "rightup"
                        Box1.Left = Box1.Left + Speed
                        Box1.Top = Box1.Top - Speed
                    Case "leftdown"
                        Box1.Left = Box1.Left - Speed
                        Box1.Top = Box1.Top + Speed
                    Case "rightdown"
                        Box1.Left = Box1.Left + Speed
                        Box1.Top = Box1.Top + Speed
                    Case Else
                        ' Any tag other than the eight directions is shown in a message box, and
                        ' this box does not move on this tick.
                        MsgBox(Direction)
                End Select
            ElseIf i = 2 Then 'block 2
                ' Same eight cases as Box1, applied to Box2. Box3 and Box4 below follow the same
                ' pattern.
                Direction = Box2.Tag
                Select Case Direction
                    Case "left"
                        Box2.Left = Box2.Left - Speed
                    Case "right"
                        Box2.Left = Box2.Left + Speed
                    Case "up"
                        Box2.Top = Box2.Top - Speed
                    Case "down"
                        Box2.Top = Box2.Top + Speed
                    Case "leftup"
                        Box2.Left = Box2.Left - Speed
                        Box2.Top = Box2.Top - Speed
                    Case "rightup"
                        Box2.Left = Box2.Left + Speed
                        Box2.Top = Box2.Top - Speed
                    Case "leftdown"
                        Box2.Left = Box2.Left - Speed
                        Box2.Top = Box2.Top + Speed
                    Case "rightdown"
                        Box2.Left = Box2.Left + Speed
                        Box2.Top = Box2.Top + Speed
                    Case Else
                        MsgBox(Direction)
                End Select
            ElseIf i = 3 Then 'block 3
                Direction = Box3.Tag
                Select Case Direction
                    Case "left"
                        Box3.Left = Box3.Left - Speed
                    Case "right"
                        Box3.Left = Box3.Left + Speed
                    Case "up"
                        Box3.Top = Box3.Top - Speed
                    Case "down"
                        Box3.Top = Box3.Top + Speed
                    Case "leftup"
                        Box3.Left = Box3.Left - Speed
                        Box3.Top = Box3.Top - Speed
                    Case "rightup"
                        Box3.Left = Box3.Left + Speed
                        Box3.Top = Box3.Top - Speed
                    Case "leftdown"
                        Box3.Left = Box3.Left - Speed
                        Box3.Top = Box3.Top + Speed
                    Case "rightdown"
                        Box3.Left = Box3.Left + Speed
                        Box3.Top = Box3.Top + Speed
                    Case Else
                        MsgBox(Direction)
                End Select
            ElseIf i = 4 Then 'block 4
                Direction = Box4.Tag
                Select Case Direction
                    Case "left"
                        Box4.Left = Box4.Left - Speed
                    Case "right"
                        Box4.Left = Box4.Left + Speed
                    Case "up"
                        Box4.Top = Box4.Top - Speed
                    Case "down"
                        Box4.Top = Box4.Top + Speed
                    Case "leftup"
                        Box4.Left = Box4.Left - Speed
                        Box4.Top = Box4.Top - Speed
                    Case "rightup"
                        Box4.Left = Box4.Left + Speed
                        Box4.Top = Box4.Top - Speed
                    Case "leftdown"
                        Box4.Left = Box4.Left - Speed
                        Box4.Top = Box4.Top + Speed
                    Case "rightdown"
                        Box4.Left = Box4.Left + Speed
                        Box4.Top = Box4.Top + Speed
                    Case Else
                        MsgBox(Direction)
                End Select

            End If
        Next
    End Sub

    ''' <summary>
    ''' Tests MainBox against each box with edge comparisons that are all inclusive, so shapes that
    ''' only share a one-pixel edge count as touching. The tests look for MainBox corners inside a
    ''' box, for a box spanning across MainBox's width, and for the box's top corners inside
    ''' MainBox. Without spikes, any match sets Hit. With spikes, most matches give that box a
    ''' random new direction instead. GameOver runs at most once, after all four boxes are checked.
    ''' </summary>
    Private Sub CheckHit()
        Dim BoxBottom As Integer
        Dim BoxRight As Integer
        Dim BoxLeft As Integer
        Dim BoxTop As Integer
        Dim Hit As Boolean

        'get location
        Dim MainLeft As Integer = MainBox.Left
        ' Right and bottom edges are Left plus Width and Top plus Height. For example, MainBox at
        ' Left 200 with Width 100 spans 200 to 300, and both 200 and 300 count as inside in the
        ' tests below.
        Dim MainRight As Integer = MainBox.Left + MainBox.Width

        Dim MainTop As Integer = MainBox.Top
        Dim MainBottom As Integer = MainBox.Top + MainBox.Height

        ' Loads the edges of box i into the shared locals, so one set of overlap tests serves all
        ' four boxes.
        For i As Integer = 1 To 4
            Select Case i
                Case 1
                    'get location
                    BoxLeft = Box1.Left
                    BoxRight = Box1.Left + Box1.Width

                    BoxTop = Box1.Top
                    BoxBottom = Box1.Top + Box1.Height
                Case 2
                    'get location
                    BoxLeft = Box2.Left
                    BoxRight = Box2.Left + Box2.Width

                    BoxTop = Box2.Top
                    BoxBottom = Box2.Top + Box2.Height
                Case 3
                    'get location
                    BoxLeft = Box3.Left
                    BoxRight = Box3.Left + Box3.Width

                    BoxTop = Box3.Top
                    BoxBottom = Box3.Top + Box3.Height

                Case 4
                    'get location
                    BoxLeft = Box4.Left
                    BoxRight = Box4.Left + Box4.Width

                    BoxTop = Box4.Top
                    BoxBottom = Box4.Top + Box4.Height
            End Select

            ' MainBox's left edge lies within the box horizontally. The two tests below then check
            ' its top-left and bottom-left corners.
            If MainLeft >= BoxLeft And MainLeft <= BoxRight Then
                'get X location
                If MainTop >= BoxTop And MainTop <= BoxBottom Then
                    'get Y location
                    'if spikes on box change directions
                    If SpikesActive Then
                        ' Randomize reseeds Rnd from the system timer before each draw.
                        Randomize()
                        ' Rnd returns a value in [0, 1), so Rnd*7+1 falls in [1, 8) and CInt
                        ' rounds it to 1 through 8. CInt rounds halves to even, so 1 comes only
                        ' from [1, 1.5] and 8 only from [7.5, 8). Those two values are each about
                        ' half as likely as 2 through 7. For example, Rnd 0.5 gives 4.5, which
                        ' rounds to 4.
                        Select Case CInt((Rnd() * 7) + 1) ' generate 1 to 8 and pick from it

                            ' Each case writes one direction into box i's Tag. MoveBox applies it
                            ' later in this same tick, after CheckBounce.
                            Case 1
                                If i = 1 Then
                                    Box1.Tag = "left"
                                ElseIf i = 2 Then
                                    Box2.Tag = "left"
                                ElseIf i = 3 Then
                                    Box3.Tag = "left"
                                ElseIf i = 4 Then
                                    Box4.Tag = "left"
                                End If
                            Case 2
                                If i = 1 Then
                                    Box1.Tag = "right"
                                ElseIf i = 2 Then
                                    Box2.Tag = "right"
                                ElseIf i = 3 Then
                                    Box3.Tag = "right"
                                ElseIf i = 4 Then
                                    Box4.Tag = "right"
                                End If
                            Case 3
                                If i = 1 Then
                                    Box1.Tag = "up"
                                ElseIf i = 2 Then
                                    Box2.Tag = "up"
                                ElseIf i = 3 Then
                                    Box3.Tag = "up"
                                ElseIf i = 4 Then
                                    Box4.Tag = "up"
                                End If
                            Case 4
                                If i = 1 Then
                                    Box1.Tag = "down"
                                ElseIf i = 2 Then
                                    Box2.Tag = "down"
                                ElseIf i = 3 Then
                                    Box3.Tag = "down"
                                ElseIf i = 4 Then
                                    Box4.Tag = "down"
                                End If
                            Case 5
                                If i = 1 Then
                                    Box1.Tag = "leftup"
                                ElseIf i = 2 Then
                                    Box2.Tag = "leftup"
                                ElseIf i = 3 Then
                                    Box3.Tag = "leftup"
                                ElseIf i = 4 Then
                                    Box4.Tag = "leftup"
                                End If
                            Case 6
                                If i = 1 Then
                                    Box1.Tag = "leftdown"
                                ElseIf i = 2 Then
                                    Box2.Tag = "leftdown"
                                ElseIf i = 3 Then
                                    Box3.Tag = "leftdown"
                                ElseIf i = 4 Then
                                    Box4.Tag = "leftdown"
                                End If
                            Case 7
                                If i = 1 Then
                                    Box1.Tag = "rightup"
                                ElseIf i = 2 Then
                                    Box2.Tag = "rightup"
                                ElseIf i = 3 Then
                                    Box3.Tag = "rightup"
                                ElseIf i = 4 Then
                                    Box4.Tag = "rightup"
                                End If
                            Case 8
                                If i = 1 Then
                                    Box1.Tag = "rightdown"
                                ElseIf i = 2 Then
                                    Box2.Tag = "rightdown"
                                ElseIf i = 3 Then
                                    Box3.Tag = "rightdown"
                                ElseIf i = 4 Then
                                    Box4.Tag = "rightdown"
                                End If
                        End Select
                    Else
                        ' Without spikes, MainBox's top-left corner inside a box is a hit. The
                        ' game ends after the loop, not here.
                        Hit = True
                    End If
                End If
                'get Y location
                If MainBottom >= BoxTop And MainBottom <= BoxBottom Then
                    'if spikes on box change directions
                    If SpikesActive Then
                        Randomize()
                        ' Bottom-left corner inside the box: the same redirect draw as for the
                        ' top-left corner.
                        Select Case CInt((Rnd() * 7) + 1) ' generate 1 to 8 and pick from it
                            Case 1
                                If i = 1 Then
                                    Box1.Tag = "left"
                                ElseIf i = 2 Then
                                    Box2.Tag = "left"
                                ElseIf i = 3 Then
                                    Box3.Tag = "left"
                                ElseIf i = 4 Then
                                    Box4.Tag = "left"
                                End If
                            Case 2
                                If i = 1 Then
                                    Box1.Tag = "right"
                                ElseIf i = 2 Then
                                    Box2.Tag = "right"
                                ElseIf i = 3 Then
                                    Box3.Tag = "right"
                                ElseIf i = 4 Then
                                    Box4.Tag = "right"
                                End If
                            Case 3
                                If i = 1 Then
                                    Box1.Tag = "up"
                                ElseIf i = 2 Then
                                    Box2.Tag = "up"
                                ElseIf i = 3 Then
                                    Box3.Tag = "up"
                                ElseIf i = 4 Then
                                    Box4.Tag = "up"
                                End If
                            Case 4
                                If i = 1 Then
                                    Box1.Tag = "down"
                                ElseIf i = 2 Then
                                    Box2.Tag = "down"
                                ElseIf i = 3 Then
                                    Box3.Tag = "down"
                                ElseIf i = 4 Then
                                    Box4.Tag = "down"
                                End If
                            Case 5
                                If i = 1 Then
                                    Box1.Tag = "leftup"
                                ElseIf i = 2 Then
                                    Box2.Tag = "leftup"
                                ElseIf i = 3 Then
                                    Box3.Tag = "leftup"
                                ElseIf i = 4 Then
                                    Box4.Tag = "leftup"
                                End If
                            Case 6
                                If i = 1 Then
                                    Box1.Tag = "leftdown"
                                ElseIf i = 2 Then
                                    Box2.Tag = "leftdown"
                                ElseIf i = 3 Then
                                    Box3.Tag = "leftdown"
                                ElseIf i = 4 Then
                                    Box4.Tag = "leftdown"
                                End If
                            Case 7
                                If i = 1 Then
                                    Box1.Tag = "rightup"
                                ElseIf i = 2 Then
                                    Box2.Tag = "rightup"
                                ElseIf i = 3 Then
                                    Box3.Tag = "rightup"
                                ElseIf i = 4 Then
                                    Box4.Tag = "rightup"
                                End If
                            Case 8
                                If i = 1 Then
                                    Box1.Tag = "rightdown"
                                ElseIf i = 2 Then
                                    Box2.Tag = "rightdown"
                                ElseIf i = 3 Then
                                    Box3.Tag = "rightdown"
                                ElseIf i = 4 Then
                                    Box4.Tag = "rightdown"
                                End If
                        End Select
                    Else
                        ' Without spikes, the bottom-left corner inside a box is a hit.
                        Hit = True
                    End If

                End If
            End If

            ' MainBox's right edge lies within the box horizontally. The top-right and
            ' bottom-right corners are tested next.
            If MainRight >= BoxLeft And MainRight <= BoxRight Then
                'get X location
                If MainTop >= BoxTop And MainTop <= BoxBottom Then
                    'get y location
                    'if spikes on box change directions
                    If SpikesActive Then
                        Randomize()
                        ' Top-right corner inside the box: a random redirect with spikes on, a hit
                        ' otherwise.
                        Select Case CInt((Rnd() * 7) + 1) ' generate 1 to 8 and pick from it
                            Case 1
                                If i = 1 Then
                                    Box1.Tag = "left"
                                ElseIf i = 2 Then
                                    Box2.Tag = "left"
                                ElseIf i = 3 Then
                                    Box3.Tag = "left"
                                ElseIf i = 4 Then
                                    Box4.Tag = "left"
                                End If
                            Case 2
                                If i = 1 Then
                                    Box1.Tag = "right"
                                ElseIf i = 2 Then
                                    Box2.Tag = "right"
                                ElseIf i = 3 Then
                                    Box3.Tag = "right"
                                ElseIf i = 4 Then
                                    Box4.Tag = "right"
                                End If
                            Case 3
                                If i = 1 Then
                                    Box1.Tag = "up"
                                ElseIf i = 2 Then
                                    Box2.Tag = "up"
                                ElseIf i = 3 Then
                                    Box3.Tag = "up"
                                ElseIf i = 4 Then
                                    Box4.Tag = "up"
                                End If
                            Case 4
                                If i = 1 Then
                                    Box1.Tag = "down"
                                ElseIf i = 2 Then
                                    Box2.Tag = "down"
                                ElseIf i = 3 Then
                                    Box3.Tag = "down"
                                ElseIf i = 4 Then
                                    Box4.Tag = "down"
                                End If
                            Case 5
                                If i = 1 Then
                                    Box1.Tag = "leftup"
                                ElseIf i = 2 Then
                                    Box2.Tag = "leftup"
                                ElseIf i = 3 Then
                                    Box3.Tag = "leftup"
                                ElseIf i = 4 Then
                                    Box4.Tag = "leftup"
                                End If
                            Case 6
                                If i = 1 Then
                                    Box1.Tag = "leftdown"
                                ElseIf i = 2 Then
                                    Box2.Tag = "leftdown"
                                ElseIf i = 3 Then
                                    Box3.Tag = "leftdown"
                                ElseIf i = 4 Then
                                    Box4.Tag = "leftdown"
                                End If
                            Case 7
                                If i = 1 Then
                                    Box1.Tag = "rightup"
                                ElseIf i = 2 Then
                                    Box2.Tag = "rightup"
                                ElseIf i = 3 Then
                                    Box3.Tag = "rightup"
                                ElseIf i = 4 Then
                                    Box4.Tag = "rightup"
                                End If
                            Case 8
                                If i = 1 Then
                                    Box1.Tag = "rightdown"
                                ElseIf i = 2 Then
                                    Box2.Tag = "rightdown"
                                ElseIf i = 3 Then
                                    Box3.Tag = "rightdown"
                                ElseIf i = 4 Then
                                    Box4.Tag = "rightdown"
                                End If
                        End Select
                    Else
                        Hit = True
                    End If
                End If
                ' For the bottom-right corner, Hit is set whether or not spikes are on. With
                ' spikes active, this corner alone can still end the round unless GodMode is on.
                If MainBottom >= BoxTop And MainBottom <= BoxBottom Then
                    Hit = True
                End If
            End If

            'is box in mainbox
            If MainLeft <= BoxLeft And MainRight >= BoxRight Then
                'get X location
                If MainTop >= BoxTop And MainTop <= BoxBottom Then
                    'get y location
                    Hit = True
                End If
                ' This span test covers a box that fits between MainBox's left and right edges and
                ' crosses its top or bottom edge, where no MainBox corner lies inside the box.
                ' Both the top check above and this bottom check set Hit even with spikes on.
                If MainBottom >= BoxTop And MainBottom <= BoxBottom Then
                    Hit = True
                End If
            End If

            ' Reverse test: the box's own top corners inside MainBox. This catches a smaller box
            ' entering from below. For example, with MainBox spanning 200 to 300 across and 100 to
            ' 150 down, a box at Left 220, Top 140 matches on both tests and sets Hit.
            If BoxTop >= MainTop And BoxTop <= MainBottom Then
                'if the top side is inside of the block then be boom'
                If BoxLeft >= MainLeft And BoxLeft <= MainRight Then
                    ' The box's top-left corner inside MainBox is a hit even with spikes on.
                    Hit = True
                End If

                If BoxRight >= MainLeft And BoxRight <= MainRight Then
                    '        'if the right side is inside of the block then be boom'
                    If Not SpikesActive Then
                        ' The box's top-right corner inside MainBox is a hit without spikes. With
                        ' spikes it gives the box a new random direction.
                        Hit = True
                    Else
                        Randomize()
                        Select Case CInt((Rnd() * 7) + 1) ' generate 1 to 8 and pick from it

                            Case 1
                                If i = 1 Then
                                    Box1.Tag = "left"
                                ElseIf i = 2 Then
                                    Box2.Tag = "left"
                                ElseIf i = 3 Then
                                    Box3.Tag = "left"
                                ElseIf i = 4 Then
                                    Box4.Tag = "left"
                                End If
                            Case 2
                                If i = 1 Then
                                    Box1.Tag = "right"
                                ElseIf i = 2 Then
                                    Box2.Tag = "right"
                                ElseIf i = 3 Then
                                    Box3.Tag = "right"
                                ElseIf i = 4 Then
                                    Box4.Tag = "right"
                                End If
                            Case 3
                                If i = 1 Then
                                    Box1.Tag = "up"
                                ElseIf i = 2 Then
                                    Box2.Tag = "up"
                                ElseIf i = 3 Then
                                    Box3.Tag = "up"
                                ElseIf i = 4 Then
                                    Box4.Tag = "up"
                                End If
                            Case 4
                                If i = 1 Then
                                    Box1.Tag = "down"
                                ElseIf i = 2 Then
                                    Box2.Tag = "down"
                                ElseIf i = 3 Then
                                    Box3.Tag = "down"
                                ElseIf i = 4 Then
                                    Box4.Tag = "down"
                                End If
                            Case 5
                                If i = 1 Then
                                    Box1.Tag = "leftup"
                                ElseIf i = 2 Then
                                    Box2.Tag = "leftup"
                                ElseIf i = 3 Then
                                    Box3.Tag = "leftup"
                                ElseIf i = 4 Then
                                    Box4.Tag = "leftup"
                                End If
                            Case 6
                                If i = 1 Then
                                    Box1.Tag = "leftdown"
                                ElseIf i = 2 Then
                                    Box2.Tag = "leftdown"
                                ElseIf i = 3 Then
                                    Box3.Tag = "leftdown"
                                ElseIf i = 4 Then
                                    Box4.Tag = "leftdown"
                                End If
                            Case 7
                                If i = 1 Then
                                    Box1.Tag = "rightup"
                                ElseIf i = 2 Then
                                    Box2.Tag = "rightup"
                                ElseIf i = 3 Then
                                    Box3.Tag = "rightup"
                                ElseIf i = 4 Then
                                    Box4.Tag = "rightup"
                                End If
                            Case 8
                                If i = 1 Then
                                    Box1.Tag = "rightdown"
                                ElseIf i = 2 Then
                                    Box2.Tag = "rightdown"
                                ElseIf i = 3 Then
                                    Box3.Tag = "rightdown"
                                ElseIf i = 4 Then
                                    Box4.Tag = "rightdown"
                                End If
                        End Select
                    End If
                End If
            End If
        Next

        ' Hit only builds up during the loop, so one GameOver call follows however many boxes
        ' overlapped. With GodMode on, the game goes on, but spike redirections above still take
        ' effect.
        If Hit And Not GodMode Then
            GameOver()
        End If
    End Sub
    ''' <summary>
    ''' Ends a round: stops the three game timers, shows the score and resets the layout for the
    ''' next game. The message box is modal, so the boxes return to their start points only after
    ''' the player dismisses it.
    ''' </summary>
    Private Sub GameOver()
        'turn off timers
        Timer1.Enabled = False
        CountTime.Enabled = False
        IncreaseSpeed.Enabled = False

        GameOn = False 'game isnot running

        Dim Message As String
        Dim Temp As Double

        ' GameTime's text is converted to Double here. CountTime_Tick keeps it numeric, and
        ' StartGame and GameOver reset it to "0".
        Temp = GameTime.Text
        ' Converts the tick count for display. For example, 1234 ticks is reported as 12.34
        ' seconds normally, or as 1234 with QuickTime on.
        If (QuickTime = False) Then Temp = Temp / 100
        Message = "You lasted " & Temp & " seconds."
        MsgBox(Message, MsgBoxStyle.Exclamation, "Game Over")

        ' Puts each box back where Load found it, using the index order Box1 to Box4, then
        ' MainBox.
        Box1.Left = StartL(0)
        Box2.Left = StartL(1)
        Box3.Left = StartL(2)
        Box4.Left = StartL(3)
        MainBox.Left = StartL(4)

        Box1.Top = StartT(0)
        Box2.Top = StartT(1)
        Box3.Top = StartT(2)
        Box4.Top = StartT(3)
        MainBox.Top = StartT(4)

        ' Fixed diagonal starting directions for the next game: Box1 heads right and down, Box2
        ' left and down, Box3 right and up, and Box4 left and up.
        Box1.Tag = "rightdown"
        Box2.Tag = "leftdown"
        Box3.Tag = "rightup"
        Box4.Tag = "leftup"

        ' Zeroes the score shown between rounds.
        GameTime.Text = "0"
    End Sub
    ''' <summary>
    ''' Uses each box's Tag to choose which form edges matter. A box moving right compares its right
    ''' edge with the form width, a box moving up checks Top against 0, and so on. The bottom limit
    ''' is the form height less 25. When a relevant edge is reached, the Tag is replaced by one of
    ''' the eight directions at random. That draw is not kept away from the edge, so a box still
    ''' past the edge on the next tick is checked again and re-rolled until a roll takes it back.
    ''' </summary>
    Private Sub CheckBounce()
        Dim Direction As String
        Dim Top As Integer
        Dim Left As Integer
        Dim Height As Integer
        Dim Width As Integer

        ' Each of the eight direction cases below sets this flag before it is read.
        Dim BounceBack As Boolean 'true = bounce
        For i As Integer = 1 To 4 '4 blocks
            Select Case i
                Case 1 'block 1
                    Direction = Box1.Tag
                    Top = Box1.Top
                    Left = Box1.Left
                    Height = Box1.Height
                    Width = Box1.Width
                Case 2
                    Direction = Box2.Tag
                    Top = Box2.Top
                    Left = Box2.Left
                    Height = Box2.Height
                    Width = Box2.Width
                Case 3
                    Direction = Box3.Tag
                    Top = Box3.Top
                    Left = Box3.Left
                    Height = Box3.Height
                    Width = Box3.Width
                Case 4
                    Direction = Box4.Tag
                    Top = Box4.Top
                    Left = Box4.Left
                    Height = Box4.Height
                    Width = Box4.Width

            End Select

            Select Case Direction
                Case "rightup"
                    ' An upward diagonal bounces on the top edge first; otherwise it bounces if
                    ' its right side has reached the form width.
                    If Top <= 0 Then
                        BounceBack = True
                    ElseIf Left + Width >= Me.Width Then
                        BounceBack = True
                    Else
                        BounceBack = False
                    End If
                Case "leftup"
                    If Top <= 0 Then
                        BounceBack = True
                    ElseIf Left <= 0 Then
                        BounceBack = True
                    Else
                        BounceBack = False
                    End If
                Case "rightdown"
                    ' Example: with a form height of 400, a box 30 high moving down bounces once
                    ' Top reaches 345, because 345 + 30 >= 375.
                    If Top + Height >= (Me.Height - 25) Then
                        BounceBack = True '25 is height of toolbar 
                    ElseIf Left + Width >= Me.Width Then
                        BounceBack = True
                    Else
                        BounceBack = False
                    End If
                Case "leftdown"
                    If Left <= 0 Then
                        BounceBack = True
                    ElseIf Top + Height >= (Me.Height - 25) Then
                        BounceBack = True
                    Else
                        BounceBack = False
                    End If
                Case "right"
                    If Left + Width >= Me.Width Then
                        BounceBack = True
                    Else
                        BounceBack = False
                    End If

                Case "left"
                    If Left <= 0 Then
                        BounceBack = True
                    Else
                        BounceBack = False
                    End If
                Case "up"
                    If Top <= 0 Then
                        BounceBack = True
                    Else
                        BounceBack = False
                    End If
                Case "down"
                    If Top + Height >= (Me.Height - 25) Then
                        BounceBack = True
                    Else
                        BounceBack = False
                    End If
            End Select

            If BounceBack = True Then

                Randomize()
                ' Same 1-to-8 draw as in CheckHit. Because CInt rounds, 1 and 8 are about half as
                ' likely as the middle values.
                Select Case CInt((Rnd() * 7) + 1) ' generate 1 to 8 and pick from it


                    Case 1
                        If i = 1 Then
                            Box1.Tag = "left"
                        ElseIf i = 2 Then
                            Box2.Tag = "left"
                        ElseIf i = 3 Then
                            Box3.Tag = "left"
                        ElseIf i = 4 Then
                            Box4.Tag = "left"
                        End If
                    Case 2
                        If i = 1 Then
                            Box1.Tag = "right"
                        ElseIf i = 2 Then
                            Box2.Tag = "right"
                        ElseIf i = 3 Then
                            Box3.Tag = "right"
                        ElseIf i = 4 Then
                            Box4.Tag = "right"
                        End If
                    Case 3
                        If i = 1 Then
                            Box1.Tag = "up"
                        ElseIf i = 2 Then
                            Box2.Tag = "up"
                        ElseIf i = 3 Then
                            Box3.Tag = "up"
                        ElseIf i = 4 Then
                            Box4.Tag = "up"
                        End If
                    Case 4
                        If i = 1 Then
                            Box1.Tag = "down"
                        ElseIf i = 2 Then
                            Box2.Tag = "down"
                        ElseIf i = 3 Then
                            Box3.Tag = "down"
                        ElseIf i = 4 Then
                            Box4.Tag = "down"
                        End If
                    Case 5
                        If i = 1 Then
                            Box1.Tag = "leftup"
                        ElseIf i = 2 Then
                            Box2.Tag = "leftup"
                        ElseIf i = 3 Then
                            Box3.Tag = "leftup"
                        ElseIf i = 4 Then
                            Box4.Tag = "leftup"
                        End If
                    Case 6
                        If i = 1 Then
                            Box1.Tag = "leftdown"
                        ElseIf i = 2 Then
                            Box2.Tag = "leftdown"
                        ElseIf i = 3 Then
                            Box3.Tag = "leftdown"
                        ElseIf i = 4 Then
                            Box4.Tag = "leftdown"
                        End If
                    Case 7
                        If i = 1 Then
                            Box1.Tag = "rightup"
                        ElseIf i = 2 Then
                            Box2.Tag = "rightup"
                        ElseIf i = 3 Then
                            Box3.Tag = "rightup"
                        ElseIf i = 4 Then
                            Box4.Tag = "rightup"
                        End If
                    Case 8
                        If i = 1 Then
                            Box1.Tag = "rightdown"
                        ElseIf i = 2 Then
                            Box2.Tag = "rightdown"
                        ElseIf i = 3 Then
                            Box3.Tag = "rightdown"
                        ElseIf i = 4 Then
                            Box4.Tag = "rightdown"
                        End If



                End Select
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds one to the score on each tick. With implicit conversion, the String plus Integer is
    ''' evaluated as a number, so "41" becomes 42. On Error Resume Next skips the update if the text
    ''' cannot be converted. GameOver divides this count by 100 unless QuickTime is on.
    ''' </summary>
    Private Sub CountTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountTime.Tick
        On Error Resume Next
        GameTime.Text = GameTime.Text + 1
    End Sub

    ''' <summary>
    ''' On close, the agent waves and says goodbye. The five-second sleep blocks the UI thread so
    ''' the animation can play before the character is unloaded.
    ''' </summary>
    Private Sub BlockForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        CtlAgent.playAgent("wave")
        CtlAgent.speakAgent("Bye Bye come back soon")

        System.Threading.Thread.Sleep(5000)
        CtlAgent.UnloadAgent(TempMSagent)
        ' Cursors.Default is a shared cursor and is not disposed. Only a cursor loaded from a file
        ' is released here.
        If Me.Cursor IsNot Cursors.Default Then Me.Cursor.Dispose()

        Me.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The icon is read from the System Files folder beside the executable.
        Me.Icon = New Icon(Application.StartupPath + "\System Files\logo.ico")
        ' Init must run before loadAgent because it sets TempMSagent, the name of the character to
        ' load. It also applies the saved cursor.
        Init()
        CtlAgent.loadAgent(TempMSagent)
        CtlAgent.playAgent("Greet")
        CtlAgent.speakAgent("Lets have fun with blocks")
        ' Blocks the UI thread for five seconds while the greeting plays, before Load finishes.
        System.Threading.Thread.Sleep(5000)

        GameOn = False

        OffScreen = False
        RandSpeedMode = False
        SpeedLocked = False
        QuickTime = False

        ' StartSpeed is only set here, so every new game starts at speed 1, whatever the ramp or
        ' cheat codes did in earlier rounds.
        Speed = 1
        StartSpeed = Speed

        'buttons start off stopped
        StartL(0) = Box1.Left
        StartL(1) = Box2.Left
        StartL(2) = Box3.Left
        StartL(3) = Box4.Left
        StartL(4) = MainBox.Left

        StartT(0) = Box1.Top
        StartT(1) = Box2.Top
        StartT(2) = Box3.Top
        StartT(3) = Box4.Top
        StartT(4) = MainBox.Top

        Control = Me.BackColor 'this is original color, could be any 3 shade in a color
        LightGreen = Box1.BackColor 'this is another 3 shade color that is light green

    End Sub

    ''' <summary>
    ''' Moves MainBox so its centre follows the pointer. e.X and e.Y are relative to MainBox, so the
    ''' pointer's offset from the box centre is how far the box has to shift. Unless OffScreen is
    ''' on, a move that would put any part of MainBox outside the form width, or below the form
    ''' height less 25, is skipped on that axis, and the box stays where it was.
    ''' </summary>
    Private Sub MainBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MainBox.MouseMove
        ' The game only runs while the starting button is held, so MainBox has the mouse captured.
        ' It keeps getting moves even when the pointer runs ahead of its edge.
        If GameOn Then
            'get half of boxsize because mouse is located in center of box
            Dim HalfBoxWidth As Integer = MainBox.Width / 2
            Dim HalfBoxHeight As Integer = MainBox.Height / 2
            Dim NewLocation As Integer

            If HalfBoxWidth > e.X Then 'on left side of box
                ' Continuing the example, the offset is 50 - 30 = 20, so the new Left is the
                ' current Left minus 20.
                NewLocation = HalfBoxWidth - e.X 'difference of left location of mouse and half of boxwidth
                NewLocation = MainBox.Left - NewLocation 'negative because to the left

                If Not OffScreen Then 'if not offscreen, do this
                    'keep it in formwindow, check right hand side and lefthandside
                    'if 1 is less then there is no room and mouse goes of screen
                    If NewLocation >= 0 And (NewLocation + MainBox.Width) <= Me.Width Then
                        MainBox.Left = NewLocation
                    End If
                Else
                    MainBox.Left = NewLocation
                End If

            Else 'on right side of box
                NewLocation = e.X - HalfBoxWidth 'difference of left location of mouse and half of boxwidth
                NewLocation = MainBox.Left + NewLocation 'positive because to the right

                If Not OffScreen Then
                    If NewLocation >= 0 And (NewLocation + MainBox.Width) <= Me.Width Then
                        MainBox.Left = NewLocation
                    End If
                Else
                    MainBox.Left = NewLocation
                End If

            End If

            'check up or down
            If HalfBoxHeight > e.Y Then 'on up part
                NewLocation = HalfBoxHeight - e.Y 'difference of left location of mouse and half of boxheight and formwindow - toolbar(25 pixels)
                NewLocation = MainBox.Top - NewLocation 'negative go up

                If Not OffScreen Then
                    ' The 25 pixels taken off the form height match the bottom limit CheckBounce
                    ' uses, so MainBox and the boxes share one playing area.
                    If NewLocation >= 0 And NewLocation + MainBox.Height <= (Me.Height - 25) Then
                        MainBox.Top = NewLocation
                    End If
                Else
                    MainBox.Top = NewLocation
                End If
            Else 'on lower part
                NewLocation = e.Y - HalfBoxHeight 'difference of left location of mouse and half of boxheight and formwindow - toolbar(25 pixels)
                NewLocation = MainBox.Top + NewLocation 'positive go down

                If Not OffScreen Then
                    If NewLocation >= 0 And NewLocation + MainBox.Height <= (Me.Height - 25) Then
                        MainBox.Top = NewLocation
                    End If
                Else
                    MainBox.Top = NewLocation
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' On the first tick of a game, the interval drops from 10 to 5 seconds, so speed rises at 10,
    ''' 15, 20 seconds and so on. In normal mode each tick adds one to Speed. In random mode
    ''' ConstSpeed grows by one and Speed is drawn from 1 to ConstSpeed. With SpeedLocked, neither
    ''' the speed nor the interval changes.
    ''' </summary>
    Private Sub IncreaseSpeed_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncreaseSpeed.Tick
        On Error Resume Next
        'increases speed every intervals
        Dim Temp As New System.Random() 'for random numbers

        If Not SpeedLocked Then
            If Not RandSpeedMode Then

                If IncreaseSpeed.Interval = 10000 Then IncreaseSpeed.Interval = 5000

                Speed += 1 'increase speed by 1
            Else
                If IncreaseSpeed.Interval = 10000 Then IncreaseSpeed.Interval = 5000

                'get random number 1 to current speed and set currentspeed
                ConstSpeed += 1
                ' Random.Next excludes its upper bound, so passing ConstSpeed + 1 makes ConstSpeed
                ' itself reachable. For example, ConstSpeed 4 gives 1, 2, 3 or 4.
                Speed = Temp.Next(1, ConstSpeed + 1) 'get nextnumber between 1 and current speed
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any button pressed on MainBox starts a game when none is running.
    ''' </summary>
    Private Sub MainBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MainBox.MouseDown
        'start game

        If Not GameOn Then
            StartGame()
            ' Stored as an Integer so that MouseUp can compare the released button against the one
            ' that started the game.
            MouseButton = e.Button

        End If
    End Sub

    Private Sub MainBox_Mouseup(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MainBox.MouseUp
        ' Releasing a different button is ignored. Only the button that started the game ends it
        ' through GameOver.
        If e.Button = MouseButton Then
            GameOver()
        End If
    End Sub

    Private Sub MainBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainBox.Click

    End Sub


    ''' <summary>
    ''' Builds CheatLabel's text one keystroke at a time. Each change runs CheatLabel_TextChanged.
    ''' </summary>
    Private Sub Form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Backspace, character 8, clears the whole text rather than one character.
        If e.KeyChar = ChrW(8) Then
            CheatLabel.Text = "" 'delete all
        Else
            ' Codes only match the full text. A stray key typed before a code keeps it from
            ' matching until Backspace clears the label.
            CheatLabel.Text = CheatLabel.Text & e.KeyChar 'add key
        End If
    End Sub
    ''' <summary>
    ''' Picks one of six fixed colour schemes at random, each setting the four boxes, the form
    ''' background and MainBox. Control and LightGreen are the colours saved in Load.
    ''' </summary>
    Private Sub RandColorGenerator()
        'get random color for background and main box
        Dim RandGen As New System.Random()
        Dim TempColor As Integer

        ' Random.Next excludes its upper bound, so this returns 1 to 6 and every case below can be
        ' chosen.
        TempColor = RandGen.Next(1, 7)

        Select Case TempColor
            Case 1
                Box1.BackColor = Color.Blue
                Box2.BackColor = Color.Blue
                Box3.BackColor = Color.Blue
                Box4.BackColor = Color.Blue
                BackColor = Color.Red
                MainBox.BackColor = Color.Yellow
            Case 2
                Box1.BackColor = Color.Red
                Box2.BackColor = Color.Red
                Box3.BackColor = Color.Red
                Box4.BackColor = Color.Red
                BackColor = Color.Blue
                MainBox.BackColor = Control
            Case 3
                Box1.BackColor = Color.Yellow
                Box2.BackColor = Color.Yellow
                Box3.BackColor = Color.Yellow
                Box4.BackColor = Color.Yellow
                BackColor = Control
                MainBox.BackColor = LightGreen
            Case 4
                Box1.BackColor = Control
                Box2.BackColor = Control
                Box3.BackColor = Control
                Box4.BackColor = Control
                BackColor = Color.Yellow
                MainBox.BackColor = Color.Red
            Case 5
                Box1.BackColor = Color.Orange
                Box2.BackColor = Color.Orange
                Box3.BackColor = Color.Orange
                Box4.BackColor = Color.Orange
                BackColor = LightGreen
                MainBox.BackColor = Color.Blue
            Case 6
                Box1.BackColor = LightGreen
                Box2.BackColor = LightGreen
                Box3.BackColor = LightGreen
                Box4.BackColor = LightGreen
                BackColor = Color.Orange
                MainBox.BackColor = Color.Yellow

        End Select
    End Sub
    ''' <summary>
    ''' Runs a code when the whole accumulated text equals it, then clears the text. Setting Text
    ''' inside this handler raises TextChanged again, so the handler runs nested. Lowercasing
    ''' re-enters with the lowered text when it differs, and clearing re-enters with an empty string
    ''' that matches no code. The spikes and gobutton branches use this nesting to run a colour code
    ''' as well.
    ''' </summary>
    Private Sub CheatLabel_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheatLabel.TextChanged
        On Error Resume Next

        ' Makes codes case-insensitive. For example, typing "GOD" re-enters the handler with
        ' "god".
        CheatLabel.Text = CheatLabel.Text.ToLower

        If CheatLabel.Text = "u" Then
            CheatLabel.Text = ""
            ' The "u" and "d" codes change Speed by one at any time, even between games, where the
            ' next StartGame resets it.
            Speed += 1

        ElseIf CheatLabel.Text = "d" Then
            CheatLabel.Text = ""
            ' Speed has no lower bound here. It can reach zero, which stops the boxes, or go
            ' negative, which MoveBox applies against each tag's direction.
            Speed -= 1

        ElseIf CheatLabel.Text = "spikes" Then
            CheatLabel.Text = ""
            ' Compares the image by reference with the Spikes picture box's image. Spikes count as
            ' on only while Box1 holds that exact Image object.
            If Box1.Image Is Spikes.Image Then
                'if there are spikes, then turn off spikes
                Box1.Image = Blank.Image
                Box2.Image = Blank.Image
                Box3.Image = Blank.Image
                Box4.Image = Blank.Image
                MainBox.Image = Blank.Image


                ' Returns MainBox to normal sizing at 100 by 50, since the AutoSize setting in the
                ' other branch resized it to the image.
                MainBox.SizeMode = PictureBoxSizeMode.Normal
                MainBox.Height = 50
                MainBox.Width = 100

                Box1.BackColor = OldColor
                Box2.BackColor = OldColor
                Box3.BackColor = OldColor
                Box4.BackColor = OldColor

                Box1.BorderStyle = BorderStyle.None
                Box2.BorderStyle = BorderStyle.None
                Box3.BorderStyle = BorderStyle.None
                Box4.BorderStyle = BorderStyle.None


                SpikesActive = False
            Else
                Box1.Image = Spikes.Image
                Box2.Image = Spikes.Image
                Box3.Image = Spikes.Image
                Box4.Image = Spikes.Image
                ' AutoSize gives MainBox the size of Stick's image. This changes the edges that
                ' CheckHit and MouseMove use.
                MainBox.SizeMode = PictureBoxSizeMode.AutoSize
                MainBox.Image = Stick.Image

                SpikesActive = True

                Box1.BorderStyle = BorderStyle.None
                Box2.BorderStyle = BorderStyle.None
                Box3.BorderStyle = BorderStyle.None
                Box4.BorderStyle = BorderStyle.None

                'get original color
                OldColor = Box1.BackColor

                ' Each assignment runs a colour branch through the nested TextChanged: first a
                ' yellow background, then a blue MainBox. Each branch clears the label again.
                CheatLabel.Text = "y1" 'make background yellow

                CheatLabel.Text = "b2" 'make box blue
            End If
        ElseIf CheatLabel.Text = "screen" Then
            CheatLabel.Text = ""
            ' The "screen" code flips whether dragging is kept inside the form.
            If OffScreen Then
                OffScreen = False
            Else
                OffScreen = True
            End If
        ElseIf CheatLabel.Text = "god" Then
            CheatLabel.Text = ""
            If GodMode Then
                GodMode = False
            Else
                GodMode = True
            End If
        ElseIf CheatLabel.Text = "rand" Then
            CheatLabel.Text = ""
            If RandSpeedMode Then
                RandSpeedMode = False
                ' Leaving random mode restores the speed that the ramp has built up in ConstSpeed.
                Speed = ConstSpeed
            Else
                RandSpeedMode = True
                ' Entering random mode starts the random ceiling at the current speed.
                ConstSpeed = Speed
            End If
        ElseIf CheatLabel.Text = "ghozt" Then
            CheatLabel.Text = ""
            ' CheckHit reads only positions, so hidden boxes still move and can still end the
            ' game.
            If Box1.Visible Then
                Box1.Visible = False
                Box2.Visible = False
                Box3.Visible = False
                Box4.Visible = False
            Else
                Box1.Visible = True
                Box2.Visible = True
                Box3.Visible = True
                Box4.Visible = True
            End If
        ElseIf CheatLabel.Text = "lock" Then
            CheatLabel.Text = ""
            If SpeedLocked Then
                SpeedLocked = False
            Else
                SpeedLocked = True
            End If
        ElseIf CheatLabel.Text = "quick" Then
            CheatLabel.Text = ""
            If QuickTime Then
                QuickTime = False
            Else
                QuickTime = True
            End If
        ElseIf CheatLabel.Text = "gobutton" Then
            CheatLabel.Text = ""
            ' Same reference test as the spikes code, against GoButton's image. Both modes write
            ' Box1's image, so switching one on replaces the other's pictures.
            If Box1.Image Is GoButton.Image Then
                'if there are go buttons, then turn off buttons

                Box1.Image = Blank.Image
                Box2.Image = Blank.Image
                Box3.Image = Blank.Image
                Box4.Image = Blank.Image

                Box1.BackColor = OldColor
                Box2.BackColor = OldColor
                Box3.BackColor = OldColor
                Box4.BackColor = OldColor

                Box1.BorderStyle = BorderStyle.None
                Box2.BorderStyle = BorderStyle.None
                Box3.BorderStyle = BorderStyle.None
                Box4.BorderStyle = BorderStyle.None
            Else
                Box1.Image = GoButton.Image
                Box2.Image = GoButton.Image
                Box3.Image = GoButton.Image
                Box4.Image = GoButton.Image
                ' A visible border marks the go-button boxes. Both off branches set the border
                ' back to none.
                Box1.BorderStyle = BorderStyle.FixedSingle
                Box2.BorderStyle = BorderStyle.FixedSingle
                Box3.BorderStyle = BorderStyle.FixedSingle
                Box4.BorderStyle = BorderStyle.FixedSingle

                'get original color
                OldColor = Box1.BackColor
                ' Runs the c3 branch, setting the boxes to the form's saved colour after OldColor
                ' has kept their current one.
                CheatLabel.Text = "c3" 'set boxes to original color
            End If
        ElseIf CheatLabel.Text = "color" Then
            CheatLabel.Text = ""
            If ColorChange = True Then
                ColorChange = False
                ' Stops the HalfCount timer as well as clearing the flag, so no further
                ' recolouring ticks arrive.
                HalfCount.Enabled = False
            Else
                ColorChange = True
                HalfCount.Enabled = True 'turn on every half a second timer for changes
            End If

        ElseIf CheatLabel.Text = "b1" Then
            ' Colour codes are a letter plus a digit. The letter picks the colour: b blue, r red,
            ' y yellow, c the saved form colour, o orange, g the saved light green. The digit
            ' picks the target: 1 the form background, 2 MainBox, 3 the four boxes.
            CheatLabel.Text = ""
            BackColor = Color.Blue

        ElseIf CheatLabel.Text = "r1" Then
            CheatLabel.Text = ""
            BackColor = Color.Red

        ElseIf CheatLabel.Text = "y1" Then
            CheatLabel.Text = ""
            BackColor = Color.Yellow

        ElseIf CheatLabel.Text = "c1" Then
            CheatLabel.Text = ""
            BackColor = Control
        ElseIf CheatLabel.Text = "o1" Then
            CheatLabel.Text = ""
            BackColor = Color.Orange

        ElseIf CheatLabel.Text = "g1" Then
            CheatLabel.Text = ""
            BackColor = LightGreen

        ElseIf CheatLabel.Text = "b2" Then
            CheatLabel.Text = ""
            MainBox.BackColor = Color.Blue

        ElseIf CheatLabel.Text = "r2" Then
            CheatLabel.Text = ""
            MainBox.BackColor = Color.Red

        ElseIf CheatLabel.Text = "y2" Then
            CheatLabel.Text = ""
            MainBox.BackColor = Color.Yellow

        ElseIf CheatLabel.Text = "c2" Then
            CheatLabel.Text = ""
            MainBox.BackColor = Control

        ElseIf CheatLabel.Text = "o2" Then
            CheatLabel.Text = ""
            MainBox.BackColor = Color.Orange

        ElseIf CheatLabel.Text = "g2" Then
            CheatLabel.Text = ""
            MainBox.BackColor = LightGreen


        ElseIf CheatLabel.Text = "b3" Then
            CheatLabel.Text = ""
            Box1.BackColor = Color.Blue
            Box2.BackColor = Color.Blue
            Box3.BackColor = Color.Blue
            Box4.BackColor = Color.Blue

        ElseIf CheatLabel.Text = "r3" Then
            CheatLabel.Text = ""
            Box1.BackColor = Color.Red
            Box2.BackColor = Color.Red
            Box3.BackColor = Color.Red
            Box4.BackColor = Color.Red

        ElseIf CheatLabel.Text = "y3" Then
            CheatLabel.Text = ""
            Box1.BackColor = Color.Yellow
            Box2.BackColor = Color.Yellow
            Box3.BackColor = Color.Yellow
            Box4.BackColor = Color.Yellow

        ElseIf CheatLabel.Text = "c3" Then
            CheatLabel.Text = ""
            Box1.BackColor = Control
            Box2.BackColor = Control
            Box3.BackColor = Control
            Box4.BackColor = Control
        ElseIf CheatLabel.Text = "o3" Then
            CheatLabel.Text = ""
            Box1.BackColor = Color.Orange
            Box2.BackColor = Color.Orange
            Box3.BackColor = Color.Orange
            Box4.BackColor = Color.Orange

        ElseIf CheatLabel.Text = "g3" Then
            CheatLabel.Text = ""
            Box1.BackColor = LightGreen
            Box2.BackColor = LightGreen
            Box3.BackColor = LightGreen
            Box4.BackColor = LightGreen
        End If

    End Sub

    Private Sub HalfCount_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HalfCount.Tick
        ' Recolours only while the colour mode is on and a game is running, so the colours hold
        ' still between rounds.
        If ColorChange And GameOn Then RandColorGenerator()

    End Sub

    Private Sub AxMMControl1_Done(ByVal sender As System.Object, ByVal e As AxMCI.DmciEvents_DoneEvent) Handles AxMMControl1.Done
        ' Notify code 1 is reported when a command finishes. The device is then closed and the
        ' label reset, so the next click opens a file again.
        If e.notifyCode = 1 Then
            ' mPlay's text doubles as the music state. "Play Music - On" means nothing is playing
            ' and the next click picks a file, and "Play Music - Off" means the next click stops
            ' playback.
            mPlay.Text = "Play Music - On"
            AxMMControl1.Command = "Close"
        End If
    End Sub


    ''' <summary>
    ''' Toolbar handler with the same steps as the mPlay menu handler. Both read and write mPlay's
    ''' text as the music state.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        'get full filename
        Dim CtlSndFiles As New GetSoundFiles()
        If mPlay.Text = "Play Music - On" Then
            ' Cancel leaves the music state unchanged.
            If CtlSndFiles.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If

            Dim TempFilename As String = CtlSndFiles.NewFileName

            ' Comparing a String with Nothing is also true for an empty string. A blank choice
            ' therefore changes nothing.
            If TempFilename = Nothing Then
            Else
                AxMMControl1.FileName = TempFilename

                'start playing
                AxMMControl1.Command = "Open"
                ' The file name is set and the device opened before Play is sent.
                AxMMControl1.Command = "Play"
                mPlay.Text = "Play Music - Off"
            End If
        Else
            ' Stop followed by Close releases the file so another can be opened on the next click.
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub

    ''' <summary>
    ''' Menu handler, the same as the toolbar handler above.
    ''' </summary>
    Private Sub PlayMusicOnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPlay.Click
        Dim CtlSndFiles As New GetSoundFiles()
        If mPlay.Text = "Play Music - On" Then
            If CtlSndFiles.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If

            Dim TempFilename As String = CtlSndFiles.NewFileName

            If TempFilename = Nothing Then
            Else
                AxMMControl1.FileName = TempFilename

                'start playing
                AxMMControl1.Command = "Open"
                AxMMControl1.Command = "Play"
                mPlay.Text = "Play Music - Off"
            End If
        Else
            AxMMControl1.Command = "stop"
            AxMMControl1.Command = "Close"
            mPlay.Text = "Play Music - On"
        End If
    End Sub


    ''' <summary>
    ''' The agent speaks, then the cursor dialog opens and the chosen file from MyCursors is
    ''' applied. The two-second sleeps block the UI thread so the speech and the "Pleased" animation
    ''' can play around the dialog.
    ''' </summary>
    Private Sub GetNewCursor()
        'get new cursor file and tag

        Dim CtlCursors As New MyCursors()
        CtlAgent.speakAgent("Let me get you cursors")
        System.Threading.Thread.Sleep(2000)

        If CtlCursors.ShowDialog() <> DialogResult.Cancel Then
            TempCursor = CtlCursors.NewCursor
            ' This comparison is also true for an empty string, so a blank choice keeps the
            ' current cursor.
            If TempCursor = Nothing Then
            Else
                ' The name is relative to the MyCursors folder beside the executable, the same
                ' folder Init loads from.
                Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)
                CtlAgent.playAgent("Pleased")
            End If
        End If

        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Menu entry point, sharing GetNewCursor with the toolbar button.
    ''' </summary>
    Private Sub CursorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CursorsToolStripMenuItem.Click
        GetNewCursor()
    End Sub

    ''' <summary>
    ''' Toolbar entry point for GetNewCursor.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        GetNewCursor()
    End Sub
    ''' <summary>
    ''' Reads the saved agent name and cursor file name from the first line of AgentCookie.dat and
    ''' CursorCookie.dat in System Files. OpenOrCreate creates a missing file as an empty one.
    ''' ReadLine on an empty file returns Nothing, which falls back to "Merlin" for the agent and to
    ''' the default cursor.
    ''' </summary>
    Private Sub Init()
        'create connecting streams
        Dim AgentCookieFile As New FileStream(Application.StartupPath + "\System Files\" + "AgentCookie.dat", FileMode.OpenOrCreate) 'open the file
        Dim AgentReader As New StreamReader(AgentCookieFile) 'reads stream

        Dim CursorCookieFile As New FileStream(Application.StartupPath + "\System Files\" + "CursorCookie.dat", FileMode.OpenOrCreate) 'open the file
        Dim CursorReader As New StreamReader(CursorCookieFile) 'reads stream

        Dim TempAgent As String
        ' This local has the same name as the TempCursor field and hides it. The field stays unset
        ' until GetNewCursor assigns it.
        Dim TempCursor As String

        Try
            AgentReader.BaseStream.Seek(0, SeekOrigin.Begin)
            TempAgent = AgentReader.ReadLine
            AgentCookieFile.Close()
            AgentReader.Close() 'close reader

            Me.TempMSagent = TempAgent
            ' An empty or new agent file yields Nothing, so the character defaults to "Merlin".
            If Me.TempMSagent Is Nothing Then Me.TempMSagent = "Merlin"

        Catch ex As Exception
            ' The message box and Close run from within Load when the agent file cannot be read.
            MessageBox.Show("Load MS Agent from installation disk")
            Me.Close()
        End Try

        Try
            CursorReader.BaseStream.Seek(0, SeekOrigin.Begin)
            TempCursor = CursorReader.ReadLine

            ' An empty cursor file leaves TempCursor as Nothing, so the path names only the
            ' folder. The Cursor constructor then fails, and the Catch sets the default cursor.
            Me.Cursor = New Cursor(Application.StartupPath + "\MyCursors\" + TempCursor)

            CursorCookieFile.Close()
            CursorReader.Close()
        Catch ex As Exception
            CursorCookieFile.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The local CtlAgent is the picker dialog and hides the field of the same name, so Me.CtlAgent
    ''' is used for the character itself. The old character is unloaded under its stored name before
    ''' the new name is saved and loaded. The two-second sleeps block the UI thread so the speech
    ''' can play.
    ''' </summary>
    Private Sub GetNewAgent()
        Dim CtlAgent As New MSagents()
        Me.CtlAgent.speakAgent("Let me get you animation characters")
        System.Threading.Thread.Sleep(2000)
        ' AndAlso skips the name test after Cancel. Comparing with Nothing also rejects an empty
        ' name, so the current character stays loaded.
        If CtlAgent.ShowDialog() <> DialogResult.Cancel AndAlso CtlAgent.MSagent <> Nothing Then
            Me.CtlAgent.UnloadAgent(Me.TempMSagent)

            Me.TempMSagent = CtlAgent.MSagent
            Me.CtlAgent.loadAgent(Me.TempMSagent)
            Me.CtlAgent.playAgent("Pleased")
            Me.CtlAgent.speakAgent("Thank you")
        End If
        System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>
    ''' Toolbar entry point for GetNewAgent.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        GetNewAgent()
    End Sub

    ''' <summary>
    ''' Menu entry point for GetNewAgent.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        GetNewAgent()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Opens the compiled help file kept beside the executable.
        Help.ShowHelp(Me, System.Windows.Forms.Application.StartupPath & "\evtelorhelp.chm")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        ' Menu twin of the toolbar help button, opening the same file.
        Help.ShowHelp(Me, System.Windows.Forms.Application.StartupPath & "\evtelorhelp.chm")
    End Sub

End Class
