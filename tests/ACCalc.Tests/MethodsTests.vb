''' <summary>
''' Calls the shared ACCalcMethodsClass methods directly on a character and a globals object, with
''' no window. xUnit builds a new instance for each test, so every test gets fresh globals. Tests
''' that need tables fill them with simple linear values, which makes the expected results easy to
''' trace by hand.
''' </summary>
Public Class MethodsTests
    Private ReadOnly globals As New ACCalcGlobalsClass

    ''' <summary>
    ''' NewChar fills the character from the given globals, which starts it as race 0 with its
    ''' racial skill trained.
    ''' </summary>
    Private Function NewCharacter() As ACCalcCharClass
        Dim character As New ACCalcCharClass
        ACCalcMethodsClass.NewChar(character, globals)
        Return character
    End Function

    <Fact> Public Sub NewCharacterIsAnAluvianWithItsRacialSkills()
        Dim character As ACCalcCharClass = NewCharacter()
        Assert.Equal(0, character.Race)
        Assert.True(character.Skills(19).Trained)
        ' The racial skill counts as trained and adds 5 to its base, yet costs nothing: 0 used and
        ' 50 free.
        Assert.Equal(character.Skills(19).Base + 5, character.Skills(19).Net)
        Assert.Equal(0, character.PointsUsed)
        Assert.Equal(50, character.PointsFree)
        ' Started again while already an Aluvian, it gets its racial skill back.
        ACCalcMethodsClass.NewChar(character, globals)
        Assert.True(character.Skills(19).Trained)
    End Sub

    <Fact> Public Sub TrainingAndSpecializingChargeTheirPoints()
        Dim character As ACCalcCharClass = NewCharacter()
        ' Training costs 6 points and specializing 4 more, so 10 are used. NetSpecd follows the
        ' specialized share of those 10.
        ACCalcMethodsClass.TrainSkill(character, 6, globals)
        Assert.Equal(6, character.PointsUsed)
        ACCalcMethodsClass.SpecSkill(character, 6, globals)
        Assert.Equal(10, character.PointsUsed)
        Assert.Equal(10, character.NetSpecd)
        ' Untraining with False removes both steps and refunds all 10 points.
        ACCalcMethodsClass.UnTrainSkill(character, 6, False, globals)
        Assert.False(character.Skills(6).Trained Or character.Skills(6).Specd)
        Assert.Equal(0, character.PointsUsed)
        Assert.Equal(0, character.NetSpecd)
    End Sub

    <Fact> Public Sub ChangingRaceSwapsTheRacialSkills()
        Dim character As ACCalcCharClass = NewCharacter()
        ' Race 2 untrains skill 19 and trains skill 12. Points used stay 0, because racial skills
        ' are free.
        ACCalcMethodsClass.ChangeRace(character, 2, globals)
        Assert.False(character.Skills(19).Trained)
        Assert.True(character.Skills(12).Trained)
        Assert.Equal(0, character.PointsUsed)
    End Sub

    <Fact> Public Sub CurrentExpAndGoalsFollowTheExperienceTables()
        Dim i As Integer
        ' Table entry i holds i * 1000 level experience and i * 100 attribute experience.
        For i = 0 To 50
            globals.NetLevelExp(i) = i * 1000
            globals.NetPrimaryAttrExp(i) = i * 100
        Next
        Dim character As ACCalcCharClass = NewCharacter()
        character.Level = 3
        character.Attributes(0).Net += 2
        ACCalcMethodsClass.GetCurrentValues(character, globals)
        ACCalcMethodsClass.GetCurrentExp(character, True, globals)
        Assert.Equal(2000L, character.Exp)
        Assert.Equal(200L, character.ExpUsed)
        ' Level 3 expects 2000 held. Two attribute points cost 200, which is NetPrimaryAttrExp(2),
        ' leaving 1800 free.
        Assert.Equal(1800L, character.ExpFree)
        Assert.True(ACCalcMethodsClass.CheckNetExpAttr(character, 0, 55 + 20, globals))
        ' At this level an attribute may reach 75 but not 76.
        Assert.False(ACCalcMethodsClass.CheckNetExpAttr(character, 0, 55 + 21, globals))

        character.Attributes(0).GoalNet = character.Attributes(0).Net + 30
        ACCalcMethodsClass.GetGoals(character, globals)
        Assert.Equal(3000L, character.GoalExp)
        Assert.Equal(5, character.GoalLevel)
    End Sub

    <Fact> Public Sub AnAugGoalMakesTheSkillPointLevelAtLeastAugsLevel()
        Dim i As Integer
        For i = 0 To 274
            ' Entry i holds 50 + i points, so 110 points first appears at index 60.
            globals.NetLevelSkillPoints(i) = 50 + i
        Next
        Dim character As ACCalcCharClass = NewCharacter()
        character.Augs(0).Goal = 1
        Assert.Equal(50, ACCalcMethodsClass.GetSkillPointGoalLevel(character, globals))
        character.PointsUsed = 110
        ' With no points used the aug goal sets the floor of 50. With 110 used, index 60 is
        ' reported as level 61, which is above that floor.
        Assert.Equal(61, ACCalcMethodsClass.GetSkillPointGoalLevel(character, globals))
    End Sub

    <Fact> Public Sub GoalToCurrentAddsTheAugGoalsToWhatIsHeld()
        Dim character As ACCalcCharClass = NewCharacter()
        character.Augs(0).Num = 3
        character.Augs(0).Goal = 2
        character.Augs(18).Exp = 1000
        character.Augs(18).Goal = 500
        ' Goals are added to what is held and then cleared: 3 + 2 gives 5 augs, and 1000 + 500
        ' gives 1500 experience.
        ACCalcMethodsClass.CopyGoalToCurrent(character, globals)
        Assert.Equal(5, character.Augs(0).Num)
        Assert.Equal(0L, character.Augs(0).Goal)
        Assert.Equal(1500L, character.Augs(18).Exp)
        Assert.Equal(0L, character.Augs(18).Goal)
    End Sub
End Class
