<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Wall_Paper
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
        Me.gb_wall_paper = New System.Windows.Forms.GroupBox()
        Me.btn_set = New System.Windows.Forms.Button()
        Me.btn_browse = New System.Windows.Forms.Button()
        Me.pb_image = New System.Windows.Forms.PictureBox()
        Me.gb_wall_paper.SuspendLayout()
        CType(Me.pb_image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gb_wall_paper
        '
        Me.gb_wall_paper.Controls.Add(Me.btn_set)
        Me.gb_wall_paper.Controls.Add(Me.btn_browse)
        Me.gb_wall_paper.Controls.Add(Me.pb_image)
        Me.gb_wall_paper.Location = New System.Drawing.Point(12, 12)
        Me.gb_wall_paper.Name = "gb_wall_paper"
        Me.gb_wall_paper.Size = New System.Drawing.Size(641, 372)
        Me.gb_wall_paper.TabIndex = 0
        Me.gb_wall_paper.TabStop = False
        '
        'btn_set
        '
        Me.btn_set.BackColor = System.Drawing.Color.Cornsilk
        Me.btn_set.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_set.Location = New System.Drawing.Point(495, 327)
        Me.btn_set.Name = "btn_set"
        Me.btn_set.Size = New System.Drawing.Size(140, 23)
        Me.btn_set.TabIndex = 2
        Me.btn_set.Text = "Set this Wall Paper"
        Me.btn_set.UseVisualStyleBackColor = False
        '
        'btn_browse
        '
        Me.btn_browse.BackColor = System.Drawing.Color.Cornsilk
        Me.btn_browse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_browse.Location = New System.Drawing.Point(355, 327)
        Me.btn_browse.Name = "btn_browse"
        Me.btn_browse.Size = New System.Drawing.Size(134, 23)
        Me.btn_browse.TabIndex = 1
        Me.btn_browse.Text = "Get my Wall Paper"
        Me.btn_browse.UseVisualStyleBackColor = False
        '
        'pb_image
        '
        Me.pb_image.BackColor = System.Drawing.Color.White
        Me.pb_image.Location = New System.Drawing.Point(6, 19)
        Me.pb_image.Name = "pb_image"
        Me.pb_image.Size = New System.Drawing.Size(629, 302)
        Me.pb_image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_image.TabIndex = 0
        Me.pb_image.TabStop = False
        '
        'Wall_Paper
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(662, 404)
        Me.Controls.Add(Me.gb_wall_paper)
        Me.ForeColor = System.Drawing.Color.Firebrick
        Me.Name = "Wall_Paper"
        Me.Text = " Wall Paper Settings"
        Me.gb_wall_paper.ResumeLayout(False)
        CType(Me.pb_image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gb_wall_paper As System.Windows.Forms.GroupBox
    Friend WithEvents btn_set As System.Windows.Forms.Button
    Friend WithEvents btn_browse As System.Windows.Forms.Button
    Friend WithEvents pb_image As System.Windows.Forms.PictureBox
End Class
