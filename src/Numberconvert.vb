Namespace Module1
    ''' <summary>
    ''' Writes a number of up to five digits in words, each word capitalised: "12345" gives
    ''' "Twelve Thousand Three Hundred Forty Five". Zero gives an empty string (the caller says
    ''' "Zero" itself).
    ''' </summary>
    Public Class Numberconvert
        Dim Ones() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", _
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Dim Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        Public Function NUMMM(ByVal s As String) As String
            Dim n As Integer = CInt(s)
            If n >= 1000 Then Return (Below1000(n \ 1000) & " Thousand " & Below1000(n Mod 1000)).Trim()
            Return Below1000(n)
        End Function

        'Words of 0 to 999
        Private Function Below1000(ByVal n As Integer) As String
            Dim words As String = ""
            If n >= 100 Then words = Ones(n \ 100) & " Hundred "
            n = n Mod 100
            If n >= 20 Then words = words & Tens(n \ 10) & " " : n = n Mod 10
            Return (words & Ones(n)).Trim()
        End Function
    End Class
End Namespace
