''' <summary>
''' Per-skill record of configuration and computed values, all kept in public fields with no
''' validation. CopySkill overwrites every field of this instance from the source. BaseAttr is
''' cloned so the two objects never share one array, while the other fields are value types or
''' immutable strings. The copy is therefore independent, but a Nothing source or source.BaseAttr
''' throws.
''' </summary>
<Serializable()> Public Class ACCalcSkillClass
    Public Name As String
    Public Formula As String
    Public Index As Integer
    Public NBaseAttr As Integer
    Public BaseAttr() As Integer
    Public Divisor As Integer
    Public TrainPoints As Integer
    Public SpecPoints As Integer
    Public Usable As Boolean
    Public Trained As Boolean
    Public Specd As Boolean
    Public Base As Integer
    Public Net As Integer
    Public GoalNet As Integer
    Public Raised As Integer
    Public GoalRaised As Integer
    Public MaxTrained As Integer
    Public MaxSpecd As Integer
    Public Exp As Long
    Public GoalExp As Long

    Public Sub CopySkill(ByVal source As ACCalcSkillClass)
        Name = source.Name
        Formula = source.Formula
        Index = source.Index
        NBaseAttr = source.NBaseAttr
        BaseAttr = CType(source.BaseAttr.Clone(), Integer())
        Divisor = source.Divisor
        TrainPoints = source.TrainPoints
        SpecPoints = source.SpecPoints
        Usable = source.Usable
        Trained = source.Trained
        Specd = source.Specd
        Base = source.Base
        Net = source.Net
        GoalNet = source.GoalNet
        Raised = source.Raised
        GoalRaised = source.GoalRaised
        MaxTrained = source.MaxTrained
        MaxSpecd = source.MaxSpecd
        Exp = source.Exp
        GoalExp = source.GoalExp
    End Sub
End Class
