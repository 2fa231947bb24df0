Partial Public Class Translate
    Inherits System.Windows.Forms.Form
End Class
