''' <summary>
''' Serializable record of name, integer, flag and description; holds no logic.
''' </summary>
<Serializable()> Public Class ACCalcSalvageClass
    Public Name As String
    Public Diff As Integer
    Public Imbue As Boolean
    Public Description As String
End Class
