<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Myword
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Myword))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuNew = New System.Windows.Forms.MenuItem
        Me.mnuOpen = New System.Windows.Forms.MenuItem
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.mnuSave = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuUndo = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.mnuRedo = New System.Windows.Forms.MenuItem
        Me.MenuItem21 = New System.Windows.Forms.MenuItem
        Me.mnuCut = New System.Windows.Forms.MenuItem
        Me.mnuCopy = New System.Windows.Forms.MenuItem
        Me.mnuPaste = New System.Windows.Forms.MenuItem
        Me.MenuItem22 = New System.Windows.Forms.MenuItem
        Me.mnuSelectAll = New System.Windows.Forms.MenuItem
        Me.mnuView = New System.Windows.Forms.MenuItem
        Me.mnuStatusBar = New System.Windows.Forms.MenuItem
        Me.mnuFormat = New System.Windows.Forms.MenuItem
        Me.mnuFont = New System.Windows.Forms.MenuItem
        Me.mnuAlignment = New System.Windows.Forms.MenuItem
        Me.mnuLeft = New System.Windows.Forms.MenuItem
        Me.mnuCenter = New System.Windows.Forms.MenuItem
        Me.mnuRight = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MSpeechChars = New System.Windows.Forms.MenuItem
        Me.mMoveAgent = New System.Windows.Forms.MenuItem
        Me.mCursors = New System.Windows.Forms.MenuItem
        Me.mPlay = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.txtcontent = New System.Windows.Forms.RichTextBox
        Me.bNew = New System.Windows.Forms.Button
        Me.bOpen = New System.Windows.Forms.Button
        Me.bSave = New System.Windows.Forms.Button
        Me.bCopy = New System.Windows.Forms.Button
        Me.bPaste = New System.Windows.Forms.Button
        Me.bCut = New System.Windows.Forms.Button
        Me.bUndo = New System.Windows.Forms.Button
        Me.bRedo = New System.Windows.Forms.Button
        Me.bRead = New System.Windows.Forms.Button
        Me.AxMMControl1 = New AxMCI.AxMMControl
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuUndo, Me.mnuView, Me.mnuFormat, Me.MenuItem1, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNew, Me.mnuOpen, Me.mnuClose, Me.MenuItem11, Me.mnuSave, Me.MenuItem13, Me.mnuExit})
        Me.mnuFile.Text = "File"
        '
        'mnuNew
        '
        Me.mnuNew.Index = 0
        Me.mnuNew.Text = "New"
        '
        'mnuOpen
        '
        Me.mnuOpen.Index = 1
        Me.mnuOpen.Text = "Open"
        '
        'mnuClose
        '
        Me.mnuClose.Index = 2
        Me.mnuClose.Text = "Close"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 3
        Me.MenuItem11.Text = "-"
        '
        'mnuSave
        '
        Me.mnuSave.Index = 4
        Me.mnuSave.Text = "Save"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 5
        Me.MenuItem13.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 6
        Me.mnuExit.Text = "Exit"
        '
        'mnuUndo
        '
        Me.mnuUndo.Index = 1
        Me.mnuUndo.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem15, Me.mnuRedo, Me.MenuItem21, Me.mnuCut, Me.mnuCopy, Me.mnuPaste, Me.MenuItem22, Me.mnuSelectAll})
        Me.mnuUndo.Text = "Edit"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 0
        Me.MenuItem15.Text = "Undo"
        '
        'mnuRedo
        '
        Me.mnuRedo.Index = 1
        Me.mnuRedo.Text = "Redo"
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 2
        Me.MenuItem21.Text = "-"
        '
        'mnuCut
        '
        Me.mnuCut.Index = 3
        Me.mnuCut.Text = "Cut"
        '
        'mnuCopy
        '
        Me.mnuCopy.Index = 4
        Me.mnuCopy.Text = "Copy"
        '
        'mnuPaste
        '
        Me.mnuPaste.Index = 5
        Me.mnuPaste.Text = "Paste"
        '
        'MenuItem22
        '
        Me.MenuItem22.Index = 6
        Me.MenuItem22.Text = "-"
        '
        'mnuSelectAll
        '
        Me.mnuSelectAll.Index = 7
        Me.mnuSelectAll.Text = "Select All"
        '
        'mnuView
        '
        Me.mnuView.Index = 2
        Me.mnuView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuStatusBar})
        Me.mnuView.Text = "View"
        '
        'mnuStatusBar
        '
        Me.mnuStatusBar.Checked = True
        Me.mnuStatusBar.Index = 0
        Me.mnuStatusBar.Text = "Status Bar"
        '
        'mnuFormat
        '
        Me.mnuFormat.Index = 3
        Me.mnuFormat.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFont, Me.mnuAlignment})
        Me.mnuFormat.Text = "Format"
        '
        'mnuFont
        '
        Me.mnuFont.Index = 0
        Me.mnuFont.Text = "Font"
        '
        'mnuAlignment
        '
        Me.mnuAlignment.Index = 1
        Me.mnuAlignment.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuLeft, Me.mnuCenter, Me.mnuRight})
        Me.mnuAlignment.Text = "Alignment"
        '
        'mnuLeft
        '
        Me.mnuLeft.Index = 0
        Me.mnuLeft.Text = "Left"
        '
        'mnuCenter
        '
        Me.mnuCenter.Index = 1
        Me.mnuCenter.Text = "Center"
        '
        'mnuRight
        '
        Me.mnuRight.Index = 2
        Me.mnuRight.Text = "Right"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 4
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MSpeechChars, Me.mMoveAgent, Me.mCursors, Me.mPlay})
        Me.MenuItem1.Text = "Settings"
        '
        'MSpeechChars
        '
        Me.MSpeechChars.Index = 0
        Me.MSpeechChars.Text = "Speech Characters"
        '
        'mMoveAgent
        '
        Me.mMoveAgent.Index = 1
        Me.mMoveAgent.Text = "Move Characters"
        '
        'mCursors
        '
        Me.mCursors.Index = 2
        Me.mCursors.Text = "Cursors"
        '
        'mPlay
        '
        Me.mPlay.Index = 3
        Me.mPlay.Text = "Play Music - On"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 5
        Me.mnuHelp.Text = "Help"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 603)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(852, 22)
        Me.StatusBar1.TabIndex = 1
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'txtcontent
        '
        Me.txtcontent.AcceptsTab = True
        Me.txtcontent.BackColor = System.Drawing.Color.NavajoWhite
        Me.txtcontent.Location = New System.Drawing.Point(8, 24)
        Me.txtcontent.Name = "txtcontent"
        Me.txtcontent.Size = New System.Drawing.Size(832, 552)
        Me.txtcontent.TabIndex = 2
        Me.txtcontent.Text = ""
        '
        'bNew
        '
        Me.bNew.BackColor = System.Drawing.Color.LawnGreen
        Me.bNew.Image = CType(resources.GetObject("bNew.Image"), System.Drawing.Image)
        Me.bNew.Location = New System.Drawing.Point(8, 0)
        Me.bNew.Name = "bNew"
        Me.bNew.Size = New System.Drawing.Size(24, 24)
        Me.bNew.TabIndex = 3
        '
        'bOpen
        '
        Me.bOpen.BackColor = System.Drawing.Color.LawnGreen
        Me.bOpen.Image = CType(resources.GetObject("bOpen.Image"), System.Drawing.Image)
        Me.bOpen.Location = New System.Drawing.Point(32, 0)
        Me.bOpen.Name = "bOpen"
        Me.bOpen.Size = New System.Drawing.Size(24, 24)
        Me.bOpen.TabIndex = 4
        '
        'bSave
        '
        Me.bSave.BackColor = System.Drawing.Color.LawnGreen
        Me.bSave.Image = CType(resources.GetObject("bSave.Image"), System.Drawing.Image)
        Me.bSave.Location = New System.Drawing.Point(56, 0)
        Me.bSave.Name = "bSave"
        Me.bSave.Size = New System.Drawing.Size(24, 24)
        Me.bSave.TabIndex = 5
        '
        'bCopy
        '
        Me.bCopy.BackColor = System.Drawing.Color.LawnGreen
        Me.bCopy.Image = CType(resources.GetObject("bCopy.Image"), System.Drawing.Image)
        Me.bCopy.Location = New System.Drawing.Point(80, 0)
        Me.bCopy.Name = "bCopy"
        Me.bCopy.Size = New System.Drawing.Size(24, 24)
        Me.bCopy.TabIndex = 7
        '
        'bPaste
        '
        Me.bPaste.BackColor = System.Drawing.Color.LawnGreen
        Me.bPaste.Image = CType(resources.GetObject("bPaste.Image"), System.Drawing.Image)
        Me.bPaste.Location = New System.Drawing.Point(104, 0)
        Me.bPaste.Name = "bPaste"
        Me.bPaste.Size = New System.Drawing.Size(24, 24)
        Me.bPaste.TabIndex = 8
        '
        'bCut
        '
        Me.bCut.BackColor = System.Drawing.Color.LawnGreen
        Me.bCut.Image = CType(resources.GetObject("bCut.Image"), System.Drawing.Image)
        Me.bCut.Location = New System.Drawing.Point(128, 0)
        Me.bCut.Name = "bCut"
        Me.bCut.Size = New System.Drawing.Size(24, 24)
        Me.bCut.TabIndex = 9
        '
        'bUndo
        '
        Me.bUndo.BackColor = System.Drawing.Color.LawnGreen
        Me.bUndo.Image = CType(resources.GetObject("bUndo.Image"), System.Drawing.Image)
        Me.bUndo.Location = New System.Drawing.Point(152, 0)
        Me.bUndo.Name = "bUndo"
        Me.bUndo.Size = New System.Drawing.Size(24, 24)
        Me.bUndo.TabIndex = 10
        '
        'bRedo
        '
        Me.bRedo.BackColor = System.Drawing.Color.LawnGreen
        Me.bRedo.Image = CType(resources.GetObject("bRedo.Image"), System.Drawing.Image)
        Me.bRedo.Location = New System.Drawing.Point(176, 0)
        Me.bRedo.Name = "bRedo"
        Me.bRedo.Size = New System.Drawing.Size(24, 24)
        Me.bRedo.TabIndex = 11
        '
        'bRead
        '
        Me.bRead.BackColor = System.Drawing.Color.LawnGreen
        Me.bRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bRead.Location = New System.Drawing.Point(752, 0)
        Me.bRead.Name = "bRead"
        Me.bRead.Size = New System.Drawing.Size(88, 24)
        Me.bRead.TabIndex = 12
        Me.bRead.Text = "Read"
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(360, 0)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.OcxState = CType(resources.GetObject("AxMMControl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 22)
        Me.AxMMControl1.TabIndex = 13
        Me.AxMMControl1.Visible = False
        '
        'Myword
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(852, 625)
        Me.Controls.Add(Me.AxMMControl1)
        Me.Controls.Add(Me.bRead)
        Me.Controls.Add(Me.bRedo)
        Me.Controls.Add(Me.bUndo)
        Me.Controls.Add(Me.bCut)
        Me.Controls.Add(Me.bPaste)
        Me.Controls.Add(Me.bCopy)
        Me.Controls.Add(Me.bSave)
        Me.Controls.Add(Me.bOpen)
        Me.Controls.Add(Me.bNew)
        Me.Controls.Add(Me.txtcontent)
        Me.Controls.Add(Me.StatusBar1)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Myword"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "My Word"
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUndo As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFormat As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuView As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNew As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRedo As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCut As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCopy As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPaste As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSelectAll As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuStatusBar As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFont As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAlignment As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLeft As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCenter As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRight As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents txtcontent As System.Windows.Forms.RichTextBox
    Friend WithEvents bNew As System.Windows.Forms.Button
    Friend WithEvents bOpen As System.Windows.Forms.Button
    Friend WithEvents bSave As System.Windows.Forms.Button
    Friend WithEvents bCopy As System.Windows.Forms.Button
    Friend WithEvents bPaste As System.Windows.Forms.Button
    Friend WithEvents bCut As System.Windows.Forms.Button
    Friend WithEvents bUndo As System.Windows.Forms.Button
    Friend WithEvents bRedo As System.Windows.Forms.Button
    Friend WithEvents bRead As System.Windows.Forms.Button
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MSpeechChars As System.Windows.Forms.MenuItem
    Friend WithEvents mMoveAgent As System.Windows.Forms.MenuItem
    Friend WithEvents mCursors As System.Windows.Forms.MenuItem
    Friend WithEvents mPlay As System.Windows.Forms.MenuItem
    Friend WithEvents AxMMControl1 As AxMCI.AxMMControl
End Class
