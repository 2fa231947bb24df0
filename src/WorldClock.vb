''' <summary>
''' Each Timer1 tick puts the local clock, shifted by a fixed offset picked by the checked radio
''' button, into Label1, and the zone's caption into Label2. Offsets count from local time, which
''' the first option shows unchanged as Indian time. The DayLight box moves four zones one hour
''' later, and the load handler enlarges the time and preselects the first option.
''' </summary>
Public Class WorldClock


    ''' <summary>
    ''' The checks are independent and run in order, so if several buttons were checked the last
    ''' match would win; assigning a DateTime to Text formats it with the current culture.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If RadioButton1.Checked = True Then
            Label1.Text = DateTime.Now
            Label2.Text = "INDIAN TIME"

        End If


        If RadioButton2.Checked = True Then
            ' Ticking Day Light Saving moves the shift one hour higher: at 12:00 local, G.M.T shows
            ' 07:30 instead of 06:30.
            If DayLight.Checked = True Then
                Label1.Text = DateTime.Now.AddHours(-4.5)
            Else
                Label1.Text = DateTime.Now.AddHours(-5.5)
            End If

            Label2.Text = "G.M.T"
        End If

        If RadioButton3.Checked = True Then

            If DayLight.Checked = True Then
                Label1.Text = DateTime.Now.AddHours(-9.5)
            Else
                Label1.Text = DateTime.Now.AddHours(-10.5)
            End If
            Label2.Text = "NEW YORK TIME"
        End If

        If RadioButton4.Checked = True Then
            If DayLight.Checked = True Then
                ' AddHours crosses midnight: at 12:00 local, Vancouver shows 22:30 of the previous
                ' day, or 23:30 with DayLight.
                Label1.Text = DateTime.Now.AddHours(-12.5)
            Else
                Label1.Text = DateTime.Now.AddHours(-13.5)
            End If
            Label2.Text = "VANCOUVER TIME"
        End If

        ' This zone and the four after it have no DayLight branch, so the box does not change
        ' them.
        If RadioButton5.Checked = True Then
            Label1.Text = DateTime.Now.AddHours(4.5)
            Label2.Text = "AUSTRALIAN TIME"
        End If

        If RadioButton6.Checked = True Then
            Label1.Text = DateTime.Now.AddHours(6.5)
            Label2.Text = "NEW ZEALAND TIME"
        End If

        If RadioButton7.Checked = True Then
            If DayLight.Checked = True Then
                Label1.Text = DateTime.Now.AddHours(-3.5)
            Else
                Label1.Text = DateTime.Now.AddHours(-4.5)
            End If
            Label2.Text = "SWITZERLAND TIME"
        End If

        If RadioButton8.Checked = True Then
            Label1.Text = DateTime.Now.AddHours(2.5)
            Label2.Text = "SINGAPORE TIME"
        End If

        If RadioButton9.Checked = True Then
            Label1.Text = DateTime.Now.AddHours(2.5)
            Label2.Text = "HONG KONG TIME"
        End If
        If RadioButton10.Checked = True Then
            Label1.Text = DateTime.Now.AddHours(3.5)
            Label2.Text = "TOKYO TIME"
        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Font = New Font(Label1.Font.FontFamily, 36)
        ' Preselecting option 1 gives the very first tick a zone to show.
        RadioButton1.Checked = True
    End Sub
End Class
