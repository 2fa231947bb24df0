' Applies image filters to a System.Drawing Bitmap, changing the caller's object in place and
' returning that same object. The point operations lock the bitmap as 24-bit B,G,R bytes and walk
' it with the shared pointer field, skipping the padding at the end of each row. Emboss, Sharpen,
' Smooth and Diffuse work through GetPixel/SetPixel instead. Swirl, Sphere, Moire, Water and
' RandomJitter first build a map giving a source position for each pixel, then pass it to
' OffsetFilter, OffsetFilterAbs or OffsetFilterAntiAlias, which copy locked 32-bit pixels into
' managed arrays, remap them from a clone and copy them back. The shared fields belong to
' whichever pixel operation is running at the moment, since each such call overwrites them.
Imports System.Runtime.InteropServices

''' <summary>
''' Class that contains image processing filters
''' </summary>
Public Class MyImageFilters
    ''Structures
#Region "structures"
    ''' <summary>
    ''' Fractional source position. Swirl, Sphere and Water fill arrays of these so
    ''' OffsetFilterAntiAlias can blend the four pixels around each position instead of rounding to
    ''' one.
    ''' </summary>
    Public Structure FloatPoint
        Public X As Double
        Public Y As Double
    End Structure
#End Region
#Region "Fields"
    ''' <summary>
    ''' Lock handle used by the point operations. It is set by LockBits and handed back to
    ''' UnlockBits within the same call. The remapping routines, EdgeDifference and FloodFill
    ''' declare a local bmData that hides this one.
    ''' </summary>
    Private Shared bmData As System.Drawing.Imaging.BitmapData
    ''' <summary>
    ''' ptr starts at Scan0 and moves forward byte by byte through the locked buffer: 3 per pixel,
    ''' plus nOffset at the end of each row.
    ''' </summary>
    Private Shared tPtr, ptr As IntPtr

    ''' <summary>
    ''' Channel values are Integer rather than Byte so that sums such as Red + RedValue can go below
    ''' 0 or above 255 before they are clamped.
    ''' </summary>
    Private Shared Red As Integer
    Private Shared Green As Integer
    Private Shared Blue As Integer
    ''' <summary>
    ''' Loop counters shared by the point operations. Methods that declare their own x or y use
    ''' those locals instead.
    ''' </summary>
    Private Shared x As Integer
    Private Shared y As Integer
    ''' <summary>
    ''' Padding bytes at the end of each locked row. GDI+ rounds the stride up to a multiple of 4,
    ''' so a 24bpp row 5 pixels wide uses 15 bytes, has a stride of 16, and gives nOffset 1.
    ''' </summary>
    Private Shared nOffset As Integer

#End Region

#Region "Pixel Operations"
    ''' <summary>
    ''' Adjust contrast of the picture
    ''' </summary>
    ''' <param name="ContrastValue">from -100(min contrast) to 100(max contrast)</param>
    ''' <param name="b">bitmap to process</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function ContrastFilter(ByVal ContrastValue As Integer, ByRef b As Bitmap) As Bitmap

        ' Indexed bitmaps are refused with a message box and Nothing is returned, so callers must
        ' check the result for Nothing before using it.
        If b.PixelFormat = Imaging.PixelFormat.Format8bppIndexed Then
            MsgBox("256 colors bitmap are not supported.", MsgBoxStyle.Critical, "Error")
            Return Nothing
        End If
        ' An out-of-range value returns Nothing and leaves the bitmap untouched.
        If (ContrastValue < -100 Or ContrastValue > 100) Then Return Nothing


        ' This is the same object as b, not a copy, so the filter changes the caller's bitmap.
        Dim dstBitmap As Bitmap = b
        Dim pixel As Double
        Dim contrast As Double

        ' Locking as Format24bppRgb makes GDI+ supply a 3-bytes-per-pixel buffer in B,G,R order
        ' whatever the stored format is, and write it back at UnlockBits. The byte offsets 0, 1
        ' and 2 below depend on this layout.
        bmData = dstBitmap.LockBits(New Rectangle(0, 0, b.Width, b.Height), Imaging.ImageLockMode.ReadWrite, Imaging.PixelFormat.Format24bppRgb)
        ptr = bmData.Scan0

        nOffset = bmData.Stride - b.Width * 3 'number of bytes free at end of row for aligning purposes

        ' The factor is squared so the curve is steeper at the high end. A value of 50 gives 1.5,
        ' squared to 2.25. A value of 0 gives 1, leaving pixels unchanged. A value of -100 gives
        ' 0, which turns every channel into 127.5, and CByte rounds that to 128.
        contrast = (100 + ContrastValue) / 100
        contrast *= contrast

        For y = 0 To b.Height - 1
            For x = 0 To b.Width - 1
                'Blue component
                Blue = Runtime.InteropServices.Marshal.ReadByte(ptr, 0)

                ' The channel is mapped to 0..1, centred on mid-grey, scaled, then moved back.
                ' With a factor of 2.25, Blue 100 becomes (0.392 - 0.5) * 2.25 + 0.5 = 0.257,
                ' times 255 = 65.6, written as 66. Blue 200 reaches 290.7 and is clamped to 255.
                pixel = (Blue / 255)
                pixel = pixel - 0.5
                pixel = pixel * contrast
                pixel = pixel + 0.5
                pixel = pixel * 255
                ' The clamps are required because CByte throws an OverflowException for values
                ' outside 0..255.
                If pixel < 0 Then pixel = 0
                If pixel > 255 Then pixel = 255

                Runtime.InteropServices.Marshal.WriteByte(ptr, 0, CByte(pixel))

                'Green component
                Green = Runtime.InteropServices.Marshal.ReadByte(ptr, 1)

                pixel = (Green / 255)
                pixel = pixel - 0.5
                pixel = pixel * contrast
                pixel = pixel + 0.5
                pixel = pixel * 255
                If pixel < 0 Then pixel = 0
                If pixel > 255 Then pixel = 255

                Runtime.InteropServices.Marshal.WriteByte(ptr, 1, CByte(pixel))

                'Red component
                Red = Runtime.InteropServices.Marshal.ReadByte(ptr, 2)

                pixel = (Red / 255)
                pixel = pixel - 0.5
                pixel = pixel * contrast
                pixel = pixel + 0.5
                pixel = pixel * 255
                If pixel < 0 Then pixel = 0
                If pixel > 255 Then pixel = 255

                Runtime.InteropServices.Marshal.WriteByte(ptr, 2, CByte(pixel))

                ' Moves past this pixel's three bytes.
                ptr = ptr.ToInt64 + 3 '3 bytes per pixel (RGB buffer)
            Next
            ' Skips the row padding so the next row starts exactly at Scan0 + (y + 1) * Stride.
            ptr = ptr.ToInt64 + nOffset

        Next

        ' The changes reach the bitmap only here, so b must not be used by other code until this
        ' call has run.
        b.UnlockBits(bmData)

        Return b
    End Function
    ''' <summary>
    ''' Adjust brightness of picture
    ''' </summary>
    ''' <param name="BrightnessValue">from -255 (max darkness) to 255 (max brightness)</param>
    ''' <param name="b">bitmap to process</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function BrightnessFilter(ByVal BrightnessValue As Integer, ByRef b As Bitmap) As Bitmap

        If b.PixelFormat = Imaging.PixelFormat.Format8bppIndexed Then
            MsgBox("256 colors bitmap are not supported.", MsgBoxStyle.Critical, "Error")
            Return Nothing
        End If
        ' A zero value returns Nothing instead of b. The value is not range-checked: anything
        ' beyond ±255 simply clamps every byte to 0 or 255.
        If (BrightnessValue = 0) Then Return Nothing


        Dim dstBitmap As Bitmap = b
        Dim pixel As Integer

        bmData = dstBitmap.LockBits(New Rectangle(0, 0, b.Width, b.Height), Imaging.ImageLockMode.ReadWrite, Imaging.PixelFormat.Format24bppRgb)
        ptr = bmData.Scan0

        nOffset = bmData.Stride - b.Width * 3

        For y = 0 To b.Height - 1
            ' Blue, green and red all get the same adjustment, so the row is treated as Width * 3
            ' separate bytes.
            For x = 0 To b.Width * 3 - 1

                pixel = Runtime.InteropServices.Marshal.ReadByte(ptr, 0)

                ' For example, 200 + 80 = 280 is clamped to 255, and 30 - 50 = -20 is clamped to
                ' 0.
                pixel = pixel + BrightnessValue
                If pixel > 255 Then pixel = 255
                If pixel < 0 Then pixel = 0

                Runtime.InteropServices.Marshal.WriteByte(ptr, 0, CByte(pixel))
                ptr = ptr.ToInt64 + 1
            Next
            ptr = ptr.ToInt64 + nOffset
        Next

        b.UnlockBits(bmData)

        Return b
    End Function
    ''' <summary>
    ''' Negative effect
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function Invert(ByRef b As Bitmap) As Bitmap

        If b.PixelFormat = Imaging.PixelFormat.Format8bppIndexed Then
            MsgBox("256 colors bitmap are not supported.", MsgBoxStyle.Critical, "Error")
            Return Nothing
        End If

        Dim dstBitmap As Bitmap = b
        bmData = dstBitmap.LockBits(New Rectangle(0, 0, b.Width, b.Height), Imaging.ImageLockMode.ReadWrite, Imaging.PixelFormat.Format24bppRgb)
        ptr = bmData.Scan0

        nOffset = bmData.Stride - b.Width * 3

        For y = 0 To b.Height - 1
            For x = 0 To b.Width * 3 - 1

                ' Each byte becomes 255 minus itself, so 40 becomes 215. Running the filter twice
                ' restores the image.
                Runtime.InteropServices.Marshal.WriteByte(ptr, 0, CByte(255 - Runtime.InteropServices.Marshal.ReadByte(ptr, 0)))

                ptr = ptr.ToInt64 + 1
            Next
            ptr = ptr.ToInt64 + nOffset

        Next
        b.UnlockBits(bmData)

        Return b
    End Function
    ''' <summary>
    ''' convert to gray scale
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function Grayscale(ByRef b As Bitmap) As Bitmap

        If b.PixelFormat = Imaging.PixelFormat.Format8bppIndexed Then
            MsgBox("256 colors bitmap are not supported.", MsgBoxStyle.Critical, "Error")
            Return Nothing
        End If

        Dim dstBitmap As Bitmap = b
        Dim gray As Byte

        bmData = dstBitmap.LockBits(New Rectangle(0, 0, b.Width, b.Height), Imaging.ImageLockMode.ReadWrite, Imaging.PixelFormat.Format24bppRgb)
        ptr = bmData.Scan0

        nOffset = bmData.Stride - b.Width * 3


        For y = 0 To b.Height - 1
            For x = 0 To b.Width - 1
                Blue = Runtime.InteropServices.Marshal.ReadByte(ptr, 0)
                Green = Runtime.InteropServices.Marshal.ReadByte(ptr, 1)
                Red = Runtime.InteropServices.Marshal.ReadByte(ptr, 2)

                ' The weights sum to 1, so the result stays within 0..255. For R 200, G 100, B 50
                ' the sum is 59.8 + 58.7 + 5.7 = 124.2, which rounds to 124 and is written to all
                ' three channels.
                gray = Math.Round((0.299 * Red + 0.587 * Green + 0.114 * Blue))

                Runtime.InteropServices.Marshal.WriteByte(ptr, 0, gray) 'Blue
                Runtime.InteropServices.Marshal.WriteByte(ptr, 1, gray) 'Green
                Runtime.InteropServices.Marshal.WriteByte(ptr, 2, gray) 'Red

                ptr = ptr.ToInt64 + 3
            Next
            ptr = ptr.ToInt64 + nOffset
        Next

        b.UnlockBits(bmData)

        Return b

    End Function
    ''' <summary>
    ''' Adjust red green blue value color
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function AdjustColors(ByRef b As Bitmap, ByVal RedValue As Integer, ByVal BlueValue As Integer, ByVal GreenValue As Integer) As Bitmap

        If b.PixelFormat = Imaging.PixelFormat.Format8bppIndexed Then
            MsgBox("256 colors bitmap are not supported.", MsgBoxStyle.Critical, "Error")
            Return Nothing
        End If

        Dim dstBitmap As Bitmap = b
        bmData = dstBitmap.LockBits(New Rectangle(0, 0, b.Width, b.Height), Imaging.ImageLockMode.ReadWrite, Imaging.PixelFormat.Format24bppRgb)

        ptr = bmData.Scan0
        nOffset = bmData.Stride - b.Width * 3

        For y = 0 To b.Height - 1
            For x = 0 To b.Width - 1
                Blue = Runtime.InteropServices.Marshal.ReadByte(ptr, 0)
                Green = Runtime.InteropServices.Marshal.ReadByte(ptr, 1)
                Red = Runtime.InteropServices.Marshal.ReadByte(ptr, 2)

                ' The offsets are added per channel and clamped to 0..255. The signature takes
                ' RedValue, BlueValue, GreenValue in that order, so a call (b, 10, 20, 30) adds 20
                ' to blue and 30 to green.
                Red = Red + RedValue
                Red = Math.Max(Red, 0)
                Red = Math.Min(Red, 255)

                Green = Green + GreenValue
                Green = Math.Max(Green, 0)
                Green = Math.Min(Green, 255)

                Blue = Blue + BlueValue
                Blue = Math.Max(Blue, 0)
                Blue = Math.Min(Blue, 255)


                Runtime.InteropServices.Marshal.WriteByte(ptr, 0, CByte(Blue))
                Runtime.InteropServices.Marshal.WriteByte(ptr, 1, CByte(Green))
                Runtime.InteropServices.Marshal.WriteByte(ptr, 2, CByte(Red))

                ptr = ptr.ToInt64 + 3
            Next
            ptr = ptr.ToInt64 + nOffset
        Next

        b.UnlockBits(bmData)

        Return b
    End Function
    ''' <summary>
    ''' Gamma correction
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function AdjustGamma(ByRef b As Bitmap, ByVal RedValue As Double, ByVal GreenValue As Double, ByVal BlueValue As Double) As Bitmap

        If b.PixelFormat = Imaging.PixelFormat.Format8bppIndexed Then
            MsgBox("256 colors bitmap are not supported.", MsgBoxStyle.Critical, "Error")
            Return Nothing
        End If
        ' Each gamma must be between 0.2 and 5. Otherwise Nothing is returned before anything is
        ' locked.
        If (RedValue < 0.2 Or RedValue > 5) Then Return Nothing
        If (GreenValue < 0.2 Or GreenValue > 5) Then Return Nothing
        If (BlueValue < 0.2 Or BlueValue > 5) Then Return Nothing

        ' A VB array bound is the upper index, so each table has 257 entries. Only 0..255 are
        ' filled and looked up.
        Dim gammaRed(256) As Byte
        Dim gammaGreen(256) As Byte
        Dim gammaBlue(256) As Byte
        Dim i As Integer

        ' 3 gamma arrays
        For i = 0 To 255
            ' Table entry = 255 * (i / 255) ^ (1 / gamma), plus 0.5. With gamma 2, i = 64 gives
            ' 127.75 + 0.5 = 128.25, so 128; gammas above 1 brighten. At i = 255 the sum is 255.5,
            ' which CInt rounds to the even 256, so Math.Min is what keeps CByte from overflowing.
            gammaRed(i) = CByte(Math.Min(255, CInt((CDbl(255) * Math.Pow(i / 255, 1 / RedValue)) + 0.5)))
            gammaGreen(i) = CByte(Math.Min(255, CInt((CDbl(255) * Math.Pow(i / 255, 1 / GreenValue)) + 0.5)))
            gammaBlue(i) = CByte(Math.Min(255, CInt((CDbl(255) * Math.Pow(i / 255, 1 / BlueValue)) + 0.5)))
        Next

        Dim dstBitmap As Bitmap = b
        bmData = dstBitmap.LockBits(New Rectangle(0, 0, b.Width, b.Height), Imaging.ImageLockMode.ReadWrite, Imaging.PixelFormat.Format24bppRgb)
        ptr = bmData.Scan0
        nOffset = bmData.Stride - b.Width * 3

        For y = 0 To b.Height - 1
            For x = 0 To b.Width - 1

                ' Each byte is replaced by its entry in that channel's table. Offset 0 is blue, so
                ' it uses gammaBlue.
                Runtime.InteropServices.Marshal.WriteByte(ptr, 0, gammaBlue(Runtime.InteropServices.Marshal.ReadByte(ptr, 0)))
                Runtime.InteropServices.Marshal.WriteByte(ptr, 1, gammaGreen(Runtime.InteropServices.Marshal.ReadByte(ptr, 1)))
                Runtime.InteropServices.Marshal.WriteByte(ptr, 2, gammaRed(Runtime.InteropServices.Marshal.ReadByte(ptr, 2)))
                ptr = ptr.ToInt64 + 3
            Next

            ptr = ptr.ToInt64 + nOffset

        Next

        b.UnlockBits(bmData)

        Return b
    End Function

#End Region

#Region "Blur & Sharpness"
    ''' <summary>
    ''' Embossing effect
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function Emboss(ByRef b As Bitmap) As Bitmap

        Dim blueVal As Integer
        Const mDX As Integer = 1
        Const mDY As Integer = 1
        Dim i As Integer
        Dim j As Integer
        Dim z As Integer
        Dim x As Integer
        Dim c1 As Color
        Dim c2 As Color

        ' Each pixel is compared with its down-right neighbour, so the last row and column are
        ' skipped. The scan runs top to bottom and left to right, so that neighbour has not yet
        ' been overwritten when it is read.
        With b
            For i = 0 To .Height - 2
                For j = 0 To .Width - 2

                    c1 = .GetPixel(j, i)
                    c2 = .GetPixel(j + mDX, i + mDY)

                    ' The absolute difference is shifted to mid-grey and capped, so equal pixels
                    ' give 128. For example, R 200 against R 50 gives 150 + 128 = 278, capped at
                    ' 255. FromArgb with three arguments writes alpha 255.
                    x = Math.Min(Math.Abs(CInt(c1.R) - c2.R) + 128, 255)
                    z = Math.Min(Math.Abs(CInt(c1.G) - c2.G) + 128, 255)
                    blueVal = Math.Min(Math.Abs(CInt(c1.B) - c2.B) + 128, 255)

                    b.SetPixel(j, i, Color.FromArgb(x, z, blueVal))

                Next
            Next
        End With

        Return b
    End Function
    ''' <summary>
    ''' Sharpening effect. Warning, it's a bit slow (for big pictures)
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function Sharpen(ByRef b As Bitmap) As Bitmap

        Const mDX As Integer = 1
        Const mDY As Integer = 1
        Dim i, j, blueVal, x, z As Integer


        With b

            ' A one-pixel border is skipped because the up-left neighbour is needed. That
            ' neighbour was already rewritten earlier in the scan, so the difference is taken
            ' against its sharpened value.
            For i = mDY To .Height - mDY - 1
                For j = mDX To .Width - mDX - 1

                    ' Each channel is pushed away from its up-left neighbour, with green weighted
                    ' 0.7 and red and blue 0.5. For example, R 100 against a neighbour of 60 gives
                    ' 100 + 0.5 * 40 = 120. The Double result is rounded when it is stored in the
                    ' Integer.
                    x = .GetPixel(j, i).R + 0.5 * (CInt(.GetPixel(j, i).R) - .GetPixel(j - mDX, i - mDY).R)
                    z = .GetPixel(j, i).G + 0.7 * (CInt(.GetPixel(j, i).G) - .GetPixel(j - mDX, i - mDY).G)
                    blueVal = .GetPixel(j, i).B + 0.5 * (CInt(.GetPixel(j, i).B) - .GetPixel(j - mDX, i - mDY).B)

                    ' Clamping keeps FromArgb from throwing when the push goes below 0 or above
                    ' 255.
                    x = Math.Min(Math.Max(x, 0), 255)
                    z = Math.Min(Math.Max(z, 0), 255)
                    blueVal = Math.Min(Math.Max(blueVal, 0), 255)

                    b.SetPixel(j, i, Color.FromArgb(x, z, blueVal))
                Next
            Next

        End With

        Return b
    End Function
    ''' <summary>
    ''' Smoothing process. It's a bit slow (for big pictures) as sharpen effect
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function Smooth(ByRef b As Bitmap) As Bitmap
        Const mDX As Integer = 1
        Const mDY As Integer = 1
        Dim i, j, blueVal, x, z As Integer


        With b

            ' Each pixel becomes the mean of its 3x3 block. Because the bitmap is changed in
            ' place, the pixels above and to the left have already been averaged. A sum of 1000
            ' gives 111.1, stored as 111.
            For i = mDY To .Height - mDY - 1
                For j = mDX To .Width - mDX - 1
                    x = (CInt(.GetPixel(j - 1, i - 1).R) + .GetPixel(j - 1, i).R + .GetPixel(j - 1, i + 1).R + .GetPixel(j, i - 1).R + .GetPixel(j, i).R + .GetPixel(j, i + 1).R + .GetPixel(j + 1, i - 1).R + .GetPixel(j + 1, i).R + .GetPixel(j + 1, i + 1).R) / 9
                    z = (CInt(.GetPixel(j - 1, i - 1).G) + .GetPixel(j - 1, i).G + .GetPixel(j - 1, i + 1).G + .GetPixel(j, i - 1).G + .GetPixel(j, i).G + .GetPixel(j, i + 1).G + .GetPixel(j + 1, i - 1).G + .GetPixel(j + 1, i).G + .GetPixel(j + 1, i + 1).G) / 9
                    blueVal = (CInt(.GetPixel(j - 1, i - 1).B) + .GetPixel(j - 1, i).B + .GetPixel(j - 1, i + 1).B + .GetPixel(j, i - 1).B + .GetPixel(j, i).B + .GetPixel(j, i + 1).B + .GetPixel(j + 1, i - 1).B + .GetPixel(j + 1, i).B + .GetPixel(j + 1, i + 1).B) / 9


                    x = Math.Min(Math.Max(x, 0), 255)
                    z = Math.Min(Math.Max(z, 0), 255)
                    blueVal = Math.Min(Math.Max(blueVal, 0), 255)

                    b.SetPixel(j, i, Color.FromArgb(x, z, blueVal))

                Next
            Next
        End With

        Return b
    End Function
    ''' <summary>
    ''' Diffuse effect
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function Diffuse(ByRef b As Bitmap) As Bitmap

        Dim x, y As Integer
        Dim redVal, greenVal, blueVal As Integer

        With b
            ' The 3-pixel margin keeps x + tx and y + ty inside the bitmap, because the
            ' displacement is at most 2 either way.
            For y = 3 To .Height - 3
                For x = 3 To .Width - 3
                    Dim tx, ty As Integer
                    'do random amount of displacement
                    tx = CInt(Rnd() * 4 - 2)
                    ty = CInt(Rnd() * 4 - 2)
                    'get pixel color and exchange
                    redVal = .GetPixel(x + tx, y + ty).R
                    greenVal = .GetPixel(x + tx, y + ty).G
                    blueVal = .GetPixel(x + tx, y + ty).B
                    b.SetPixel(x, y, Color.FromArgb(redVal, greenVal, blueVal))

                Next
            Next
        End With

        Return b
    End Function

    ''' <summary>
    ''' Edge difference
    ''' </summary>
    ''' <param name="b">Bitmap object to process</param>
    ''' <param name="nThreshold">The threshold value</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function EdgeDifference(ByVal b As Bitmap, ByVal nThreshold As Integer) As Bitmap
        ' The clone is the unchanged source for all reads, so the results written into b do not
        ' affect later differences.
        Dim tmp As Bitmap = CType(b.Clone, Bitmap)
        Dim cloneBitmapData As Imaging.BitmapData = tmp.LockBits(New Rectangle(0, 0, tmp.Width, tmp.Height), Imaging.ImageLockMode.[ReadOnly], Imaging.PixelFormat.Format32bppArgb)
        Dim bmData As Imaging.BitmapData = b.LockBits(New Rectangle(0, 0, b.Width, b.Height), Imaging.ImageLockMode.ReadWrite, Imaging.PixelFormat.Format32bppArgb)

        Dim Scan0 As IntPtr = bmData.Scan0
        Dim SrcScan0 As IntPtr = cloneBitmapData.Scan0
        Dim Stride As Integer = bmData.Stride
        ' Both bitmaps are locked as 32bppArgb with the same size, so they share one stride and 4
        ' bytes per pixel.
        Dim p((Stride * tmp.Height) - 1) As Byte
        Dim result((Stride * b.Height) - 1) As Byte

        Marshal.Copy(SrcScan0, p, 0, p.Length)
        Marshal.Copy(Scan0, result, 0, result.Length)
        ' The clone is released as soon as its bytes are copied into p.
        tmp.UnlockBits(cloneBitmapData)
        tmp.Dispose()

        Dim diff As Integer
        Dim difference As Integer
        Dim pix1, pix2, indice As Integer
        ' A one-pixel border is skipped because all eight neighbours are needed. Border pixels
        ' keep their original bytes, since result starts as a copy of b.
        For y As Integer = 1 To b.Height - 2
            For x As Integer = 1 To b.Width - 2
                For c As Integer = 0 To 2
                    ' Byte index of channel c (0 blue, 1 green, 2 red) of pixel (x, y). Alpha at
                    ' offset 3 is left untouched.
                    indice = y * Stride + x * 4 + c
                    ' Four opposite neighbour pairs are compared: the main diagonal, vertical,
                    ' anti-diagonal and horizontal. The largest absolute difference is kept.
                    pix1 = p(indice - Stride - 4)
                    pix2 = p(indice + Stride + 4)

                    difference = Math.Abs(pix1 - pix2)
                    pix1 = p(indice - Stride)
                    pix2 = p(indice + Stride)

                    diff = Math.Abs(pix1 - pix2)
                    difference = IIf(difference > diff, difference, diff)
                    pix1 = p(indice - Stride + 4)
                    pix2 = p(indice + Stride - 4)

                    diff = Math.Abs(pix1 - pix2)
                    difference = IIf(difference > diff, difference, diff)
                    pix1 = p(indice - 4)
                    pix2 = p(indice + 4)

                    diff = Math.Abs(pix1 - pix2)
                    difference = IIf(difference > diff, difference, diff)
                    ' Differences below the threshold become white. For example, with threshold 30
                    ' a difference of 10 gives 255 while 100 stays 100, so flat areas turn white
                    ' and edges appear darker.
                    If difference < nThreshold Then difference = 255

                    result(indice) = difference
                Next c

            Next x
        Next y

        ' b is passed ByVal, but a Bitmap is a reference, so this writes into the caller's bitmap.
        Marshal.Copy(result, 0, Scan0, result.Length)

        b.UnlockBits(bmData)

        Return b

    End Function
    ''' <summary>
    ''' Random jitter
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <param name="nDegree">maximum displacement</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function RandomJitter(ByRef b As Bitmap, ByVal nDegree As Int16) As Bitmap

        Dim dx, dy As Integer

        Dim nHalfDegree As Int16

        Dim width As Integer = b.Width
        Dim height As Integer = b.Height


        ' The bounds are upper indices, so the array is one larger than the image in each
        ' direction. OffsetFilter reads only 0..Width-1 and 0..Height-1.
        Dim pntOffset(b.Width, b.Height) As Point

        ' Half of nDegree, rounded down, centres the random range. For example, 5 gives 2.
        nHalfDegree = CType(Math.Floor(nDegree / 2), Short)
        Dim rnd As New Random

        For x As Integer = 0 To width - 1

            For y As Integer = 0 To height - 1

                ' rnd.Next(n) returns 0..n-1, so with nDegree 5 dx is in -2..2, and with nDegree 4
                ' it is in -2..1. An nDegree of 0 gives dx 0, and a negative value makes Next
                ' throw.
                dx = rnd.Next(CInt(nDegree)) - nHalfDegree
                ' An offset that would land on column 0 or outside the image is replaced by 0, so
                ' that pixel stays in place.
                If x + dx > 0 AndAlso x + dx < width Then
                    pntOffset(x, y).X = dx
                Else
                    pntOffset(x, y).X = 0
                End If


                dy = rnd.Next(CInt(nDegree)) - nHalfDegree
                If y + dy > 0 AndAlso y + dy < height Then
                    pntOffset(x, y).Y = dy
                Else
                    pntOffset(x, y).Y = 0
                End If
            Next y
        Next x

        Dim bDone As Boolean = False

        ' OffsetFilter finishes before it returns and returns True, so the Do loop below runs
        ' Application.DoEvents exactly once.
        bDone = OffsetFilter(b, pntOffset)

        Do
            Application.DoEvents()
        Loop Until bDone

        Return b

    End Function
    ''' <summary>
    ''' Offset filter
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <param name="offset">relative displacement of each pixel</param>
    ''' <returns>True when done</returns>
    Public Shared Function OffsetFilter(ByRef b As Bitmap, ByVal offset(,) As Point) As Boolean

        Dim cloneBitmapData As Imaging.BitmapData
        Dim bmData As Imaging.BitmapData
        Dim src As Bitmap

        Dim xPos, yPos, nPos As Integer

        Dim Scan0 As New IntPtr
        Dim SrcScan0 As New IntPtr
        Dim p() As Integer
        Dim result() As Integer

        ' The clone is the read-only source, so each destination pixel is taken from the original
        ' image even after its neighbours have changed.
        src = CType(b.Clone, Bitmap)

        bmData = b.LockBits(New Rectangle(0, 0, b.Width, b.Height), Imaging.ImageLockMode.ReadWrite, Imaging.PixelFormat.Format32bppArgb)
        cloneBitmapData = src.LockBits(New Rectangle(0, 0, src.Width, src.Height), Imaging.ImageLockMode.[ReadOnly], Imaging.PixelFormat.Format32bppArgb)
        Scan0 = bmData.Scan0
        SrcScan0 = cloneBitmapData.Scan0

        ' With 32bppArgb each pixel is exactly one Integer and the stride is Width * 4, so an
        ' index is simply y * Width + x, with no padding.
        ReDim p(src.Width * src.Height - 1)
        ReDim result(b.Width * b.Height - 1)


        ' result starts as the current pixels, so any pixel whose source is rejected keeps its own
        ' colour.
        Marshal.Copy(Scan0, result, 0, result.Length)
        Marshal.Copy(SrcScan0, p, 0, p.Length)

        src.UnlockBits(cloneBitmapData)
        src.Dispose()

        For y As Integer = 0 To b.Height - 1
            For x As Integer = 0 To b.Width - 1

                ' Offsets are relative, so a source position is the destination plus the offset.
                xPos = x + offset(x, y).X
                yPos = y + offset(x, y).Y

                ' The source must lie strictly inside the outer rows and columns. For example, an
                ' offset that reaches column 0 is ignored.
                If xPos > 0 AndAlso xPos < b.Width - 1 AndAlso yPos > 0 AndAlso yPos < b.Height - 1 Then
                    nPos = y * b.Width + x
                    result(nPos) = p(xPos + b.Width * yPos)
                End If
            Next x
        Next y

        Marshal.Copy(result, 0, Scan0, result.Length)

        b.UnlockBits(bmData)

        Return True

    End Function
    ''' <summary>
    ''' Swirl filter
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <param name="fDegree">amount of twist</param>
    ''' <param name="bSmoothing">use the anti alias filter</param>
    ''' <returns>bitmap filtered</returns>
    Public Shared Function Swirl(ByVal b As Bitmap, ByVal fDegree As Double, ByVal bSmoothing As Boolean) As Bitmap
        Dim x, y As Integer
        Dim nWidth, nHeight As Integer
        Dim theta, radius, xDiff, yDiff As Double
        Dim xCenter, yCenter As Integer
        Dim pntCenter As Point

        nWidth = b.Width
        nHeight = b.Height

        Dim fp(nWidth, nHeight) As FloatPoint
        Dim pntOffset(nWidth, nHeight) As Point

        ' Centre coordinates are rounded with CInt, which rounds half to even: width 5 gives 2.5,
        ' which becomes 2.
        pntCenter = Nothing
        pntCenter.X = CInt(nWidth / 2)
        pntCenter.Y = CInt(nHeight / 2)

        For x = 0 To nWidth - 1
            For y = 0 To nHeight - 1

                xCenter = x - pntCenter.X
                yCenter = y - pntCenter.Y
                ' Each pixel is converted to polar form around the centre so that its angle can be
                ' turned.
                theta = Math.Atan2(CDbl(yCenter), CDbl(xCenter))
                radius = Math.Sqrt(CDbl(xCenter * xCenter + yCenter * yCenter))


                ' The angle grows by fDegree times the distance, so the outer ring turns more.
                ' With fDegree 0.01, a pixel at radius 100 is rotated by 1 radian.
                xDiff = pntCenter.X + (radius * Math.Cos(theta + (fDegree * radius)))
                ' A source that falls on the edge or outside falls back to the pixel's own
                ' coordinate. OffsetFilterAbs then copies the pixel onto itself, or skips it if it
                ' lies on the border.
                If xDiff > 0 AndAlso xDiff < nWidth - 1 Then
                    fp(x, y).X = xDiff
                    pntOffset(x, y).X = Convert.ToInt32(xDiff)
                Else
                    fp(x, y).X = x
                    pntOffset(x, y).X = x
                End If

                yDiff = pntCenter.Y + (radius * Math.Sin(theta + (fDegree * radius)))
                If yDiff > 0 AndAlso yDiff < nHeight - 1 Then
                    fp(x, y).Y = yDiff
                    pntOffset(x, y).Y = Convert.ToInt32(yDiff)
                Else
                    fp(x, y).Y = y
                    pntOffset(x, y).Y = y
                End If

            Next y
        Next x
        Dim bDone As Boolean = False

        ' True selects bilinear sampling of the fractional positions. False selects nearest-pixel
        ' copying of the rounded positions.
        If bSmoothing Then
            bDone = OffsetFilterAntiAlias(b, fp)
        Else
            bDone = OffsetFilterAbs(b, pntOffset)
        End If

        Do
            Application.DoEvents()
        Loop Until bDone

        Return b

    End Function
    ''' <summary>
    ''' Anti alias filter
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <param name="fp">source position of each pixel</param>
    ''' <returns>True when done</returns>
    Public Shared Function OffsetFilterAntiAlias(ByRef b As Bitmap, ByVal fp(,) As FloatPoint) As Boolean

        Dim cloneBitmapData As System.Drawing.Imaging.BitmapData
        Dim bmData As System.Drawing.Imaging.BitmapData
        Dim src As Bitmap

        Dim xBase, yBase, xNext, yNext, x, y As Integer
        Dim xFrac, yFrac, oneMinusX, oneMinusY As Double

        Dim Scan0 As New IntPtr
        Dim SrcScan0 As New IntPtr
        Dim p1, p2 As Byte
        Dim p3, p4 As Byte

        Dim Stride As Integer
        Dim p() As Byte
        Dim result() As Byte

        Dim xDiff, yDiff As Double

        ' In this routine p holds the destination (b) and result holds the clone's source bytes,
        ' which is the reverse of how OffsetFilter names its arrays.
        src = CType(b.Clone, Bitmap)

        bmData = b.LockBits(New Rectangle(0, 0, b.Width, b.Height), System.Drawing.Imaging.ImageLockMode.ReadWrite, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        cloneBitmapData = src.LockBits(New Rectangle(0, 0, src.Width, src.Height), System.Drawing.Imaging.ImageLockMode.[ReadOnly], System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        Stride = bmData.Stride
        Scan0 = bmData.Scan0
        SrcScan0 = cloneBitmapData.Scan0
        ' These are byte arrays indexed with the real stride and 4 bytes per pixel.
        ReDim p((Stride * b.Height) - 1)
        ReDim result((Stride * src.Height) - 1)

        Marshal.Copy(Scan0, p, 0, p.Length)
        Marshal.Copy(SrcScan0, result, 0, result.Length)

        src.UnlockBits(cloneBitmapData)
        src.Dispose()

        For x = 0 To b.Width - 1
            For y = 0 To b.Height - 1

                xDiff = fp(x, y).X
                yDiff = fp(x, y).Y

                ' Floor and its +1 give the four surrounding pixels, and the fractions are the
                ' blend weights. For example, 10.25 gives xBase 10, xNext 11 and xFrac 0.25.
                xBase = Convert.ToInt32(Math.Floor(xDiff))
                yBase = Convert.ToInt32(Math.Floor(yDiff))

                xNext = xBase + 1
                yNext = yBase + 1

                xFrac = xDiff - xBase
                yFrac = yDiff - yBase
                oneMinusX = 1.0 - xFrac
                oneMinusY = 1.0 - yFrac

                ' Both the base and the next pixel must be inside the image. Otherwise the
                ' destination keeps its current bytes.
                If yBase >= 0 AndAlso yNext < b.Height Then
                    If xBase >= 0 AndAlso xNext < b.Width Then
                        ' blue
                        p1 = result(yBase * Stride + xBase * 4)
                        p2 = result(yBase * Stride + xNext * 4)
                        ' This blends along x. With p1 100, p2 200 and xFrac 0.25, the result is
                        ' 0.75 * 100 + 0.25 * 200 = 125. The weights sum to 1, so Convert.ToByte
                        ' stays within range.
                        p3 = Convert.ToByte(oneMinusX * p1 + xFrac * p2)

                        p1 = result(yNext * Stride + xBase * 4)
                        p2 = result(yNext * Stride + xNext * 4)
                        p4 = Convert.ToByte(oneMinusX * p1 + xFrac * p2)

                        ' This blends the two row results along y. Alpha at offset 3 is never
                        ' written.
                        p(y * Stride + x * 4) = Convert.ToByte(oneMinusY * p3 + yFrac * p4)


                        ' green 
                        p1 = result(yBase * Stride + xBase * 4 + 1)
                        p2 = result(yBase * Stride + xNext * 4 + 1)
                        p3 = Convert.ToByte(oneMinusX * p1 + xFrac * p2)

                        p1 = result(yNext * Stride + xBase * 4 + 1)
                        p2 = result(yNext * Stride + xNext * 4 + 1)
                        p4 = Convert.ToByte(oneMinusX * p1 + xFrac * p2)

                        p(y * Stride + x * 4 + 1) = Convert.ToByte(oneMinusY * p3 + yFrac * p4)

                        ' red 
                        p1 = result(yBase * Stride + xBase * 4 + 2)
                        p2 = result(yBase * Stride + xNext * 4 + 2)
                        p3 = Convert.ToByte(oneMinusX * p1 + xFrac * p2)

                        p1 = result(yNext * Stride + xBase * 4 + 2)
                        p2 = result(yNext * Stride + xNext * 4 + 2)
                        p4 = Convert.ToByte(oneMinusX * p1 + xFrac * p2)

                        p(y * Stride + x * 4 + 2) = Convert.ToByte(oneMinusY * p3 + yFrac * p4)
                    End If
                End If

            Next y
        Next x

        ' Only now does the remapped image reach the locked bitmap. UnlockBits then commits it.
        Marshal.Copy(p, 0, Scan0, p.Length)

        b.UnlockBits(bmData)
        Return True

    End Function
    ''' <summary>
    ''' Offset filter using absolute positions
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <param name="offset">source position of each pixel</param>
    ''' <returns>True when done</returns>
    Public Shared Function OffsetFilterAbs(ByRef b As Bitmap, ByVal offset(,) As Point) As Boolean

        Dim cloneBitmapData As System.Drawing.Imaging.BitmapData
        Dim bmData As System.Drawing.Imaging.BitmapData
        Dim src As Bitmap

        Dim xPos, yPos, nPos As Integer

        Dim Scan0 As New IntPtr
        Dim SrcScan0 As New IntPtr
        Dim p() As Integer
        Dim result() As Integer

        src = CType(b.Clone, Bitmap)

        bmData = b.LockBits(New Rectangle(0, 0, b.Width, b.Height), Imaging.ImageLockMode.ReadWrite, Imaging.PixelFormat.Format32bppArgb)
        cloneBitmapData = src.LockBits(New Rectangle(0, 0, src.Width, src.Height), Imaging.ImageLockMode.[ReadOnly], Imaging.PixelFormat.Format32bppArgb)
        Scan0 = bmData.Scan0
        SrcScan0 = cloneBitmapData.Scan0


        ReDim p(src.Width * src.Height - 1)
        ReDim result(b.Width * b.Height - 1)


        Marshal.Copy(Scan0, result, 0, result.Length)
        Marshal.Copy(SrcScan0, p, 0, p.Length)

        src.UnlockBits(cloneBitmapData)
        src.Dispose()

        For y As Integer = 0 To b.Height - 1
            For x As Integer = 0 To b.Width - 1

                ' These are absolute source coordinates, not offsets. Unlike OffsetFilter, x and y
                ' are not added.
                xPos = offset(x, y).X
                yPos = offset(x, y).Y

                ' The same strict interior test as OffsetFilter. For example, a stored 0 is always
                ' rejected, so that pixel keeps its colour.
                If xPos > 0 AndAlso xPos < b.Width - 1 AndAlso yPos > 0 AndAlso yPos < b.Height - 1 Then
                    nPos = y * b.Width + x
                    result(nPos) = p(xPos + yPos * b.Width)
                End If
            Next x
        Next y

        Marshal.Copy(result, 0, Scan0, result.Length)

        b.UnlockBits(bmData)

        Return True

    End Function
    ''' <summary>
    ''' Sphere
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <param name="bSmoothing">use the absolute offset filter</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function Sphere(ByVal b As Bitmap, ByVal bSmoothing As Boolean) As Bitmap

        Dim x, y As Integer
        Dim nWidth, nHeight As Integer
        Dim radius, theta, xDiff, yDiff As Double
        Dim xCenter, yCenter As Integer
        Dim pntCenter As Point

        nWidth = b.Width
        nHeight = b.Height

        Dim fp(nWidth, nHeight) As FloatPoint
        Dim pntOffset(nWidth, nHeight) As Point

        pntCenter.X = CInt(nWidth / 2)
        pntCenter.Y = CInt(nHeight / 2)

        For x = 0 To nWidth - 1
            For y = 0 To nHeight - 1

                xCenter = x - pntCenter.X
                yCenter = y - pntCenter.Y
                theta = Math.Atan2(CDbl(yCenter), CDbl(xCenter))
                radius = Math.Sqrt(CDbl(xCenter * xCenter + yCenter * yCenter))


                ' The distance r becomes r² / R, where R is the larger centre coordinate. With a
                ' centre of (100, 50), a pixel 50 from the centre samples at 25 and one at 100
                ' samples at 100, which magnifies the middle.
                radius = radius * radius / Math.Max(pntCenter.X, pntCenter.Y)

                xDiff = pntCenter.X + (radius * Math.Cos(theta))
                If xDiff > 0 AndAlso xDiff < nWidth Then
                    fp(x, y).X = xDiff
                    pntOffset(x, y).X = Convert.ToInt32(xDiff)
                Else
                    fp(x, y).X = 0
                    fp(x, y).Y = 0
                    pntOffset(0, 0).X = 0
                    pntOffset(0, 0).Y = 0
                End If

                yDiff = pntCenter.Y + (radius * Math.Sin(theta))
                ' If either coordinate leaves the image, both are set to 0 for this pixel.
                ' OffsetFilterAbs rejects (0, 0) and keeps the pixel, while the interpolating
                ' filter samples source pixel (0, 0) there.
                If yDiff > 0 AndAlso yDiff < nHeight AndAlso xDiff > 0 AndAlso xDiff < nWidth Then
                    fp(x, y).Y = yDiff
                    pntOffset(x, y).Y = Convert.ToInt32(yDiff)
                Else
                    fp(x, y).X = 0
                    fp(x, y).Y = 0
                    pntOffset(x, y).X = 0
                    pntOffset(x, y).Y = 0
                End If

            Next y
        Next x

        Dim bDone As Boolean = False

        ' Here true selects nearest-pixel copying and false selects interpolation, the opposite of
        ' Swirl.
        If bSmoothing Then
            bDone = OffsetFilterAbs(b, pntOffset)
        Else
            bDone = OffsetFilterAntiAlias(b, fp)
        End If

        Do
            Application.DoEvents()
        Loop Until bDone

        Return b

    End Function
    ''' <summary>
    ''' Moiré
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <param name="fDegree">amount of twist</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function Moire(ByVal b As Bitmap, ByVal fDegree As Double) As Bitmap

        Dim x, y As Integer
        Dim nWidth, nHeight As Integer
        Dim radius, theta, xDiff, yDiff As Double
        Dim xCenter, yCenter As Integer
        Dim pntCenter As Point

        nWidth = b.Width
        nHeight = b.Height

        Dim pntOffset(nWidth, nHeight) As Point

        pntCenter.X = CInt(nWidth / 2)
        pntCenter.Y = CInt(nHeight / 2)

        For x = 0 To nWidth - 1
            For y = 0 To nHeight - 1

                xCenter = x - pntCenter.X
                yCenter = y - pntCenter.Y
                ' The arguments are in (x, y) order, so the angle is measured from the vertical
                ' axis rather than the horizontal.
                theta = Math.Atan2(CDbl(xCenter), CDbl(yCenter))
                radius = Math.Sqrt(CDbl(xCenter * xCenter + yCenter * yCenter))


                ' xDiff and yDiff come from the same expression and are used as absolute positions
                ' without adding the centre. Each source therefore lies on the diagonal at (d, d).
                ' Negative or out-of-range values are not stored, and default zeros are rejected
                ' by OffsetFilterAbs, so those pixels keep their colour.
                xDiff = Convert.ToInt32(radius * Math.Sin(theta + (fDegree * radius)))
                If xDiff > 0 AndAlso xDiff < (nWidth) Then
                    pntOffset(x, y).X = Convert.ToInt32(xDiff)
                Else
                    pntOffset(0, 0).X = 0
                End If

                yDiff = Convert.ToInt32(radius * Math.Sin(theta + (fDegree * radius)))
                If yDiff > 0 AndAlso yDiff < (nHeight) Then
                    pntOffset(x, y).Y = Convert.ToInt32(yDiff)
                Else
                    pntOffset(x, y).Y = 0
                End If

            Next y
        Next x

        Dim bDone As Boolean = False

        bDone = OffsetFilterAbs(b, pntOffset)

        Do
            Application.DoEvents()
        Loop Until bDone

        Return b

    End Function
    ''' <summary>
    ''' Water 
    ''' </summary>
    ''' <param name="b">bitmap to process</param>
    ''' <param name="nWave">wave amplitude</param>
    ''' <param name="bSmoothing">use the absolute offset filter</param>
    ''' <returns>filtered bitmap</returns>
    Public Shared Function Water(ByVal b As Bitmap, ByVal nWave As Short, ByVal bSmoothing As Boolean) As Bitmap

        Dim x, y As Integer
        Dim nWidth, nHeight As Integer
        Dim xo, yo, xDiff, yDiff As Double
        Dim pntCenter As Point

        nWidth = b.Width
        nHeight = b.Height

        Dim fp(nWidth, nHeight) As FloatPoint
        Dim pntOffset(nWidth, nHeight) As Point

        pntCenter.X = CInt(nWidth / 2)
        pntCenter.Y = CInt(nHeight / 2)

        For x = 0 To nWidth - 1
            For y = 0 To nHeight - 1

                ' The horizontal shift depends on the row and the vertical shift on the column,
                ' each repeating every 128 pixels. For example, with nWave 10 and y = 32, sin(π/2)
                ' = 1 gives a 10-pixel shift.
                xo = nWave * Math.Sin(2.0 * Math.PI * (y / 128.0))
                yo = nWave * Math.Cos(2.0 * Math.PI * (x / 128.0))

                xDiff = x + xo
                yDiff = y + yo

                ' An out-of-range coordinate becomes 0. OffsetFilterAbs then leaves that pixel as
                ' it was, while the interpolating filter samples from column or row 0.
                If xDiff > 0 AndAlso xDiff < nWidth Then
                    fp(x, y).X = xDiff
                    pntOffset(x, y).X = Convert.ToInt32(xDiff)
                Else
                    fp(x, y).X = 0
                    pntOffset(x, y).X = 0
                End If

                If yDiff > 0 AndAlso yDiff < nHeight Then
                    fp(x, y).Y = yDiff
                    pntOffset(x, y).Y = Convert.ToInt32(yDiff)
                Else
                    fp(x, y).Y = 0
                    pntOffset(x, y).Y = 0
                End If

            Next y

        Next x

        Dim bDone As Boolean = False

        ' As in Sphere, true selects nearest-pixel copying and false selects interpolation.
        If bSmoothing Then
            bDone = OffsetFilterAbs(b, pntOffset)
        Else
            bDone = OffsetFilterAntiAlias(b, fp)
        End If

        Do
            Application.DoEvents()
        Loop Until bDone

        Return b

    End Function

#End Region

#Region "Fill"
    ''' <summary>
    ''' Flood fill, as GDI's ExtFloodFill with FLOODFILLSURFACE: the area of pt's colour that
    ''' touches pt (up, down, left or right) takes fillColor.
    ''' </summary>
    ''' <param name="b">bitmap to fill in place</param>
    ''' <param name="pt">pixel inside the area</param>
    ''' <param name="fillColor">new colour of the area</param>
    ''' <returns>filled bitmap</returns>
    Public Shared Function FloodFill(ByRef b As Bitmap, ByVal pt As Point, ByVal fillColor As Color) As Bitmap
        ' A point outside the bitmap returns it unchanged without locking.
        If pt.X < 0 Or pt.Y < 0 Or pt.X >= b.Width Or pt.Y >= b.Height Then Return b

        ' In 32bppArgb a pixel is one Integer and a row has no padding, as in OffsetFilter.
        Dim bmData As Imaging.BitmapData = b.LockBits(New Rectangle(0, 0, b.Width, b.Height), Imaging.ImageLockMode.ReadWrite, Imaging.PixelFormat.Format32bppArgb)
        Dim p(b.Width * b.Height - 1) As Integer
        Marshal.Copy(bmData.Scan0, p, 0, p.Length)

        ' Colours are compared as whole ARGB integers, so a pixel that differs only in alpha is
        ' not part of the area.
        Dim target As Integer = p(pt.Y * b.Width + pt.X)
        Dim fill As Integer = fillColor.ToArgb()
        Dim todo As New Stack(Of Integer)
        ' If the area already has the fill colour, nothing is queued. Filled pixels would still
        ' equal target and be pushed again forever.
        If target <> fill Then todo.Push(pt.Y * b.Width + pt.X)
        While todo.Count > 0
            ' An explicit stack replaces recursion, so large areas cannot exhaust the call stack.
            ' A pixel may be pushed several times, and the test below skips it once it has been
            ' filled.
            Dim i As Integer = todo.Pop()
            If p(i) = target Then
                p(i) = fill
                ' The column test stops a step from wrapping onto the adjacent row. With a width
                ' of 10, index 20 (column 0) pushes no left neighbour and index 29 (column 9)
                ' pushes no right one.
                If i Mod b.Width > 0 Then todo.Push(i - 1)
                If i Mod b.Width < b.Width - 1 Then todo.Push(i + 1)
                ' These two checks keep the up and down steps within the first and last rows of
                ' the array.
                If i >= b.Width Then todo.Push(i - b.Width)
                If i + b.Width < p.Length Then todo.Push(i + b.Width)
            End If
        End While

        Marshal.Copy(p, 0, bmData.Scan0, p.Length)
        b.UnlockBits(bmData)

        Return b
    End Function
#End Region

    ''' <summary>
    ''' Scatters 20 one-pixel dots with the brush around the point, within three times the width.
    ''' </summary>
    Public Shared Sub Spray(ByVal g As Graphics, ByVal brush As Brush, ByVal pt As Point, ByVal width As Integer)
        For i As Integer = 1 To 20
            ' Angle and radius are both uniform, so the dots crowd toward the centre rather than
            ' covering the disc evenly. A width of 0 puts all 20 dots on pt.
            Dim angle As Double = Rnd() * 2 * Math.PI, radius As Double = Rnd() * width * 3
            ' A 1x1 filled rectangle draws a single pixel. The coordinates are rounded by CInt.
            g.FillRectangle(brush, CInt(pt.X + radius * Math.Cos(angle)), CInt(pt.Y + radius * Math.Sin(angle)), 1, 1)
        Next
    End Sub

    ''' <summary>The rectangle dragged from one point to the other, whichever way.</summary>
    Public Shared Function DragRect(ByVal a As Point, ByVal b As Point) As Rectangle
        ' Taking the minimum and maximum of each coordinate orders the corners. For example, (50,
        ' 40) to (10, 70) gives left 10, top 40, width 40, height 30. Equal points give an empty
        ' rectangle.
        Return Rectangle.FromLTRB(Math.Min(a.X, b.X), Math.Min(a.Y, b.Y), Math.Max(a.X, b.X), Math.Max(a.Y, b.Y))
    End Function

End Class
