' TEMPORARY placeholders so the build compiles; issue 8 replaces this file.
Partial Class frmCalculator
    Public Function GetHexDigit(ByVal i As Integer) As String
        Return ""
    End Function
    Public Function GetDecOctStr(ByVal d As Double) As String
        Return ""
    End Function
    Public Function GetDecBinStr(ByVal d As Double) As String
        Return ""
    End Function
    Public Function GetBinDecNum(ByVal s As String) As Double
        Return 0
    End Function
End Class
