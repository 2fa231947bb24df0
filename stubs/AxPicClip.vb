' Stand-in for the VB6 PictureClip control (AxPicClip), which can't be had here. It does the
' control's work: GraphicCell(i) cuts Picture into Rows x Cols cells, left to right, then top to
' bottom.
Namespace Global.AxPicClip

    Public Class AxPictureClip
        Inherits AxStandIn.ActiveXControl

        Public Property Rows As Integer = 1
        Public Property Cols As Integer = 1
        Public Property Picture As Image

        Public ReadOnly Property GraphicCell(ByVal index As Integer) As Image
            Get
                Dim w = Picture.Width \ Cols, h = Picture.Height \ Rows
                Dim cell As New Bitmap(Math.Max(1, w), Math.Max(1, h))
                Using g = Graphics.FromImage(cell)
                    g.DrawImage(Picture, New Rectangle(0, 0, w, h), New Rectangle((index Mod Cols) * w, (index \ Cols) * h, w, h), GraphicsUnit.Pixel)
                End Using
                Return cell
            End Get
        End Property
    End Class

End Namespace
