''' <summary>
''' Shared routines that build and update a character of attributes, skills and augmentations
''' against rule tables held in an ACCalcGlobalsClass object, and work out the level that planned
''' ("goal") values would need. Training and specializing skills change PointsUsed and NetSpecd, and
''' racial skills cost nothing. GetCurrentValues and GetCurrentExp then recompute bases, raises and
''' experience totals from those flags. Goal planning combines GetSkillPointGoalLevel with
''' GetExpGoalLevel, which uses the recursive GetBestGoalChar to search values of six attributes for
''' the lowest experience total. The last functions are standalone formulas for item work
''' percentages and damage per hit.
''' </summary>
Public Class ACCalcMethodsClass
    ''' <summary>
    ''' Snapshot used by the goal search: an experience total plus one slot per attribute index 0 to
    ''' 6 for a Net value, the largest divisor of any dependent that still needs raising, and
    ''' whether that attribute takes part in the search.
    ''' </summary>
    Class ACCalcCharAttrClass
        ''' <summary>
        ''' Holds ExpUsed when copied from a character; in the search it is the lowest total found
        ''' so far.
        ''' </summary>
        Public Exp As Long
        Public Attributes(6) As Integer
        ''' <summary>
        ''' Starts at 0, so GetCharAttrUsed raises it to the first positive divisor it meets for
        ''' that attribute.
        ''' </summary>
        Public MaxDivisor(6) As Integer
        ''' <summary>
        ''' Only attributes flagged here are varied by GetBestGoalChar; the others keep their Net.
        ''' </summary>
        Public Used(6) As Boolean
    End Class

    Public Shared Sub NewChar(ByRef character As ACCalcCharClass, ByVal globalvalues As ACCalcGlobalsClass)
        'Deletes the current character data and starts a new
        'character redy for creation

        Dim nAttr, i As Integer

        ' Index and Race become -1 so that ChangeRace below sees no previous race to clean up.
        character.Name = ""
        character.Index = -1
        character.Race = -1
        character.CreationSkills = 7
        character.Points = globalvalues.RulesValues.InitialSkillPoints
        character.PointsUsed = 0
        character.PointsFree = globalvalues.RulesValues.InitialSkillPoints
        character.NBonusSkillPoints = 0
        character.NetSpecd = 0
        character.GoalNetPoints = globalvalues.RulesValues.InitialSkillPoints
        character.Level = 1
        character.GoalLevel = 1
        character.Exp = 0
        character.ExpUsed = 0
        character.ExpFree = 0
        ' Budget of experience that creation raises don't cost: CreationSkills times the trained
        ' table entry at TrainedBonus raises (e.g. 7 times the entry at index TrainedBonus).
        character.ExpCreationSkills = character.CreationSkills * globalvalues.NetTrainedExp(globalvalues.RulesValues.TrainedBonus)
        character.ExpAug = 0
        character.GoalExpAug = 0
        character.GoalExp = 0
        ' Each ReDim gives one more slot than the count, and the loops fill indexes 0 to count-1
        ' with copies of the global templates, so each new character gets its own copies to edit.
        ReDim character.Attributes(globalvalues.NAttr)
        For nAttr = 0 To globalvalues.NAttr - 1
            character.Attributes(nAttr) = New ACCalcAttributeClass
            character.Attributes(nAttr).CopyAttr(globalvalues.Attributes(nAttr))
        Next
        ReDim character.Skills(globalvalues.NSkills)
        For i = 0 To globalvalues.NSkills - 1
            character.Skills(i) = New ACCalcSkillClass
            character.Skills(i).CopySkill(globalvalues.Skills(i))
        Next


        ReDim character.Augs(globalvalues.NAugs)
        For i = 0 To globalvalues.NAugs - 1
            character.Augs(i) = New ACCalcAugClass
            character.Augs(i).CopyAug(globalvalues.Augs(i))
        Next

        ' Race was reset to -1 above, so the old-race cleanup is skipped and race 0's racial
        ' skills are trained on the fresh skill copies.
        ChangeRace(character, 0, globalvalues)

        ' ChangeRace takes each refund off PointsUsed as well as adding it to PointsFree, so
        ' deriving PointsUsed from PointsFree gives the same value.
        character.PointsUsed = character.Points - character.PointsFree
        ' Recomputes Base, Net and Raised for every attribute and skill now that racial training
        ' has set the Trained and Specd flags.
        GetCurrentValues(character, globalvalues)

        ' Trained but unspecialized skills start TrainedBonus above their base. GetCreationExp
        ' later offsets the experience these free raises would cost.
        For i = 0 To globalvalues.NSkills - 1
            If character.Skills(i).Trained And Not character.Skills(i).Specd Then
                character.Skills(i).Net = character.Skills(i).Base + globalvalues.RulesValues.TrainedBonus
                character.Skills(i).Raised = globalvalues.RulesValues.TrainedBonus
            End If
        Next
    End Sub
    Public Shared Sub ChangeRace(ByRef character As ACCalcCharClass, ByVal newRaceIndex As Integer, ByVal globalValues As ACCalcGlobalsClass)
        'This sets the skills of the character to match
        'the racial skills of the newly selected race
        Dim nTrained, nSpecd As Integer
        ' Does nothing when the new index is -1 or equals the current race, so calling it again
        ' with the same race keeps points and raises unchanged.
        If newRaceIndex <> -1 And newRaceIndex <> character.Race Then
            If character.Race <> -1 Then
                ' Both old-race loops pass untrainRacials True, so racial skills are removed
                ' without message boxes and without refunds, since they cost nothing when granted.
                For nSpecd = 0 To globalValues.Races(character.Race).NSpecd - 1
                    If character.Skills(globalValues.Races(character.Race).Specd(nSpecd)).Specd = True Then
                        UnSpecSkill(character, globalValues.Races(character.Race).Specd(nSpecd), True, globalValues)
                    End If
                Next
                For nTrained = 0 To globalValues.Races(character.Race).NTrained - 1
                    If character.Skills(globalValues.Races(character.Race).Trained(nTrained)).Trained Then
                        UnTrainSkill(character, globalValues.Races(character.Race).Trained(nTrained), True, globalValues)
                    End If
                Next
            End If

            ' Race has to change between the two phases: the Un* calls above identify racial
            ' skills by the old race, and TrainSkill and SpecSkill below charge zero only for
            ' skills listed under the new race.
            character.Race = newRaceIndex

            For nTrained = 0 To globalValues.Races(newRaceIndex).NTrained - 1
                If character.Skills(globalValues.Races(newRaceIndex).Trained(nTrained)).Trained Then
                    ' A skill the player already bought that is now racial gets its training cost
                    ' returned to PointsFree and taken off PointsUsed.
                    character.PointsFree += globalValues.Skills(globalValues.Races(newRaceIndex).Trained(nTrained)).TrainPoints
                    character.PointsUsed -= globalValues.Skills(globalValues.Races(newRaceIndex).Trained(nTrained)).TrainPoints
                    ' SpecSkill counts TrainPoints in NetSpecd for a non-racial skill, so that
                    ' share is taken back once the skill becomes racially trained.
                    If character.Skills(globalValues.Races(newRaceIndex).Trained(nTrained)).Specd = True Then
                        character.NetSpecd -= globalValues.Skills(globalValues.Races(newRaceIndex).Trained(nTrained)).TrainPoints
                    End If
                Else
                    TrainSkill(character, globalValues.Races(newRaceIndex).Trained(nTrained), globalValues)
                End If
            Next

            ' A skill already specialized by the player that the new race specializes gets its
            ' SpecPoints back in all three counters; other skills go through SpecSkill, which
            ' charges 0 for a racial specialization.
            For nSpecd = 0 To globalValues.Races(newRaceIndex).NSpecd - 1
                If character.Skills(globalValues.Races(newRaceIndex).Specd(nSpecd)).Specd = True Then
                    character.PointsFree += globalValues.Skills(globalValues.Races(newRaceIndex).Specd(nSpecd)).SpecPoints
                    character.PointsUsed -= globalValues.Skills(globalValues.Races(newRaceIndex).Specd(nSpecd)).SpecPoints
                    character.NetSpecd -= globalValues.Skills(globalValues.Races(newRaceIndex).Specd(nSpecd)).SpecPoints
                Else
                    SpecSkill(character, globalValues.Races(newRaceIndex).Specd(nSpecd), globalValues)
                End If
            Next

            ' Drops every raise, so any bought raises are lost when the race changes.
            For nTrained = 0 To globalValues.NSkills - 1
                character.Skills(nTrained).Net = character.Skills(nTrained).Base
            Next

            ' Puts back only the free TrainedBonus raises on the new race's trained skills that
            ' are not specialized.
            For nTrained = 0 To globalValues.Races(newRaceIndex).NTrained - 1
                If character.Skills(globalValues.Races(newRaceIndex).Trained(nTrained)).Trained And Not character.Skills(globalValues.Races(newRaceIndex).Trained(nTrained)).Specd Then
                    character.Skills(globalValues.Races(newRaceIndex).Trained(nTrained)).Net = character.Skills(globalValues.Races(newRaceIndex).Trained(nTrained)).Base + globalValues.RulesValues.TrainedBonus
                    character.Skills(globalValues.Races(newRaceIndex).Trained(nTrained)).Raised = globalValues.RulesValues.TrainedBonus
                End If
            Next
        End If
    End Sub
    Public Shared Sub UnTrainSkill(ByRef character As ACCalcCharClass, ByVal skillIndex As Integer, ByVal untrainRacials As Boolean, ByVal globalvalues As ACCalcGlobalsClass)
        'Untrains a skill if possible

        If globalvalues.Skills(skillIndex).TrainPoints = 0 Then
            If untrainRacials = False Then
                MsgBox("Free skills cannot be untrained.")
            End If
        Else
            ' Specialization is removed first because a specialized skill is also trained, and
            ' UnSpecSkill handles the spec point refund.
            If character.Skills(skillIndex).Specd Then
                UnSpecSkill(character, skillIndex, untrainRacials, globalvalues)
            End If

            If character.Skills(skillIndex).Trained Then
                Dim nTrained As Integer
                Dim isRacial As Boolean

                isRacial = False
                ' Racial status is checked against the current race only, so callers changing race
                ' must untrain before updating Race.
                For nTrained = 0 To globalvalues.Races(character.Race).NTrained - 1
                    If skillIndex = globalvalues.Races(character.Race).Trained(nTrained) Then
                        isRacial = True
                    End If
                Next

                ' A player-bought skill returns its TrainPoints. GetSkillBase runs after Trained
                ' is cleared so an unusable skill falls back to a base of 0, and Net, GoalNet and
                ' Raised then drop all raises.
                If isRacial = False Then
                    character.Skills(skillIndex).Trained = False
                    GetSkillBase(character, skillIndex, globalvalues)
                    character.Skills(skillIndex).Net = character.Skills(skillIndex).Base
                    character.Skills(skillIndex).GoalNet = character.Skills(skillIndex).Base
                    character.Skills(skillIndex).Raised = 0
                    character.PointsUsed -= globalvalues.Skills(skillIndex).TrainPoints
                ElseIf isRacial = True And untrainRacials = True Then
                    character.Skills(skillIndex).Trained = False
                    GetSkillBase(character, skillIndex, globalvalues)
                    character.Skills(skillIndex).Net = character.Skills(skillIndex).Base
                    character.Skills(skillIndex).GoalNet = character.Skills(skillIndex).Base
                    character.Skills(skillIndex).Raised = 0
                ElseIf isRacial = True Then
                    MsgBox("Racial skills cannot be untrained.")
                End If
            End If
        End If
    End Sub
    Public Shared Sub UnSpecSkill(ByRef character As ACCalcCharClass, ByVal skillIndex As Integer, ByVal untrainRacials As Boolean, ByVal globalvalues As ACCalcGlobalsClass)
        'Unspecializes a skill if possible

        If character.Skills(skillIndex).Specd Then
            ' pointsUnTrained is what SpecSkill added to NetSpecd: TrainPoints plus SpecPoints for
            ' an ordinary skill, or SpecPoints alone when the race already trains it.
            Dim nSpecd, pointsUnTrained As Integer
            Dim isRacial As Boolean
            'First test to see if spec is racial
            pointsUnTrained = globalvalues.Skills(skillIndex).TrainPoints + globalvalues.Skills(skillIndex).SpecPoints
            isRacial = False
            ' A skill the race specializes is racial here, and its NetSpecd share was 0, so no
            ' counters change for it.
            For nSpecd = 0 To globalvalues.Races(character.Race).NSpecd - 1
                If skillIndex = globalvalues.Races(character.Race).Specd(nSpecd) Then
                    isRacial = True
                    Exit For
                End If
            Next
            If isRacial = False Then
                For nSpecd = 0 To globalvalues.Races(character.Race).NTrained - 1
                    If skillIndex = globalvalues.Races(character.Race).Trained(nSpecd) Then
                        pointsUnTrained = globalvalues.Skills(skillIndex).SpecPoints
                        Exit For
                    End If
                Next
            End If

            If isRacial = False Then
                character.Skills(skillIndex).Specd = False
                ' Specd is cleared before GetSkillBase so the recomputed Base no longer includes
                ' SpecdBonus. The skill stays trained, so PointsUsed drops by SpecPoints only.
                GetSkillBase(character, skillIndex, globalvalues)
                character.Skills(skillIndex).Net = character.Skills(skillIndex).Base
                character.Skills(skillIndex).GoalNet = character.Skills(skillIndex).Base
                character.Skills(skillIndex).Raised = 0
                character.NetSpecd -= pointsUnTrained
                character.PointsUsed -= globalvalues.Skills(skillIndex).SpecPoints
            ElseIf isRacial = True And untrainRacials = True Then
                character.Skills(skillIndex).Specd = False
                GetSkillBase(character, skillIndex, globalvalues)
                character.Skills(skillIndex).Net = character.Skills(skillIndex).Base
                character.Skills(skillIndex).GoalNet = character.Skills(skillIndex).Base
                character.Skills(skillIndex).Raised = 0
            ElseIf untrainRacials = False Then
                MsgBox("Racial skills cannot be unspecialized.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks a skill trained and charges its TrainPoints, or 0 when the current race lists it as
    ''' trained. Net is not touched; GetCurrentValues must run afterwards to set Base and Net.
    ''' </summary>
    Public Shared Sub TrainSkill(ByRef character As ACCalcCharClass, ByVal skillIndex As Integer, ByVal globalvalues As ACCalcGlobalsClass)
        If Not character.Skills(skillIndex).Trained Then
            Dim nSkills, skillPoints As Integer
            skillPoints = globalvalues.Skills(skillIndex).TrainPoints
            'Test if it is a racial trained skill
            For nSkills = 0 To globalvalues.Races(character.Race).NTrained - 1
                If skillIndex = globalvalues.Races(character.Race).Trained(nSkills) Then
                    skillPoints = 0
                    Exit For
                End If
            Next
            'Make sure there is enough points to train
            If skillPoints + character.PointsUsed > globalvalues.RulesValues.MaxSkillPoints Then
                MsgBox("It is not possible to have enough skill points to train this skill." & Chr(13) & _
                       "The maximum number of skill points available is: " & CStr(globalvalues.RulesValues.MaxSkillPoints))
            Else
                character.Skills(skillIndex).Trained = True
                character.Skills(skillIndex).Raised = 0
                character.PointsUsed += skillPoints
            End If
        End If
    End Sub

    Public Shared Sub SpecSkill(ByRef character As ACCalcCharClass, ByVal skillIndex As Integer, ByVal globalvalues As ACCalcGlobalsClass)
        'Specailizes a skill if possible

        If Not character.Skills(skillIndex).Specd Then
            ' trainPoints goes to PointsUsed and specdPoints to NetSpecd. Untrained: both are
            ' Train+Spec. Already trained: Spec and Train+Spec. Racially trained: Spec for both.
            ' Racially specialized: 0 for both.
            Dim nSkills, specdPoints, trainPoints As Integer
            specdPoints = globalvalues.Skills(skillIndex).TrainPoints + globalvalues.Skills(skillIndex).SpecPoints
            If Not character.Skills(skillIndex).Trained Then
                trainPoints = globalvalues.Skills(skillIndex).TrainPoints + globalvalues.Skills(skillIndex).SpecPoints
            Else
                trainPoints = globalvalues.Skills(skillIndex).SpecPoints
            End If
            'Test if it is a racial trained skill
            For nSkills = 0 To globalvalues.Races(character.Race).NTrained - 1
                If skillIndex = globalvalues.Races(character.Race).Trained(nSkills) Then
                    trainPoints = globalvalues.Skills(skillIndex).SpecPoints
                    specdPoints = globalvalues.Skills(skillIndex).SpecPoints
                    Exit For
                End If
            Next
            'Test if it's a specd racial skill
            For nSkills = 0 To globalvalues.Races(character.Race).NSpecd - 1
                If skillIndex = globalvalues.Races(character.Race).Specd(nSkills) Then
                    trainPoints = 0
                    specdPoints = 0
                    Exit For
                End If
            Next
            ' Both limits are checked before any change, so a refused specialization leaves the
            ' skill and counters as they were.
            If trainPoints + character.PointsUsed > globalvalues.RulesValues.MaxSkillPoints Then
                MsgBox("It is not possible to have enough skill points to specialize this skill." & Chr(13) & _
                       "The maximum number of skill points available is: " & CStr(globalvalues.RulesValues.MaxSkillPoints))
            ElseIf specdPoints + character.NetSpecd > globalvalues.RulesValues.MaxSpecdSkillPoints Then
                MsgBox("You do not have enough free specialization points to specialize this skill.")
            Else
                If character.Skills(skillIndex).Trained = False Then
                    ' TrainSkill already adds the training cost to PointsUsed, so trainPoints is
                    ' cut to SpecPoints to avoid charging training twice at the end.
                    TrainSkill(character, skillIndex, globalvalues)
                    trainPoints = globalvalues.Skills(skillIndex).SpecPoints
                Else
                    'if it already is trained and has exp less than 75% then make net trained bonus
                    If character.Skills(skillIndex).Exp > 0 Then
                        ' Finds the first specialized table index whose total exceeds the skill's
                        ' current Exp; if none does, nSkills ends at MaxSpecd. E.g. Exp between
                        ' the entries at 2 and 3 exits at 3 and gives Net = Base + SpecdBonus + 2.
                        For nSkills = 0 To globalvalues.RulesValues.MaxSpecd - 1
                            If character.Skills(skillIndex).Exp < globalvalues.NetSpecdExp(nSkills) Then
                                Exit For
                            End If
                        Next
                        ' Base here still lacks SpecdBonus because Specd is set only afterwards,
                        ' so the bonus is added by hand.
                        character.Skills(skillIndex).Net = character.Skills(skillIndex).Base + globalvalues.RulesValues.SpecdBonus + (nSkills - 1)

                    End If
                End If
                character.Skills(skillIndex).Specd = True
                character.NetSpecd += specdPoints
                character.PointsUsed += trainPoints
            End If
        End If
    End Sub

    ''' <summary>
    ''' Computes Max for an attribute; a derived attribute first recomputes the Max of each source
    ''' recursively, so its source references must not form a cycle.
    ''' </summary>
    Public Shared Sub GetMaxAttr(ByRef character As ACCalcCharClass, ByVal attrIndex As Integer, ByVal globalvalues As ACCalcGlobalsClass)
        'Gets the max attribute of a character

        If character.Attributes(attrIndex).Primary = True Then
            ' Primary cap is the attribute's own Base plus the MaxPrimaryAttr rule.
            character.Attributes(attrIndex).Max = character.Attributes(attrIndex).Base + globalvalues.RulesValues.MaxPrimaryAttr
        Else
            Dim nBase, baseAttr As Integer
            baseAttr = 0
            For nBase = 0 To character.Attributes(attrIndex).NBaseAttr - 1
                GetMaxAttr(character, character.Attributes(attrIndex).BaseAttr(nBase), globalvalues)
                baseAttr += character.Attributes(character.Attributes(attrIndex).BaseAttr(nBase)).Max
            Next
            ' Derived cap: the sum of the sources' maxima over the divisor, rounded with
            ' RoundCommon to 0 places, plus MaxSecondaryAttr. E.g. source maxima 100 and 120 with
            ' divisor 2 give 110 plus the rule value.
            baseAttr = ACCalcSharedClass.RoundCommon(baseAttr / character.Attributes(attrIndex).Divisor, 0)
            character.Attributes(attrIndex).Max = baseAttr + globalvalues.RulesValues.MaxSecondaryAttr
        End If
    End Sub

    Public Shared Sub GetMaxSkill(ByRef character As ACCalcCharClass, ByVal skillIndex As Integer, ByVal globalvalues As ACCalcGlobalsClass)
        'Get the max values for a particular skill

        Dim nAttr, baseSkill As Integer

        baseSkill = 0
        For nAttr = 0 To character.Skills(skillIndex).NBaseAttr - 1
            GetMaxAttr(character, character.Skills(skillIndex).BaseAttr(nAttr), globalvalues)
            baseSkill += character.Attributes(character.Skills(skillIndex).BaseAttr(nAttr)).Max
        Next
        ' Same averaging as for derived attributes: e.g. source maxima 200 and 180 with divisor 4
        ' give 95, then MaxTrained is 95 plus the MaxTrained rule and MaxSpecd is 95 plus
        ' SpecdBonus and MaxSpecd.
        baseSkill = ACCalcSharedClass.RoundCommon(baseSkill / character.Skills(skillIndex).Divisor, 0)
        character.Skills(skillIndex).MaxTrained = baseSkill + globalvalues.RulesValues.MaxTrained
        character.Skills(skillIndex).MaxSpecd = baseSkill + globalvalues.RulesValues.SpecdBonus + globalvalues.RulesValues.MaxSpecd
    End Sub

    ''' <summary>
    ''' Only derived attributes get a computed Base; an attribute with no sources keeps its stored
    ''' Base.
    ''' </summary>
    Public Shared Sub GetAttrBase(ByRef character As ACCalcCharClass, ByVal attrIndex As Integer, ByVal globalvalues As ACCalcGlobalsClass)
        'Gets the base value of an attribute

        If character.Attributes(attrIndex).NBaseAttr > 0 Then
            Dim nAttr As Integer
            character.Attributes(attrIndex).Base = 0
            For nAttr = 0 To character.Attributes(attrIndex).NBaseAttr - 1
                ' Sums the sources' current Net values, so a derived base follows raises bought on
                ' its sources.
                character.Attributes(attrIndex).Base += character.Attributes(character.Attributes(attrIndex).BaseAttr(nAttr)).Net
            Next
            character.Attributes(attrIndex).Base = ACCalcSharedClass.RoundCommon( _
                    character.Attributes(attrIndex).Base / character.Attributes(attrIndex).Divisor, 0)
        End If
    End Sub

    Public Shared Sub GetSkillBase(ByRef character As ACCalcCharClass, ByVal skillIndex As Integer, ByVal globalvalues As ACCalcGlobalsClass)
        'Gets the base of a skill

        If character.Skills(skillIndex).Usable = False And character.Skills(skillIndex).Trained = False Then
            character.Skills(skillIndex).Base = 0
        Else
            Dim nAttr As Integer
            character.Skills(skillIndex).Base = 0
            If character.Skills(skillIndex).NBaseAttr > 0 Then
                For nAttr = 0 To character.Skills(skillIndex).NBaseAttr - 1
                    character.Skills(skillIndex).Base += character.Attributes(character.Skills(skillIndex).BaseAttr(nAttr)).Net
                Next
                ' E.g. sources with Net 100 and 60 and divisor 4 give 40, and a specialized skill
                ' then adds SpecdBonus on top.
                character.Skills(skillIndex).Base = ACCalcSharedClass.RoundCommon( _
                    character.Skills(skillIndex).Base / character.Skills(skillIndex).Divisor, 0)
            End If

            If character.Skills(skillIndex).Specd = True Then
                character.Skills(skillIndex).Base += globalvalues.RulesValues.SpecdBonus
            End If
        End If
    End Sub

    ''' <summary>
    ''' Attributes are done before skills because skill bases read attribute Net values.
    ''' </summary>
    Public Shared Sub GetCurrentValues(ByRef character As ACCalcCharClass, ByVal globalvalues As ACCalcGlobalsClass)
        'Sets the current values of the character's attributes and skills

        Dim nAttr As Integer

        For nAttr = 0 To globalvalues.NAttr - 1
            GetAttrBase(character, nAttr, globalvalues)
            ' Net is never allowed below Base, and GoalNet never below Net, so Raised stays at or
            ' above 0.
            If character.Attributes(nAttr).Net < character.Attributes(nAttr).Base Then
                character.Attributes(nAttr).Net = character.Attributes(nAttr).Base
            End If
            If character.Attributes(nAttr).GoalNet < character.Attributes(nAttr).Net Then
                character.Attributes(nAttr).GoalNet = character.Attributes(nAttr).Net
            End If
            character.Attributes(nAttr).Raised = character.Attributes(nAttr).Net - character.Attributes(nAttr).Base
        Next
        For nAttr = 0 To globalvalues.NSkills - 1
            GetSkillBase(character, nAttr, globalvalues)
            If character.Skills(nAttr).Net < character.Skills(nAttr).Base Then
                character.Skills(nAttr).Net = character.Skills(nAttr).Base
            End If
            If character.Skills(nAttr).GoalNet < character.Skills(nAttr).Net Then
                character.Skills(nAttr).GoalNet = character.Skills(nAttr).Net
            End If
            ' Skills neither trained nor specialized cannot be raised, so Net and GoalNet are
            ' forced back to Base and Raised becomes 0.
            If character.Skills(nAttr).Trained = False And character.Skills(nAttr).Specd = False Then
                character.Skills(nAttr).Net = character.Skills(nAttr).Base
                character.Skills(nAttr).GoalNet = character.Skills(nAttr).Base
            End If

            character.Skills(nAttr).Raised = character.Skills(nAttr).Net - character.Skills(nAttr).Base
        Next
    End Sub

    Public Shared Sub GetMaxValues(ByRef character As ACCalcCharClass, ByVal globalvalues As ACCalcGlobalsClass)
        'Sets the current values of the character's MAX attribute and skills

        Dim nAttr As Integer

        For nAttr = 0 To globalvalues.NAttr - 1
            GetMaxAttr(character, nAttr, globalvalues)
        Next

        For nAttr = 0 To globalvalues.NSkills - 1
            GetMaxSkill(character, nAttr, globalvalues)
        Next
    End Sub

    ''' <summary>
    ''' Reads the primary or secondary experience table at the current Raised count. GetCurrentExp
    ''' adds these values into ExpUsed as the experience already spent on the attribute.
    ''' </summary>
    Public Shared Sub GetAttrExp(ByRef character As ACCalcCharClass, ByVal attrIndex As Integer, ByVal globalvalues As ACCalcGlobalsClass)
        'Gets the amount of exp that it takes to get the attribute
        'to the next level

        If character.Attributes(attrIndex).Primary Then
            character.Attributes(attrIndex).Exp = globalvalues.NetPrimaryAttrExp(character.Attributes(attrIndex).Raised)
        Else
            character.Attributes(attrIndex).Exp = globalvalues.NetSecondaryAttrExp(character.Attributes(attrIndex).Raised)
        End If
    End Sub
    ''' <summary>
    ''' Chooses the specialized table over the trained one, and untrained skills cost nothing.
    ''' </summary>
    Public Shared Sub GetSkillExp(ByRef character As ACCalcCharClass, ByVal skillIndex As Integer, ByVal globalvalues As ACCalcGlobalsClass)
        'Gets the cost of the next level for a given skill

        If character.Skills(skillIndex).Specd Then
            character.Skills(skillIndex).Exp = globalvalues.NetSpecdExp(character.Skills(skillIndex).Raised)
        ElseIf character.Skills(skillIndex).Trained Then
            character.Skills(skillIndex).Exp = globalvalues.NetTrainedExp(character.Skills(skillIndex).Raised)
        Else
            character.Skills(skillIndex).Exp = 0
        End If
    End Sub

    ''' <summary>
    ''' Returns whether the character's level experience covers spending with this attribute at
    ''' newNet instead of its current value.
    ''' </summary>
    Public Shared Function CheckNetExpAttr(ByRef character As ACCalcCharClass, ByVal attrIndex As Integer, ByVal newNet As Integer, ByVal globalvalues As ACCalcGlobalsClass) As Boolean
        'Checks to see if there is enough experience to raise the attr to new net
        Dim changeExp As Long

        ' Refreshes ExpUsed and each attribute's Exp, augmentations included, so the test below
        ' starts from current totals.
        GetCurrentExp(character, True, globalvalues)

        If character.Attributes(attrIndex).Primary Then
            changeExp = globalvalues.NetPrimaryAttrExp(newNet - character.Attributes(attrIndex).Base)
        Else
            changeExp = globalvalues.NetSecondaryAttrExp(newNet - character.Attributes(attrIndex).Base)
        End If

        ' Swaps the attribute's current cost for the cost at newNet. E.g. ExpUsed 1000, attribute
        ' Exp 200 and a new cost of 500 give 1300, which fails when Exp is 1200.
        If character.ExpUsed - character.Attributes(attrIndex).Exp + changeExp > character.Exp Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Same test as CheckNetExpAttr for a skill. A skill that is neither trained nor specialized
    ''' gets a cost of 0.
    ''' </summary>
    Public Shared Function CheckNetExpSkill(ByRef character As ACCalcCharClass, ByVal skillIndex As Integer, ByVal newNet As Integer, ByVal globalvalues As ACCalcGlobalsClass) As Boolean
        'Checks to see if there is enough exp to raise skill to new net

        Dim changeExp As Long
        GetCurrentExp(character, True, globalvalues)

        If character.Skills(skillIndex).Specd Then
            changeExp = globalvalues.NetSpecdExp(newNet - character.Skills(skillIndex).Base)
        ElseIf character.Skills(skillIndex).Trained Then
            changeExp = globalvalues.NetTrainedExp(newNet - character.Skills(skillIndex).Base)
        Else : changeExp = 0
        End If

        If character.ExpUsed - character.Skills(skillIndex).Exp + changeExp > character.Exp Then
            Return False
        End If

        Return True
    End Function

    Public Shared Sub GetCurrentAugExp(ByRef character As ACCalcCharClass, ByVal globalvalues As ACCalcGlobalsClass)
        'Gets the current total exp spent on augs

        Dim nAugs As Integer
        Dim augExp As Long

        augExp = 0
        ' All entries but the last are counts times a per-item cost, e.g. Num 2 at Exp 1000 adds
        ' 2000. The last entry's Exp is already an amount and is added as is, so NAugs must be at
        ' least 1.
        For nAugs = 0 To globalvalues.NAugs - 2
            augExp += character.Augs(nAugs).Num * character.Augs(nAugs).Exp
        Next
        augExp += character.Augs(globalvalues.NAugs - 1).Exp

        character.ExpAug = augExp
    End Sub

    Public Shared Sub GetGoalAugExp(ByRef character As ACCalcCharClass, ByVal globalvalues As ACCalcGlobalsClass)
        'Gets the current amount of exp being spent on augs for the goals
        Dim nAugs As Integer
        Dim augExp As Long

        augExp = 0
        ' Same layout as GetCurrentAugExp, using planned counts; the last entry's Goal is itself
        ' an experience amount, matching how CopyGoalToCurrent adds it to Exp.
        For nAugs = 0 To globalvalues.NAugs - 2
            augExp += character.Augs(nAugs).Goal * character.Augs(nAugs).Exp
        Next
        augExp += character.Augs(globalvalues.NAugs - 1).Goal

        character.GoalExpAug = augExp
    End Sub

    ''' <summary>
    ''' Returns the experience that creation raises would cost, so GetCurrentExp can leave it out of
    ''' ExpUsed.
    ''' </summary>
    Public Shared Function GetCreationExp(ByRef character As ACCalcCharClass, ByVal globalvalues As ACCalcGlobalsClass) As Long
        'Gets the total experiance spent on Creation Skills
        Dim nSkill As Integer
        Dim exp, usedSkill As Long

        usedSkill = 0
        exp = 0
        For nSkill = 0 To globalvalues.NSkills - 1
            If character.Skills(nSkill).Trained And Not character.Skills(nSkill).Specd Then
                ' usedSkill counts free raise steps, at most TrainedBonus per trained
                ' unspecialized skill in index order, capped by the budget of CreationSkills times
                ' TrainedBonus. The loop stops once the budget is reached.
                usedSkill += Math.Min(Math.Min(character.Skills(nSkill).Raised, globalvalues.RulesValues.TrainedBonus), character.CreationSkills * globalvalues.RulesValues.TrainedBonus - usedSkill)
                exp += globalvalues.NetTrainedExp(Math.Min(character.Skills(nSkill).Raised, globalvalues.RulesValues.TrainedBonus))
                If usedSkill >= character.CreationSkills * globalvalues.RulesValues.TrainedBonus Then
                    Exit For
                End If
            End If
        Next
        Return exp
    End Function

    Public Shared Sub GetCurrentExp(ByRef character As ACCalcCharClass, ByVal includeAugs As Boolean, ByVal globalvalues As ACCalcGlobalsClass)
        'Gets the current exp usage of a character

        Dim nAttr, nSkill As Integer

        ' Exp is the level experience table at Level-1, the total the current level provides.
        character.Exp = globalvalues.NetLevelExp(character.Level - 1)
        character.ExpCreationSkills = character.CreationSkills * globalvalues.NetTrainedExp(globalvalues.RulesValues.TrainedBonus)

        Try
            character.ExpUsed = 0
            For nAttr = 0 To globalvalues.NAttr - 1
                GetAttrExp(character, nAttr, globalvalues)
                character.ExpUsed += character.Attributes(nAttr).Exp
            Next
            For nSkill = 0 To globalvalues.NSkills - 1
                ' Only trained or specialized skills add experience; the others keep whatever Exp
                ' they last held.
                If character.Skills(nSkill).Trained Or character.Skills(nSkill).Specd Then
                    GetSkillExp(character, nSkill, globalvalues)
                    character.ExpUsed += character.Skills(nSkill).Exp
                End If
            Next
            If includeAugs Then
                GetCurrentAugExp(character, globalvalues)
                character.ExpUsed += character.ExpAug
            End If
        Catch
            character.ExpUsed = 9223372036854775806L
        Finally
            If Not character.ExpUsed = 9223372036854775806L Then
                character.ExpUsed -= GetCreationExp(character, globalvalues)
            End If

            ' ExpFree is set in every case, including after the Catch, where it comes out strongly
            ' negative.
            character.ExpFree = character.Exp - character.ExpUsed
        End Try
    End Sub
    Public Shared Function GetSkillPointGoalLevel(ByRef character As ACCalcCharClass, ByVal globalvalues As ACCalcGlobalsClass) As Integer
        'Gets the level you will be due based on the number
        'of skill points used
        Dim nLevel, calcGoalLevel, nAugs As Integer
        Dim augsNeeded As Boolean

        ' Also refreshes Points and PointsFree as a side effect, using the skill point table at
        ' Level-1 plus bonus points.
        character.Points = globalvalues.NetLevelSkillPoints(character.Level - 1) + character.NBonusSkillPoints
        character.PointsFree = character.Points - character.PointsUsed

        calcGoalLevel = globalvalues.RulesValues.MaxLevel
        ' Searches upward from the current level for the first level whose points cover
        ' PointsUsed, or MaxLevel if none do. E.g. Level 10, PointsUsed 60 and table entries 56,
        ' 58, 60 at indexes 9 to 11 give 12.
        For nLevel = character.Level - 1 To globalvalues.RulesValues.MaxLevel - 1
            If character.PointsUsed <= globalvalues.NetLevelSkillPoints(nLevel) + character.NBonusSkillPoints Then
                calcGoalLevel = nLevel + 1
                Exit For
            End If
        Next
        If character.NBonusSkillPoints > 0 Then
            ' Each bonus point count has a minimum level in BonusSkillLevels, indexed by the count
            ' minus 1, and the goal is raised to it.
            If globalvalues.BonusSkillLevels(character.NBonusSkillPoints - 1) > calcGoalLevel Then
                calcGoalLevel = globalvalues.BonusSkillLevels(character.NBonusSkillPoints - 1)
            End If
        End If

        augsNeeded = False
        For nAugs = 0 To globalvalues.NAugs - 1
            If character.Augs(nAugs).Num > 0 Or character.Augs(nAugs).Goal > 0 Then
                augsNeeded = True
            End If
        Next
        ' Owning or planning any augmentation raises the level just computed to at least
        ' AugsLevel.
        If augsNeeded = True And calcGoalLevel < globalvalues.RulesValues.AugsLevel Then
            calcGoalLevel = globalvalues.RulesValues.AugsLevel
        End If

        Return calcGoalLevel
    End Function
    ''' <summary>
    ''' Copies only ExpUsed and the Net of attributes 0 to 5; MaxDivisor and Used are left as they
    ''' are, so a snapshot can be refreshed without losing GetCharAttrUsed's flags.
    ''' </summary>
    Public Shared Sub CopyToCharAttr(ByRef character As ACCalcCharClass, ByRef charAttr As ACCalcCharAttrClass)
        'Used as a sub in GetBestGoalChar, and just copies the current data 
        'into the charAttr var
        Dim attr As Integer

        charAttr.Exp = character.ExpUsed
        For attr = 0 To 5
            charAttr.Attributes(attr) = character.Attributes(attr).Net
        Next

    End Sub
    ''' <summary>
    ''' Does not recompute Base or Raised; the callers run GetCurrentValues and GetCurrentExp
    ''' afterwards.
    ''' </summary>
    Public Shared Sub CopyFromCharAttr(ByRef charAttr As ACCalcCharAttrClass, ByRef character As ACCalcCharClass)
        'Used as a sub in GetBestGoalChar, and just copies the data from the 
        'charAttr variable into the current character
        Dim attr As Integer

        character.ExpUsed = charAttr.Exp
        For attr = 0 To 5
            character.Attributes(attr).Net = charAttr.Attributes(attr)
        Next

    End Sub
    Public Shared Sub GetCharAttrUsed(ByRef character As ACCalcCharClass, ByRef charAttr As ACCalcCharAttrClass, ByVal globalvalues As ACCalcGlobalsClass)
        'This will copy the current character data to the charAttr variable 
        'and set to used all the attributes that are going to be needed for
        'trainning (that is base attributes and max divisors)
        Dim attr, nBase, nSkill As Integer

        CopyToCharAttr(character, charAttr)

        ' For each derived attribute or skill that still needs raising, every source attribute
        ' records the largest such divisor and is flagged for the search. E.g. divisor 3 on
        ' attributes 1 and 4, and divisor 2 on attribute 1, give MaxDivisor 3 on both.
        For attr = 0 To globalvalues.NAttr - 1
            If character.Attributes(attr).NBaseAttr > 0 And character.Attributes(attr).GoalNet > character.Attributes(attr).Net Then
                For nBase = 0 To character.Attributes(attr).NBaseAttr - 1
                    If charAttr.MaxDivisor((character.Attributes(attr).BaseAttr(nBase))) < character.Attributes(attr).Divisor Then
                        charAttr.MaxDivisor(character.Attributes(attr).BaseAttr(nBase)) = character.Attributes(attr).Divisor
                        charAttr.Used((character.Attributes(attr).BaseAttr(nBase))) = True
                    End If
                Next
            End If
        Next
        For nSkill = 0 To globalvalues.NSkills - 1
            If character.Skills(nSkill).NBaseAttr > 0 And character.Skills(nSkill).GoalNet > character.Skills(nSkill).Net Then
                For nBase = 0 To character.Skills(nSkill).NBaseAttr - 1
                    If charAttr.MaxDivisor(character.Skills(nSkill).BaseAttr(nBase)) < character.Skills(nSkill).Divisor Then
                        charAttr.MaxDivisor(character.Skills(nSkill).BaseAttr(nBase)) = character.Skills(nSkill).Divisor
                        charAttr.Used(character.Skills(nSkill).BaseAttr(nBase)) = True

                    End If
                Next
            End If
        Next

    End Sub
    Public Shared Sub GetBestGoalChar(ByRef character As ACCalcCharClass, ByRef origCharacter As ACCalcCharClass, ByRef goalAttr As ACCalcCharAttrClass, ByVal attrIndex As Integer, ByVal globalvalues As ACCalcGlobalsClass)
        'This should recursively go through every possible role of the
        'used attributes from the post creation lowest divisor attribute
        'trained to the highest base on in the used attributes with the
        'post creation highest divisor attribute trained to the lowest base
        'one in the used attributes. The role with the lowest exp
        'above the level should be found.

        'Idea:
        'Once all possible rolls changing a particular attribute are tried,
        'set the attribute to the one which used the least exp, and recurse 
        'through the next character without the attribute that is now set in there.
        'This should prevent multiple rolls thatcan't get an attribute to the next
        'level, and should reduce the max number of possible rolls. 
        'This should not be as extency as it initally was. 

        Dim charAttr As New ACCalcCharAttrClass
        Dim nAttrVal As Integer

        ' Recursion ends past index 5; each level either varies one flagged attribute or moves
        ' straight to the next.
        If attrIndex < 6 Then
            If goalAttr.Used(attrIndex) Then
                ' Saves this level's starting Net values so they can be restored after every trial
                ' value.
                CopyToCharAttr(character, charAttr)
                ' Tries values from the current Net up to Max, so Max must already be set by
                ' GetMaxAttr before the search starts.
                For nAttrVal = character.Attributes(attrIndex).Net To character.Attributes(attrIndex).Max

                    ' A value passes while it is at most MaxDivisor above goalAttr's value for
                    ' this index, which can move up as better totals are recorded. The ExpUsed
                    ' marker lets the first value through before any real total exists.
                    If character.ExpUsed = 9223372036854775806L Or nAttrVal - goalAttr.Attributes(attrIndex) <= goalAttr.MaxDivisor(attrIndex) Then
                        'check to see if attribute can be raised
                        character.Attributes(attrIndex).Net = nAttrVal
                        character.Attributes(attrIndex).Raised = character.Attributes(attrIndex).Net - character.Attributes(attrIndex).Base
                        GetCurrentValues(character, globalvalues)
                        GetCurrentExp(character, False, globalvalues)

                        ' goalAttr.Exp starts at the marker, so the first real total is always
                        ' recorded; after that only a strictly lower total replaces it.
                        If character.ExpUsed < goalAttr.Exp Then
                            CopyToCharAttr(character, goalAttr)
                        End If

                        ' Every value tried here is combined with every value tried for the later
                        ' flagged attributes.
                        GetBestGoalChar(character, origCharacter, goalAttr, attrIndex + 1, globalvalues)
                    Else
                        Exit For
                    End If
                Next
                ' character is ByRef, so this replaces the caller's object with a fresh clone of
                ' the snapshot, then puts back the saved Nets and recomputes before returning to
                ' the previous level.
                character = ACCalcSharedClass.CloneObject(origCharacter)
                CopyFromCharAttr(charAttr, character)
                GetCurrentValues(character, globalvalues)
                GetCurrentExp(character, False, globalvalues)
            Else
                GetBestGoalChar(character, origCharacter, goalAttr, attrIndex + 1, globalvalues)
            End If
        End If
    End Sub

    Public Shared Function GetExpGoalLevel(ByRef character As ACCalcCharClass, ByVal globalvalues As ACCalcGlobalsClass) As Integer
        'Gets the lowest level availible given the goal levels for the character
        Dim adjustChar, maxPointsChar As New ACCalcCharClass
        Dim goalAttr As New ACCalcCharAttrClass
        Dim nAttr, nSkill, nLevel, charGoalLevel As Integer
        Dim expNeeded As Long

        ' Applies each goal Net, with its Raised, to a clone of the character. GetBestGoalChar
        ' then adjusts the flagged attributes, and the cheapest result is compared with the
        ' current character.
        NewChar(adjustChar, globalvalues)
        NewChar(maxPointsChar, globalvalues)

        'First set the nets of the character to their goals
        adjustChar = ACCalcSharedClass.CloneObject(character)
        For nAttr = 0 To globalvalues.NAttr - 1
            adjustChar.Attributes(nAttr).Net = character.Attributes(nAttr).GoalNet
            adjustChar.Attributes(nAttr).Raised = adjustChar.Attributes(nAttr).Net - adjustChar.Attributes(nAttr).Base
        Next
        For nSkill = 0 To globalvalues.NSkills - 1
            adjustChar.Skills(nSkill).Net = character.Skills(nSkill).GoalNet
            adjustChar.Skills(nSkill).Raised = adjustChar.Skills(nSkill).Net - adjustChar.Skills(nSkill).Base
        Next

        ' Setting the marker, which CopyToCharAttr also puts into goalAttr.Exp, makes any real
        ' total found by the search count as lower.
        adjustChar.ExpUsed = 9223372036854775806L
        maxPointsChar = ACCalcSharedClass.CloneObject(adjustChar)

        ' Used and MaxDivisor come from the real character's goal gaps; the next line then
        ' replaces only Exp and the Net values with the goal-applied values.
        GetCharAttrUsed(character, goalAttr, globalvalues)
        CopyToCharAttr(adjustChar, goalAttr)
        GetBestGoalChar(adjustChar, maxPointsChar, goalAttr, 0, globalvalues)
        adjustChar = ACCalcSharedClass.CloneObject(maxPointsChar)
        CopyFromCharAttr(goalAttr, adjustChar)
        'adjustChar is now the character that best meets the goal net requirements.
        GetCurrentValues(adjustChar, globalvalues)
        GetCurrentExp(adjustChar, True, globalvalues)

        GetGoalAugExp(character, globalvalues)
        character.GoalExp = character.GoalExpAug
        For nAttr = 0 To globalvalues.NAttr - 1
            ' Differences between the best goal character and the current one. Only positive
            ' experience differences are added to GoalExp, on top of the planned augmentation
            ' cost.
            character.Attributes(nAttr).GoalExp = adjustChar.Attributes(nAttr).Exp - character.Attributes(nAttr).Exp
            character.Attributes(nAttr).GoalRaised = adjustChar.Attributes(nAttr).Raised - character.Attributes(nAttr).Raised
            If character.Attributes(nAttr).GoalExp > 0 Then
                character.GoalExp += character.Attributes(nAttr).GoalExp
            End If
            ' Primary attributes take their GoalNet from the search result, which can differ from
            ' what was entered.
            If character.Attributes(nAttr).Primary Then
                character.Attributes(nAttr).GoalNet = character.Attributes(nAttr).Net + character.Attributes(nAttr).GoalRaised
            End If
        Next
        For nSkill = 0 To globalvalues.NSkills - 1
            character.Skills(nSkill).GoalExp = adjustChar.Skills(nSkill).Exp - character.Skills(nSkill).Exp
            character.Skills(nSkill).GoalRaised = adjustChar.Skills(nSkill).Raised - character.Skills(nSkill).Raised
            If character.Skills(nSkill).GoalExp > 0 Then
                character.GoalExp += character.Skills(nSkill).GoalExp
            End If
        Next

        'then set the exp level that will be needed to reach the goals
        expNeeded = character.ExpUsed + character.GoalExp

        charGoalLevel = globalvalues.RulesValues.MaxLevel
        For nLevel = character.Level - 1 To globalvalues.RulesValues.MaxLevel - 1
            If expNeeded <= globalvalues.NetLevelExp(nLevel) Then
                charGoalLevel = nLevel + 1
                Exit For
            End If
        Next

        Return charGoalLevel
    End Function

    Public Shared Sub ClearGoalExp(ByRef character As ACCalcCharClass, ByVal globalvalues As ACCalcGlobalsClass)
        'Clear the all the goal Exp's
        Dim nAttr, nSkill As Integer

        ' Goal values reset to current ones; only attributes 0 to 5 get GoalNet and GoalBase
        ' reset, while skill GoalNet is left as it is.
        character.GoalLevel = character.Level
        character.GoalExpAug = 0
        character.GoalExp = 0

        For nAttr = 0 To globalvalues.NAttr - 1
            If nAttr < 6 Then
                character.Attributes(nAttr).GoalNet = character.Attributes(nAttr).Net
                character.Attributes(nAttr).GoalBase = character.Attributes(nAttr).Base
            End If
            character.Attributes(nAttr).GoalExp = 0
            character.Attributes(nAttr).GoalRaised = 0
        Next

        For nSkill = 0 To globalvalues.NSkills - 1
            character.Skills(nSkill).GoalExp = 0
            character.Skills(nSkill).GoalRaised = 0
        Next

    End Sub

    Public Shared Sub CopyGoalToCurrent(ByRef character As ACCalcCharClass, ByVal globalvalues As ACCalcGlobalsClass)
        'Copies the goals to the current values of the character and zero's the goals

        Dim nAttr, nSkill, nAugs As Integer

        ' The goal level becomes the current level before goal values are cleared by ClearGoalExp
        ' at the end.
        character.Level = character.GoalLevel

        For nAttr = 0 To globalvalues.NAttr - 1
            If nAttr < 6 Then
                character.Attributes(nAttr).Net = character.Attributes(nAttr).GoalNet
            Else
                ' A negative GoalRaised raises Net by its magnitude, e.g. Net 50 with GoalRaised
                ' -3 becomes 53; otherwise Net takes GoalNet. Base and Raised are not recomputed
                ' here.
                If character.Attributes(nAttr).GoalRaised < 0 Then
                    character.Attributes(nAttr).Net -= character.Attributes(nAttr).GoalRaised
                Else
                    character.Attributes(nAttr).Net = character.Attributes(nAttr).GoalNet
                End If
            End If
        Next

        For nSkill = 0 To globalvalues.NSkills - 1
            If character.Skills(nSkill).GoalRaised < 0 Then
                character.Skills(nSkill).Net -= character.Skills(nSkill).GoalRaised
            Else
                character.Skills(nSkill).Net = character.Skills(nSkill).GoalNet
            End If
        Next

        For nAugs = 0 To globalvalues.NAugs - 2
            ' Planned counts are added to owned counts for every entry but the last.
            character.Augs(nAugs).Num += CInt(character.Augs(nAugs).Goal)
            character.Augs(nAugs).Goal = 0
        Next

        ' The last entry's goal is an experience amount and is added to Exp rather than Num.
        character.Augs(globalvalues.NAugs - 1).Exp += character.Augs(globalvalues.NAugs - 1).Goal
        character.Augs(globalvalues.NAugs - 1).Goal = 0
        ClearGoalExp(character, globalvalues)
    End Sub

    ''' <summary>
    ''' Uses the stored GoalExp rather than rerunning the attribute search, so it only rechecks the
    ''' level tables.
    ''' </summary>
    Public Shared Sub UpdateSkillGoal(ByRef character As ACCalcCharClass, ByVal globalvalues As ACCalcGlobalsClass)
        'Gets the goal Exp needed to go the given nets
        'And sets the new min goal level
        Dim expGoalLevel, calcGoalLevel, nLevel As Integer
        Dim expNeeded As Long

        expNeeded = character.ExpUsed + character.GoalExp

        expGoalLevel = globalvalues.RulesValues.MaxLevel
        For nLevel = character.Level - 1 To globalvalues.RulesValues.MaxLevel - 1
            If expNeeded <= globalvalues.NetLevelExp(nLevel) Then
                expGoalLevel = nLevel + 1
                Exit For
            End If
        Next

        ' Also refreshes Points and PointsFree through GetSkillPointGoalLevel.
        calcGoalLevel = GetSkillPointGoalLevel(character, globalvalues)

        ' The goal level is the highest of the experience level, the skill point level and the
        ' current level, so it never drops below Level.
        character.GoalLevel = Math.Max(calcGoalLevel, expGoalLevel)

        character.GoalLevel = Math.Max(character.GoalLevel, character.Level)

    End Sub

    Public Shared Sub GetGoals(ByRef character As ACCalcCharClass, ByVal globalvalues As ACCalcGlobalsClass)
        'Gets and sets the goal level of the character

        Dim calcGoalLevel, expGoalLevel As Integer

        calcGoalLevel = GetSkillPointGoalLevel(character, globalvalues)
        ' GetExpGoalLevel also writes each goal delta and GoalExp on the character, unlike
        ' UpdateSkillGoal.
        expGoalLevel = GetExpGoalLevel(character, globalvalues)

        character.GoalLevel = Math.Max(calcGoalLevel, expGoalLevel)
        character.GoalLevel = Math.Max(character.GoalLevel, character.Level)
    End Sub

    ''' <summary>
    ''' Steps work from 0.00 to 10.00 in 0.01 steps and returns the first value whose percentage
    ''' reaches percent (given on a 0 to 100 scale). If none does, the loop ends with work at 1001,
    ''' so 10.01 is returned.
    ''' </summary>
    Public Shared Function GetWorkNeeded(ByVal itemWork As Double, ByVal tinkNum As Integer, ByVal diff As Integer, ByVal imbue As Boolean, ByVal netSkill As Integer, ByVal percent As Double) As Double
        Dim work As Double
        Dim pctWork As Double

        For work = 0 To 1000
            pctWork = GetPercentWork(itemWork, tinkNum, diff, imbue, netSkill, work / 100)
            If pctWork * 100 >= percent Then Exit For
        Next
        Return work / 100
    End Function
    Public Shared Function GetPercentWork(ByVal itemWork As Double, ByVal tinkNum As Integer, ByVal diff As Integer, ByVal imbue As Boolean, ByVal netSkill As Integer, ByVal work As Double) As Double
        'Gets the maximum output of the weapon
        Dim tinkMult, pctWork As Double
        Dim diffWorkReduce As Integer
        Dim workMult As Integer

        ' Multiplier for tinkNum 1 to 10.
        Select Case tinkNum
            Case 1 : tinkMult = 1
            Case 2 : tinkMult = 1.1
            Case 3 : tinkMult = 1.3
            Case 4 : tinkMult = 1.6
            Case 5 : tinkMult = 2
            Case 6 : tinkMult = 2.5
            Case 7 : tinkMult = 3
            Case 8 : tinkMult = 3.5
            Case 9 : tinkMult = 4
            Case 10 : tinkMult = 4.5
        End Select

        ' Work at or above itemWork counts twice in the reduction below.
        If work < itemWork Then
            workMult = 1
        Else
            workMult = 2
        End If

        ' E.g. tinkNum 1, diff 1, itemWork 2, work 1: workMult 1 and floor(5 + 4 - 0.2) = 8. Then
        ' pctWork is a logistic curve in netSkill minus 8, giving 0.5 at netSkill 8, and is
        ' divided by 3 when imbue is True.
        diffWorkReduce = Math.Floor((5 * diff + 2 * itemWork * diff - (work * workMult * diff / 5)) * tinkMult)
        pctWork = 1 - (1 / (1 + (Math.Exp(0.03 * (netSkill - diffWorkReduce)))))
        If imbue Then
            pctWork /= 3
        End If
        Return pctWork
    End Function

    Public Shared Function NetDamage(ByVal maxDamage As Double, ByVal variance As Double, ByVal critPercent As Double, ByVal critMult As Double, ByVal vulnMult As Double, ByVal alMult As Double) As Double
        'This Function returns the net damage per hit given the max output of the weapon, the variance and crit
        'The Damage gets multiplied by the vulnerabiluty and the alness modifier at the end

        Dim baseDamage As Double
        ' Crit share times critMult times maxDamage, plus the non-crit share times the midpoint of
        ' maxDamage and (1 - variance) times maxDamage, then scaled and rounded to 2 places. E.g.
        ' 20, 0.5, 0.1, 2, 1, 1 gives 4 + 15 × 0.9 = 17.5.
        baseDamage = Math.Round(((critMult * maxDamage * critPercent + (maxDamage + (1 - variance) * maxDamage) / 2 * (1 - critPercent)) * vulnMult * alMult), 2)
        Return baseDamage
    End Function
    Public Shared Function TestAL(ByVal maxTestDamage As Integer, ByVal TestCritDamage As Integer) As Integer
        ' E.g. maxTestDamage 30 and TestCritDamage 40: 2 × 30 / 40 - 1 = 0.5, times 100/1.5 gives
        ' 33.33, rounded to 33; equal damages give 67.
        Return Math.Round((2 * maxTestDamage / TestCritDamage - 1) * (100 / 1.5))
    End Function
End Class
