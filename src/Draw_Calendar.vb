''' <summary>
''' Shows one month as a grid drawn on PictureBox1: the paint handler writes a row of weekday names,
''' then one cell per day, and the two buttons move ShownMonth by one month, update the label and
''' invalidate the picture so it repaints. ShownMonth is always the first of a month, so its
''' DayOfWeek gives the column of day 1.
''' </summary>
Public Class Draw_Calendar

    ' The first day of the month shown
    Dim ShownMonth As New Date(Today.Year, Today.Month, 1)
    Const CellWidth As Integer = 48, CellHeight As Integer = 32

    Private Sub Draw_Calendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelMonth.Text = ShownMonth.ToString("MMMM yyyy")
    End Sub

    'Draws the names of the week days, then one cell a day under its week day, today in yellow
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        Dim WeekDays() As String = {"Sun", "Mon", "Tue", "Wed", "Thu", "Fri", "Sat"}
        For Col As Integer = 0 To 6
            e.Graphics.DrawString(WeekDays(Col), Me.Font, Brushes.DarkBlue, Col * CellWidth + 4, 8)
        Next
        For Day As Integer = 1 To Date.DaysInMonth(ShownMonth.Year, ShownMonth.Month)
            ' Cell counts from the Sunday of the first week. For a month that starts on a
            ' Wednesday (DayOfWeek 3), day 10 gives Cell 12, so column 12 Mod 7 = 5 (Friday) and
            ' row 12 \ 7 + 1 = 2, below the weekday row.
            Dim Cell As Integer = Day - 1 + ShownMonth.DayOfWeek
            Dim DayRect As New Rectangle((Cell Mod 7) * CellWidth, (Cell \ 7 + 1) * CellHeight, CellWidth, CellHeight)
            If ShownMonth.AddDays(Day - 1) = Today Then e.Graphics.FillRectangle(Brushes.Yellow, DayRect)
            e.Graphics.DrawRectangle(Pens.Gray, DayRect)
            e.Graphics.DrawString(Day, Me.Font, Brushes.Black, DayRect.X + 4, DayRect.Y + 4)
        Next
    End Sub

    Private Sub BtnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrevious.Click
        ' AddMonths on the first of a month lands on the first of the other month, so ShownMonth
        ' stays a first day.
        ShownMonth = ShownMonth.AddMonths(-1)
        LabelMonth.Text = ShownMonth.ToString("MMMM yyyy")
        PictureBox1.Invalidate()
    End Sub

    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        ShownMonth = ShownMonth.AddMonths(1)
        LabelMonth.Text = ShownMonth.ToString("MMMM yyyy")
        PictureBox1.Invalidate()
    End Sub

End Class
