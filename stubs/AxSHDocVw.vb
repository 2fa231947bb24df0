' Stand-in for the Internet Explorer control (AxSHDocVw), which can't be had here. It keeps a
' real history, shows the current address, and writes each navigation to standard output.
Namespace Global.AxSHDocVw

    Public Class AxWebBrowser
        Inherits AxStandIn.ActiveXControl

        Private ReadOnly history As New List(Of String)
        Private position As Integer = -1

        Public ReadOnly Property LocationURL As String
            Get
                Return If(position < 0, "", history(position))
            End Get
        End Property

        Public Sub Navigate(ByVal url As String)
            history.RemoveRange(position + 1, history.Count - position - 1)
            history.Add(url)
            position += 1
            Show("navigates")
        End Sub

        Public Sub Navigate2(ByVal url As String)
            Navigate(url)
        End Sub

        Public Sub GoBack()
            If position < 1 Then Throw New InvalidOperationException("No page to go back to")
            position -= 1
            Show("goes back")
        End Sub

        Public Sub GoForward()
            If position >= history.Count - 1 Then Throw New InvalidOperationException("No page to go forward to")
            position += 1
            Show("goes forward")
        End Sub

        Public Sub [Stop]()
            Console.WriteLine("Browser stops: " & LocationURL)
        End Sub

        Public Overrides Sub Refresh()
            Show("reloads")
            MyBase.Refresh()
        End Sub

        Private Overloads Sub Show(ByVal what As String)
            Text = LocationURL
            Invalidate()
            Console.WriteLine("Browser " & what & ": " & LocationURL)
        End Sub

        ''' <summary>
        ''' Paints only the current address as text, where the real browser control renders the
        ''' loaded page.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak)
        End Sub
    End Class

End Namespace
