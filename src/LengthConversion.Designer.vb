<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LengthConversion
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
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBoxFrom = New System.Windows.Forms.TextBox
        Me.BtnConvert = New System.Windows.Forms.Button
        Me.TextBoxTo = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"Miles to Kilometers", "Kilometers to Miles", "Inches to Centimeters", "Centimeters to Inches"})
        Me.ComboBox1.Location = New System.Drawing.Point(16, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(312, 26)
        '
        'TextBoxFrom
        '
        Me.TextBoxFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.TextBoxFrom.Location = New System.Drawing.Point(16, 56)
        Me.TextBoxFrom.Name = "TextBoxFrom"
        Me.TextBoxFrom.Size = New System.Drawing.Size(120, 26)
        '
        'BtnConvert
        '
        Me.BtnConvert.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnConvert.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnConvert.Location = New System.Drawing.Point(144, 56)
        Me.BtnConvert.Name = "BtnConvert"
        Me.BtnConvert.Size = New System.Drawing.Size(88, 28)
        Me.BtnConvert.Text = "Convert"
        Me.BtnConvert.UseVisualStyleBackColor = False
        '
        'TextBoxTo
        '
        Me.TextBoxTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.TextBoxTo.ReadOnly = True
        Me.TextBoxTo.Location = New System.Drawing.Point(16, 96)
        Me.TextBoxTo.Name = "TextBoxTo"
        Me.TextBoxTo.Size = New System.Drawing.Size(312, 26)
        '
        'LengthConversion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(344, 140)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TextBoxFrom)
        Me.Controls.Add(Me.BtnConvert)
        Me.Controls.Add(Me.TextBoxTo)
        Me.AcceptButton = Me.BtnConvert
        Me.MaximizeBox = False
        Me.Name = "LengthConversion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Length Conversion"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxFrom As System.Windows.Forms.TextBox
    Friend WithEvents BtnConvert As System.Windows.Forms.Button
    Friend WithEvents TextBoxTo As System.Windows.Forms.TextBox
End Class
