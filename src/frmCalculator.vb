' Backs a calculator form with Win32 font-loading imports and the integer codes it tracks: the
' pending operator, the number base, the angle unit, and the Windows message IDs for the title bar
' and borders. It also holds the operands, memory and flag state, and disposes its component
' container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCalculator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Win32 ANSI entry points: adding returns the count of fonts loaded (zero on failure), and
    ''' removing returns nonzero on success.
    ''' </summary>
    Public Declare Function AddFontResource Lib "gdi32" Alias "AddFontResourceA" (ByVal lpFileName As String) As Integer
    Public Declare Function RemoveFontResource Lib "gdi32" Alias "RemoveFontResourceA" (ByVal lpFileName As String) As Integer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents rbBinary As System.Windows.Forms.RadioButton
    Friend WithEvents rbOctal As System.Windows.Forms.RadioButton
    Friend WithEvents rbDecimal As System.Windows.Forms.RadioButton
    Friend WithEvents rbGradians As System.Windows.Forms.RadioButton
    Friend WithEvents rbRadians As System.Windows.Forms.RadioButton
    Friend WithEvents rbDeg As System.Windows.Forms.RadioButton
    Friend WithEvents btnAbout As CustomButton


    Private Const PI As Double = 3.14159265358979
    ''' <summary>
    ''' Every code starts at 1, so a Short field still holding its default 0 matches no constant
    ''' until it is assigned.
    ''' </summary>
    Private Const NONE As Integer = 1
    Private Const MULTIPLY As Integer = 2
    Private Const DIVIDE As Integer = 3
    Private Const PLUS As Integer = 4
    Private Const MINUS As Integer = 5
    Private Const POWER As Integer = 6
    ''' <summary>
    ''' These values overlap the operator codes: 2 means MULTIPLY in iCurrentFunction but HEXNUM in
    ''' iCurrentRadix.
    ''' </summary>
    Private Const ROMANNUM As Integer = 1
    Private Const HEXNUM As Integer = 2
    Private Const DECNUM As Integer = 3
    Private Const OCTNUM As Integer = 4
    Private Const BINNUM As Integer = 5
    Private Const DEGREES As Integer = 1
    Private Const RADIANS As Integer = 2
    Private Const GRADIANS As Integer = 3
    Private Const MathFunction As Integer = 1
    Private Const NumberKey As Integer = 2

    Private dFirstNum As Double
    Private dSecondNum As Double
    Private dMemoryNum As Double
    Private bFirstNum As Boolean = False
    Private bEntered As Boolean = False
    Private bError As Boolean = False
    Private bInverse As Boolean = False
    Private iCurrentFunction As Short
    Private iCurrentRadix As Short
    Private iCurrentDRG As Short

    ''' <summary>
    ''' These are the standard Windows message numbers for mouse activity over the window's
    ''' non-client area, starting at &amp;HA0 (160).
    ''' </summary>
    Private Const WM_NCMOUSEMOVE As Integer = &HA0
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const WM_NCLBUTTONUP As Integer = &HA2
    Private Const WM_NCLBUTTONDBLCLK As Integer = &HA3
    Private Const WM_NCRBUTTONDOWN As Integer = &HA4
    Private Const WM_NCRBUTTONUP As Integer = &HA5
    Private Const WM_NCRBUTTONDBLCLK As Integer = &HA6
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Child components are released only on an explicit Dispose, never from the finalizer.
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            ' Sitting in Finally, the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
