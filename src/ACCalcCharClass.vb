<Serializable()> Public Class ACCalcCharClass
    Public Name As String
    Public Index As Integer
    Public Race As Integer = -1
    Public CreationSkills As Integer
    Public Level As Integer
    Public GoalLevel As Integer
    Public Points As Integer
    Public PointsUsed As Integer
    Public PointsFree As Integer
    Public NBonusSkillPoints As Integer
    Public NetSpecd As Integer
    Public GoalNetPoints As Integer
    Public Exp As Long
    Public ExpUsed As Long
    Public ExpFree As Long
    Public ExpCreationSkills As Long
    Public ExpAug As Long
    Public GoalExpAug As Long
    Public GoalExp As Long
    Public Attributes() As ACCalcAttributeClass
    Public Skills() As ACCalcSkillClass
    Public Augs() As ACCalcAugClass
End Class
