' TEMPORARY placeholders so the build compiles; issue 5 replaces this file.
Public Class RomanNum : Inherits Form : End Class
Public Class VendingMachine : Inherits Form : End Class
Public Class LengthConversion : Inherits Form : End Class
Public Class TempCon : Inherits Form : End Class
Public Class AnimalMatch : Inherits Form : End Class
Public Class EmptyRecycleBin : Inherits Form : End Class
Public Class Draw_Calendar : Inherits Form : End Class
Namespace Module1
    Public Class Numberconvert
        Public Function NUMMM(ByVal s As String) As String
            Return s
        End Function
    End Class
End Namespace
