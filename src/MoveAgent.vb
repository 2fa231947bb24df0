''' <summary>
''' Asks where on the screen the agent should stand. TempLocX and TempLocY are the screen
''' coordinates the caller passes to MyAgentFunctions.MoveAgent.
''' </summary>
Public Class MoveAgent
    Public ReadOnly Property TempLocX() As Integer
        Get
            Return CInt(NumericUpDownX.Value)
        End Get
    End Property
    Public ReadOnly Property TempLocY() As Integer
        Get
            Return CInt(NumericUpDownY.Value)
        End Get
    End Property

    Private Sub MoveAgent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = New System.Drawing.Icon(Application.StartupPath + "\System Files\logo.ico")
        NumericUpDownX.Maximum = Screen.PrimaryScreen.Bounds.Width
        NumericUpDownY.Maximum = Screen.PrimaryScreen.Bounds.Height
    End Sub
End Class
