''' <summary>
''' Serializable augmentation record. CopyAug overwrites all five fields of this instance with those
''' of source.
''' </summary>
<Serializable()> Public Class ACCalcAugClass
    Public Name As String
    Public Exp As Long
    Public Max As Integer
    Public Num As Integer
    Public Goal As Long

    Public Sub CopyAug(ByVal source As ACCalcAugClass)
        Name = source.Name
        Exp = source.Exp
        Max = source.Max
        Num = source.Num
        Goal = source.Goal
    End Sub
End Class
