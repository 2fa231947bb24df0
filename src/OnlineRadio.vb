' A radio player form that plays a station by pointing the embedded browser WB at its stream
' address. Two list boxes run in parallel: station names in RadioStations and addresses in
' RadioURLs, matched by index. Picking a name selects the same index in RadioURLs, and that list's
' change handler loads the address. Pause, stop and two picture boxes switch between a fixed page
' and the selected address, using the Bpause caption as the play state. Three mouse handlers move
' the window by dragging, sharing two fields.
Partial Public Class OnlineRadio
    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired here rather than with Handles, so it joins the MouseUp and MouseMove
        ' handlers below.
        AddHandler MouseDown, AddressOf OnlineRadio_MouseDown
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BClose.Click
        Application.Exit()
    End Sub

    Private Sub RadioStations_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioStations.SelectedIndexChanged
        Try

            TextBox1.Text = RadioStations.SelectedIndex
            TextBox2.Text = RadioStations.SelectedItem
            ' This assignment raises RadioURLs_SelectedIndexChanged, which does the actual
            ' loading, so names and addresses must stay index-aligned.
            RadioURLs.SelectedIndex = RadioStations.SelectedIndex


        Catch ex As Exception

        End Try
    End Sub

    Private Sub RadioURLs_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioURLs.SelectedIndexChanged
        Try

            TextBox3.Text = RadioURLs.SelectedIndex
            TextBox4.Text = RadioURLs.SelectedItem
            ' A malformed address throws here, and the catch then skips both the navigation and
            ' the caption change.
            URL = con.ConvertFromString(RadioURLs.SelectedItem)
            WB.Url = URL
            ' "PAUSE" on the button means a stream is loaded; the toggle handlers read this
            ' caption to decide direction.
            Bpause.Text = "PAUSE"
        Catch ex As Exception

        End Try
    End Sub



    ''' <summary>
    ''' Set on mouse down and cleared on mouse up; MouseMove only moves the form while it is true.
    ''' </summary>
    Dim myFormDragging As Boolean = False
    Dim myPointClicked As Point

    Private Sub OnlineRadio_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        myFormDragging = True
        myPointClicked = New Point(e.X, e.Y)
    End Sub
    Private Sub OnlineRadio_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp

        myFormDragging = False
    End Sub
    Private Sub OnlineRadio_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove

        If (myFormDragging) Then
            Dim myNewPoint As Point
            myNewPoint = PointToScreen(New Point(e.X, e.Y))
            ' Subtracting the grab point plus caption and border height keeps the cursor on the
            ' same spot of the form, e.g. screen point (500,300), grab (20,10), caption 23, border
            ' 1 gives location (480,266).
            myNewPoint.Offset(-myPointClicked.X, -(myPointClicked.Y + SystemInformation.CaptionHeight + SystemInformation.BorderSize.Height))
            Location = myNewPoint
        End If

    End Sub

    Private Sub Add_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Add.Click
        Addnewradiostation.Visible = True
    End Sub

    Private Sub Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Save.Click
        ' Both lists get an entry together so index n names and addresses the same station.
        RadioStations.Items.Add(Me.Tstationname.Text)
        RadioURLs.Items.Add(Me.Turl.Text)
        Addnewradiostation.Visible = False
    End Sub
    Dim con As New UriTypeConverter
    Dim URL As Uri
    Dim conn As Int32 = 0

    Private Sub Bpause_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bpause.Click

        Try

            ' Pausing navigates away, dropping the stream; resuming reloads the selected address
            ' from the start.
            If Bpause.Text = "PAUSE" Then
                Bpause.Text = "PLAY"
                WB.Url = con.ConvertFromString("http://www.google.co.in")
            Else
                WB.Url = con.ConvertFromString(RadioURLs.SelectedItem)
                Bpause.Text = "PAUSE"

            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Bstop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bstop.Click

        Try
            ' Stop does what the pause branch does, but without checking the current state.
            Bpause.Text = "PLAY"
            WB.Url = con.ConvertFromString("http://www.google.co.in")


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Application.Exit()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Application.Exit()
    End Sub

    ''' <summary>
    ''' The same toggle as Bpause_Click, for the picture-box control.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Try

            If Bpause.Text = "PAUSE" Then
                Bpause.Text = "PLAY"
                WB.Url = con.ConvertFromString("http://www.google.co.in")
            Else
                WB.Url = con.ConvertFromString(RadioURLs.SelectedItem)
                Bpause.Text = "PAUSE"

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Try
            Bpause.Text = "PLAY"
            WB.Url = con.ConvertFromString("http://www.google.co.in")
        Catch ex As Exception

        End Try
    End Sub
End Class
