<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Draw_Calendar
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
        Me.BtnPrevious = New System.Windows.Forms.Button
        Me.LabelMonth = New System.Windows.Forms.Label
        Me.BtnNext = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnPrevious
        '
        Me.BtnPrevious.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnPrevious.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnPrevious.Location = New System.Drawing.Point(16, 12)
        Me.BtnPrevious.Name = "BtnPrevious"
        Me.BtnPrevious.Size = New System.Drawing.Size(40, 28)
        Me.BtnPrevious.Text = "<"
        Me.BtnPrevious.UseVisualStyleBackColor = False
        '
        'LabelMonth
        '
        Me.LabelMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelMonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelMonth.Location = New System.Drawing.Point(64, 16)
        Me.LabelMonth.Name = "LabelMonth"
        Me.LabelMonth.Size = New System.Drawing.Size(224, 24)
        Me.LabelMonth.Text = ""
        '
        'BtnNext
        '
        Me.BtnNext.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnNext.Location = New System.Drawing.Point(296, 12)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(40, 28)
        Me.BtnNext.Text = ">"
        Me.BtnNext.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(8, 48)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(337, 225)
        '
        'Draw_Calendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(352, 282)
        Me.Controls.Add(Me.BtnPrevious)
        Me.Controls.Add(Me.LabelMonth)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.PictureBox1)
        Me.MaximizeBox = False
        Me.Name = "Draw_Calendar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calendar"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnPrevious As System.Windows.Forms.Button
    Friend WithEvents LabelMonth As System.Windows.Forms.Label
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
