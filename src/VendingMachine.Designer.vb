<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VendingMachine
    Inherits AgentActivity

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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mPlay = New System.Windows.Forms.ToolStripMenuItem
        Me.mMoveAgent = New System.Windows.Forms.ToolStripMenuItem
        Me.CursorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnimationCharactersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListBoxItems = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.BtnCoin1 = New System.Windows.Forms.Button
        Me.BtnCoin2 = New System.Windows.Forms.Button
        Me.BtnCoin5 = New System.Windows.Forms.Button
        Me.BtnCoin10 = New System.Windows.Forms.Button
        Me.LabelMoney = New System.Windows.Forms.Label
        Me.BtnBuy = New System.Windows.Forms.Button
        Me.LabelResult = New System.Windows.Forms.Label
        Me.AxMMControl1 = New AxMCI.AxMMControl
        Me.MenuStrip1.SuspendLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Lavender
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(456, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mPlay, Me.mMoveAgent, Me.CursorsToolStripMenuItem, Me.AnimationCharactersToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'mPlay
        '
        Me.mPlay.Name = "mPlay"
        Me.mPlay.Text = "Play Music - On"
        '
        'mMoveAgent
        '
        Me.mMoveAgent.Name = "mMoveAgent"
        Me.mMoveAgent.Text = "Move Characters"
        '
        'CursorsToolStripMenuItem
        '
        Me.CursorsToolStripMenuItem.Name = "CursorsToolStripMenuItem"
        Me.CursorsToolStripMenuItem.Text = "Cursors"
        '
        'AnimationCharactersToolStripMenuItem
        '
        Me.AnimationCharactersToolStripMenuItem.Name = "AnimationCharactersToolStripMenuItem"
        Me.AnimationCharactersToolStripMenuItem.Text = "Animation Characters"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(16, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 20)
        Me.Label1.Text = "Pick an item"
        '
        'ListBoxItems
        '
        Me.ListBoxItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ListBoxItems.Location = New System.Drawing.Point(16, 60)
        Me.ListBoxItems.Name = "ListBoxItems"
        Me.ListBoxItems.Size = New System.Drawing.Size(200, 124)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(240, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label2.Text = "Put in the coins"
        '
        'BtnCoin1
        '
        Me.BtnCoin1.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnCoin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnCoin1.Location = New System.Drawing.Point(240, 60)
        Me.BtnCoin1.Name = "BtnCoin1"
        Me.BtnCoin1.Size = New System.Drawing.Size(44, 44)
        Me.BtnCoin1.Text = "1"
        Me.BtnCoin1.UseVisualStyleBackColor = False
        '
        'BtnCoin2
        '
        Me.BtnCoin2.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnCoin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnCoin2.Location = New System.Drawing.Point(292, 60)
        Me.BtnCoin2.Name = "BtnCoin2"
        Me.BtnCoin2.Size = New System.Drawing.Size(44, 44)
        Me.BtnCoin2.Text = "2"
        Me.BtnCoin2.UseVisualStyleBackColor = False
        '
        'BtnCoin5
        '
        Me.BtnCoin5.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnCoin5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnCoin5.Location = New System.Drawing.Point(344, 60)
        Me.BtnCoin5.Name = "BtnCoin5"
        Me.BtnCoin5.Size = New System.Drawing.Size(44, 44)
        Me.BtnCoin5.Text = "5"
        Me.BtnCoin5.UseVisualStyleBackColor = False
        '
        'BtnCoin10
        '
        Me.BtnCoin10.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnCoin10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnCoin10.Location = New System.Drawing.Point(396, 60)
        Me.BtnCoin10.Name = "BtnCoin10"
        Me.BtnCoin10.Size = New System.Drawing.Size(44, 44)
        Me.BtnCoin10.Text = "10"
        Me.BtnCoin10.UseVisualStyleBackColor = False
        '
        'LabelMoney
        '
        Me.LabelMoney.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.LabelMoney.Location = New System.Drawing.Point(240, 116)
        Me.LabelMoney.Name = "LabelMoney"
        Me.LabelMoney.Size = New System.Drawing.Size(200, 24)
        Me.LabelMoney.Text = "Money put in: 0"
        '
        'BtnBuy
        '
        Me.BtnBuy.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnBuy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnBuy.Location = New System.Drawing.Point(240, 148)
        Me.BtnBuy.Name = "BtnBuy"
        Me.BtnBuy.Size = New System.Drawing.Size(96, 36)
        Me.BtnBuy.Text = "Buy"
        Me.BtnBuy.UseVisualStyleBackColor = False
        '
        'LabelResult
        '
        Me.LabelResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.LabelResult.ForeColor = System.Drawing.Color.DarkBlue
        Me.LabelResult.Location = New System.Drawing.Point(16, 196)
        Me.LabelResult.Name = "LabelResult"
        Me.LabelResult.Size = New System.Drawing.Size(424, 48)
        Me.LabelResult.Text = ""
        '
        'AxMMControl1
        '
        Me.AxMMControl1.Enabled = True
        Me.AxMMControl1.Location = New System.Drawing.Point(8, 8)
        Me.AxMMControl1.Name = "AxMMControl1"
        Me.AxMMControl1.Size = New System.Drawing.Size(236, 22)
        Me.AxMMControl1.Visible = False
        '
        'VendingMachine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(456, 256)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBoxItems)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnCoin1)
        Me.Controls.Add(Me.BtnCoin2)
        Me.Controls.Add(Me.BtnCoin5)
        Me.Controls.Add(Me.BtnCoin10)
        Me.Controls.Add(Me.LabelMoney)
        Me.Controls.Add(Me.BtnBuy)
        Me.Controls.Add(Me.LabelResult)
        Me.Controls.Add(Me.AxMMControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "VendingMachine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vending Machine"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.AxMMControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBoxItems As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnCoin1 As System.Windows.Forms.Button
    Friend WithEvents BtnCoin2 As System.Windows.Forms.Button
    Friend WithEvents BtnCoin5 As System.Windows.Forms.Button
    Friend WithEvents BtnCoin10 As System.Windows.Forms.Button
    Friend WithEvents LabelMoney As System.Windows.Forms.Label
    Friend WithEvents BtnBuy As System.Windows.Forms.Button
    Friend WithEvents LabelResult As System.Windows.Forms.Label
End Class
