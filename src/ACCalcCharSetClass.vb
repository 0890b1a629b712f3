''' <summary>
''' Serializable named list of ACCalcCharClass entries, with a separate NChars count.
''' </summary>
<Serializable()> Public Class ACCalcCharSetClass
    Public Name As String = ""
    Public NChars As Integer
    Public Chars() As ACCalcCharClass
End Class
