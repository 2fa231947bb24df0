Imports System.Runtime.InteropServices
Imports System.Math

Partial Public Class frmCalculator
    Inherits System.Windows.Forms.Form


    Private Sub frmCalculator_Load(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load
        iCurrentFunction = 1
        iCurrentRadix = 3
        iCurrentDRG = 1
        dFirstNum = 0
        dSecondNum = 0
        bEntered = False
        Dim getFont As System.Drawing.Font
        Dim result As Long
        Dim fontpath As String
        fontpath = My.Application.Info.DirectoryPath & "\Font\LEDFont.ttf"
        ' The font is registered by file path so the Font below can find it by its family name
        ' "LEDFont". gdi32 exists only on Windows; elsewhere the call fails, the font is not
        ' registered and the display keeps a default font.
        Try
            result = AddFontResource(fontpath)
        Catch ex As TypeLoadException
        End Try
        ' The size is 18 pixels, not points.
        getFont = New System.Drawing.Font("LEDFont", 18, _
        System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        OutputWindow.Font = getFont
        Icon = New Icon(Windows.Forms.Application.StartupPath + "\System Files\logo.ico")
    End Sub

    Private Sub frmCalculator_FormClosed(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles Me.FormClosed
        Dim fontpath As String
        fontpath = My.Application.Info.DirectoryPath & "\Font\LEDFont.ttf"
        ' The path must match the one registered on Load for the font resource to be removed.
        Try
            RemoveFontResource(fontpath)
        Catch ex As TypeLoadException
        End Try
    End Sub


    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim instance As CreateParams
            instance = MyBase.CreateParams
            ' &H20000 is the Win32 CS_DROPSHADOW class style, which gives the window its drop
            ' shadow; OR-ing keeps the base class styles.
            instance.ClassStyle = instance.ClassStyle Or &H20000
            Return instance
        End Get
    End Property



End Class
