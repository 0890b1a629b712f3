''' <summary>
''' Serializable name plus two integer arrays, each with a separate count field that nothing checks
''' against the array's length.
''' </summary>
<Serializable()> Public Class ACCalcRaceClass
    Public Name As String
    Public NTrained As Integer
    Public Trained() As Integer
    Public NSpecd As Integer
    Public Specd() As Integer
End Class
