<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TempCon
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxCelsius = New System.Windows.Forms.TextBox
        Me.BtnToFahrenheit = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxFahrenheit = New System.Windows.Forms.TextBox
        Me.BtnToCelsius = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(16, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 24)
        Me.Label1.Text = "Celsius"
        '
        'TextBoxCelsius
        '
        Me.TextBoxCelsius.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.TextBoxCelsius.Location = New System.Drawing.Point(112, 16)
        Me.TextBoxCelsius.Name = "TextBoxCelsius"
        Me.TextBoxCelsius.Size = New System.Drawing.Size(120, 26)
        '
        'BtnToFahrenheit
        '
        Me.BtnToFahrenheit.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnToFahrenheit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnToFahrenheit.Location = New System.Drawing.Point(240, 16)
        Me.BtnToFahrenheit.Name = "BtnToFahrenheit"
        Me.BtnToFahrenheit.Size = New System.Drawing.Size(88, 28)
        Me.BtnToFahrenheit.Text = "C to F"
        Me.BtnToFahrenheit.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(16, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 24)
        Me.Label2.Text = "Fahrenheit"
        '
        'TextBoxFahrenheit
        '
        Me.TextBoxFahrenheit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.TextBoxFahrenheit.Location = New System.Drawing.Point(112, 56)
        Me.TextBoxFahrenheit.Name = "TextBoxFahrenheit"
        Me.TextBoxFahrenheit.Size = New System.Drawing.Size(120, 26)
        '
        'BtnToCelsius
        '
        Me.BtnToCelsius.BackColor = System.Drawing.Color.LawnGreen
        Me.BtnToCelsius.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnToCelsius.Location = New System.Drawing.Point(240, 56)
        Me.BtnToCelsius.Name = "BtnToCelsius"
        Me.BtnToCelsius.Size = New System.Drawing.Size(88, 28)
        Me.BtnToCelsius.Text = "F to C"
        Me.BtnToCelsius.UseVisualStyleBackColor = False
        '
        'TempCon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(344, 100)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxCelsius)
        Me.Controls.Add(Me.BtnToFahrenheit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxFahrenheit)
        Me.Controls.Add(Me.BtnToCelsius)
        Me.MaximizeBox = False
        Me.Name = "TempCon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Temperature Conversion"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCelsius As System.Windows.Forms.TextBox
    Friend WithEvents BtnToFahrenheit As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFahrenheit As System.Windows.Forms.TextBox
    Friend WithEvents BtnToCelsius As System.Windows.Forms.Button
End Class
