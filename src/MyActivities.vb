' Sets up the main activity window. The constructor builds the designer controls, and only on the
' first run of a network-deployed install it starts bundled installers from folders under the
' startup directory. The four agent packages start first, then an update package and a database
' engine installer chosen by the operating system's bitness. Each Process.Start returns without
' waiting, so the installers can run alongside each other and the form.
Imports System.Data.OleDb
Imports WMPLib
Imports System.Runtime.InteropServices.Marshal
Imports System.IO.Path

Partial Public Class MyActivities
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers run before the constructor body, so this instance exists for the whole
    ''' life of the form.
    ''' </summary>
    Dim CtlAgent As New MyAgentFunctions
    ''' <summary>
    ''' One Random is kept so that repeated draws come from a single sequence. New instances created
    ''' in quick succession can share a clock-based seed and repeat values.
    ''' </summary>
    Dim rand As New Random
    Dim zoom As Double = 1

    Public Sub New()
        InitializeComponent()
        ' IsNetworkDeployed is tested first because CurrentDeployment throws when the application
        ' was not network-deployed, and AndAlso skips that call. IsFirstRun is true only on the
        ' first launch after an install or update, so these installers do not start again on later
        ' runs.
        If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed AndAlso System.Deployment.Application.ApplicationDeployment.CurrentDeployment.IsFirstRun Then
            ' Each path joins StartupPath with a relative path. If a file is missing,
            ' Process.Start throws and the exception leaves the constructor, so none of the later
            ' installers start.
            Dim setupFile As String = Application.StartupPath & "\MSAgents\Genie.exe"
            Process.Start(setupFile)
            setupFile = Application.StartupPath & "\MSAgents\Merlin.exe"
            Process.Start(setupFile)
            setupFile = Application.StartupPath & "\MSAgents\Peedy.exe"
            Process.Start(setupFile)
            setupFile = Application.StartupPath & "\MSAgents\Robby.exe"
            Process.Start(setupFile)
            ' The operating system's bitness, not the process's, picks the package set. A 32-bit
            ' process on 64-bit Windows still gets the x64 files.
            Dim is64Bit As Boolean = Environment.Is64BitOperatingSystem
            If is64Bit Then
                setupFile = Application.StartupPath & "\MSAgents\Windows6.1-KB969168-x64.msu"
                Process.Start(setupFile)
                setupFile = Application.StartupPath & "\System Files\AccessDatabaseEngine_x64.exe"
                Process.Start(setupFile)
            Else
                setupFile = Application.StartupPath & "\MSAgents\Windows6.1-KB969168-x86.msu"
                Process.Start(setupFile)
                setupFile = Application.StartupPath & "\System Files\AccessDatabaseEngine.exe"
                Process.Start(setupFile)
            End If
        End If
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is true, meaning the call came
        ' through Dispose rather than a finalizer. A null container is skipped.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are released even without
        ' a component container.
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' WithEvents lets methods in this class attach to these controls' events with Handles clauses.
    ''' Each field stays Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AlphabetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LearnAlpahbetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CatchAlphabetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColoredAlphabetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IdentifyAlphabetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyFirstNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CatchNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IdentifyNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CountingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpellingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LearnWordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteBoardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorBitesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorBookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaintBookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalyticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemoryTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyWorldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyVideoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyAudioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WorldAroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NurseryRhymesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NaturalSoundsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddAgentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddCursorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The order of these field declarations does not set the order of items on either menu strip.
    ''' That order follows how the items are added to each strip's item collection.
    ''' </summary>
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MissingLettersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MissingNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpellNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MathsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
