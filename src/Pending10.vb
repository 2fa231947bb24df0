' TEMPORARY placeholders so the build compiles; issue 10 replaces this file.
Public Class AddPicWord : Inherits Form : End Class
Public Class AddNewDate : Inherits Form : End Class
Public Class AddNewContact : Inherits Form : End Class
Public Class AddDicWord : Inherits Form : Public Property NewPicName As String : End Class
