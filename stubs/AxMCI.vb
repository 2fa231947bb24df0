' Stand-in for the MCI multimedia control (AxMCI), which can't be had here. It plays nothing:
' it keeps the file name and mode, writes each command to standard output, and raises Done
' (notifyCode 1) when a play has ended, after the time the file would take at 128 kbit/s.
Namespace Global.AxMCI

    Public Class DmciEvents_DoneEvent
        Public notifyCode As Integer

        Public Sub New(ByVal notifyCode As Integer)
            Me.notifyCode = notifyCode
        End Sub
    End Class

    Public Delegate Sub DmciEvents_DoneEventHandler(ByVal sender As Object, ByVal e As DmciEvents_DoneEvent)

    Public Class AxMMControl
        Inherits AxStandIn.ActiveXControl

        Private WithEvents playTimer As New Timer
        Public Property FileName As String
        Public Property hWndDisplay As Long
        Public Property Mode As String = "not open"
        Public Event Done As DmciEvents_DoneEventHandler

        Public Property Command As String
            Get
                Return ""
            End Get
            Set(ByVal value As String)
                Console.WriteLine("MCI " & value.ToLower() & ": " & FileName)
                Select Case value.ToLower()
                    Case "open"
                        Mode = If(IO.File.Exists(FileName), "stopped", "not open")
                    Case "play"
                        If Mode = "not open" Then Return
                        Mode = "playing"
                        playTimer.Interval = CInt(Math.Max(1, New IO.FileInfo(FileName).Length \ 16))
                        playTimer.Start()
                    Case "stop"
                        playTimer.Stop()
                        If Mode <> "not open" Then Mode = "stopped"
                    Case "close"
                        playTimer.Stop()
                        Mode = "not open"
                End Select
            End Set
        End Property

        Private Sub playTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles playTimer.Tick
            playTimer.Stop()
            Mode = "stopped"
            RaiseEvent Done(Me, New DmciEvents_DoneEvent(1))
        End Sub
    End Class

End Namespace
