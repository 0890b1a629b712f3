''' <summary>
''' Serializable record of one attribute. It holds a name, a primary flag, the attribute indices and
''' divisor its base derives from, and value and experience fields, most of them paired with a Goal
''' counterpart.
''' </summary>
<Serializable()> Public Class ACCalcAttributeClass
    Public Name As String
    Public Primary As Boolean
    Public NBaseAttr As Integer
    Public BaseAttr() As Integer
    Public Divisor As Integer
    Public Base As Integer
    Public GoalBase As Integer
    Public Net As Integer
    Public GoalNet As Integer
    Public Raised As Integer
    Public GoalRaised As Integer
    Public Max As Integer
    Public Exp As Long
    Public GoalExp As Long

    ''' <summary>
    ''' Copies every field from source. BaseAttr gets a cloned array so the two records do not share
    ''' it, and source.BaseAttr must not be Nothing.
    ''' </summary>
    Public Sub CopyAttr(ByVal source As ACCalcAttributeClass)
        Name = source.Name
        Primary = source.Primary
        NBaseAttr = source.NBaseAttr
        BaseAttr = CType(source.BaseAttr.Clone(), Integer())
        Divisor = source.Divisor
        Base = source.Base
        GoalBase = source.GoalBase
        Net = source.Net
        GoalNet = source.GoalNet
        Raised = source.Raised
        GoalRaised = source.GoalRaised
        Max = source.Max
        Exp = source.Exp
        GoalExp = source.GoalExp
    End Sub
End Class
