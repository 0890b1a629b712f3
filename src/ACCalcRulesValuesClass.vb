''' <summary>
''' Serializable set of integer limits and starting amounts, each given a default when constructed.
''' It has no methods, so callers read or overwrite these public fields directly. On
''' deserialization, the stored field values replace these initializers.
''' </summary>
<Serializable()> Public Class ACCalcRulesValuesClass
    Public MaxLevel As Integer = 275
    Public MaxPrimaryAttr As Integer = 190
    Public MaxSecondaryAttr As Integer = 196
    Public MaxTrained As Integer = 208
    Public MaxSpecd As Integer = 226
    Public TrainedBonus As Integer = 5
    Public SpecdBonus As Integer = 10
    Public InitialSkillPoints As Integer = 50
    Public MaxSkillPoints As Integer = 96
    Public MaxSpecdSkillPoints As Integer = 64
    Public MaxLevelSkillPoints As Integer = 0
    Public MaxBonusSkillPoints As Integer = 0
    Public InitialPrimaryAttr As Integer = 330
    Public MinPrimaryAttrBase As Integer = 10
    Public MaxPrimaryAttrBase As Integer = 100
    Public AttrAug As Integer = 5
    Public AugsLevel As Integer = 50
    Public NSalvage As Integer = 0
End Class
