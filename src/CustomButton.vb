Imports System.Drawing.Drawing2D

''' <summary>
''' The calculator's key: a button drawn from ButtonImage with its text on top, a pressed look
''' while the mouse is down and a grey look while disabled. DoMouseDown and DoMouseUp press it from
''' code as a mouse press would.
''' </summary>
Public Class CustomButton
    Inherits Button

    Public Enum EnumFlatStyle
        Traditional
        Flat
    End Enum

    ''' <summary>The gradient settings the designer sets; Orientation is kept.</summary>
    Public Class GradientSettings
        Public Property Orientation As LinearGradientMode = LinearGradientMode.Horizontal
    End Class

    Private isPressed As Boolean
    Public Property ButtonImage As Image
    Public Property ButtonImageLayout As ImageLayout = ImageLayout.Stretch
    Public Property ButtonBackColor As Color = Color.Transparent
    Public Property ButtonBorderColor As Color = Color.Black
    Public Property ButtonRadius As Integer
    Public Shadows Property FlatStyle As EnumFlatStyle = EnumFlatStyle.Traditional
    Public ReadOnly Property Gradient As New GradientSettings

    Public Sub DoMouseDown(ByVal e As MouseEventArgs)
        If Not Enabled Then Return
        OnMouseDown(e)
        ' Paints the pressed look now: the keyboard handler holds the UI thread until DoMouseUp.
        Update()
    End Sub

    Public Sub DoMouseUp(ByVal e As MouseEventArgs)
        If Not Enabled Then Return
        OnMouseUp(e)
        OnClick(e)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal mevent As MouseEventArgs)
        isPressed = True
        Invalidate()
        MyBase.OnMouseDown(mevent)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal mevent As MouseEventArgs)
        isPressed = False
        Invalidate()
        MyBase.OnMouseUp(mevent)
    End Sub

    Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
        Dim g = pevent.Graphics
        Dim area = ClientRectangle
        g.Clear(If(Parent Is Nothing, BackColor, Parent.BackColor))
        If ButtonBackColor <> Color.Transparent Then
            Using back As New SolidBrush(ButtonBackColor)
                g.FillRectangle(back, area)
            End Using
        End If
        If ButtonImage IsNot Nothing Then
            If ButtonImageLayout = ImageLayout.Stretch Then
                g.DrawImage(ButtonImage, area)
            Else
                g.DrawImage(ButtonImage, (Width - ButtonImage.Width) \ 2, (Height - ButtonImage.Height) \ 2, ButtonImage.Width, ButtonImage.Height)
            End If
        End If
        If isPressed Then
            Using shade As New SolidBrush(Color.FromArgb(80, Color.Black))
                g.FillRectangle(shade, area)
            End Using
        End If
        TextRenderer.DrawText(g, Text, Font, area, If(Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        Using border As New Pen(If(Enabled, ButtonBorderColor, SystemColors.GrayText))
            g.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
        End Using
    End Sub
End Class
