' Sets up the main form, loads and saves the XML-serialized INI settings, and validates edits made
' in the indexed text-box and check-box grids for experience, character creation and
' augmentations. InitializeMainForm fills the control tables, loads INIFile, builds CurrentChar
' from INIFile.GlobalValues and snapshots it into OriginalChar. The Closing handler compares
' against that snapshot before it saves the INI. Each validating handler reads the row from Index
' and the column from Index2, range-checks the text and writes it into CurrentChar. It then calls
' ClearGoalExp and UpdateAll to refresh the form. When a value is rejected, the handler puts the
' stored value back in the box and sets e.Cancel so focus stays there.
Imports System.Xml
Imports System.ComponentModel
Imports ACCalc.ACCalcSharedClass
Imports ACCalc.ACCalcMethodsClass

Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters: the control tables are filled first because the steps after LoadINI index
    ''' into arrays such as CharSkillsArray and SalvPercentWorkArray, and LoadINI must run before
    ''' anything reads INIFile.
    ''' </summary>
    Public Sub InitializeMainForm(Optional ByVal currentINIPath As Object = "")

        PopulateExpAttrTable()
        PopulateExpSkillsTable()
        PopulateExpSkillsLabelTable()
        PopulateCharAttrTable()
        PopulateCharSkillsTable()
        PopulateCharSkillsCheckTable()
        PopulateAugsBoxTable()
        PopulateAugsCheckTable()
        PopulateSalvageTypeDiffWorkTables()
        PopulateSalvageWorkTable()
        PopulateSalvagePercentTable()
        PopulateIGTables()

        ' An empty path means the local CACCalc.ini; LoadINI may regenerate and save a fresh file
        ' if it is missing or unreadable.
        LoadINI(False, currentINIPath)

        Dim i As Integer
        ' Columns 3 and 4 of each skill row show the train and spec point costs taken from the
        ' loaded rules, one row per skill up to NSkills.
        For i = 0 To INIFile.GlobalValues.NSkills - 1
            CharSkillsArray(i, 3).Text = CStr(INIFile.GlobalValues.Skills(i).TrainPoints)
            CharSkillsArray(i, 4).Text = CStr(INIFile.GlobalValues.Skills(i).SpecPoints)
        Next

        ' OriginalChar is the baseline the Closing handler compares against, so anything done to
        ' CurrentChar before the clone is not treated as a user change.
        NewChar(CurrentChar, INIFile.GlobalValues)
        UpdateAll()
        OriginalChar = CloneObject(CurrentChar)

        LoadCharLists(-1)

        'Tinkering
        ItemWorkBoxTinkerTab.Text = "8"
        BaseSkillBoxTinkerTab.Text = CStr(INIFile.BaseSkill)
        BrillianceCheckTinkerTab.Checked = True
        ' Ten salvage percent boxes, indices 0 through 9, start at 6.
        For i = 0 To 9

            SalvPercentWorkArray(i).Text = "6"

        Next

        'In-Game Shield
        LoadSalvageNames()
        MaxBoxIGTab.Text = "26"
        MinBoxIGTab.Text = "13"
        VarianceBoxIGTab.Text = CStr(0.5)
        BaseSkillBoxIGTab.Text = "429"
        BuffedSkillBoxIGTab.Text = "521"
        BDBoxIGTab.Text = "22"
        BTBoxIGTab.Text = "0"
        VulnBoxIGTab.Text = "1"
        ImpBoxIGTab.Text = "225"
        MaxTestBoxIGTab.Text = "48"
        CritTestBoxIGTab.Text = "25"
        ALBoxIGTab.Text = "500"
        UACheckBoxIGTab.Checked = True
        'Update AL
        Dim UDebuffTemp As Double
        ' Example with the defaults above: 521 / 20 = 26.05 rounds to 26, so TestAL gets 48 + 26 =
        ' 74 and crit 25. Math.Round rounds halves to even, so 530 / 20 = 26.5 gives 26.
        If UACheckBoxIGTab.Checked = True Then
            UDebuffTemp = System.Math.Round(CInt(BuffedSkillBoxIGTab.Text) / 20)
        Else
            UDebuffTemp = 0
        End If
        ALTestBoxIGTab.Text = CStr(TestAL(CInt(CInt(MaxTestBoxIGTab.Text) + UDebuffTemp), CInt(CritTestBoxIGTab.Text)))
        BDComboBoxIGTab.SelectedIndex = 7
        BTComboBoxIGTab.SelectedIndex = 0
        VulnComboBoxIGTab.SelectedIndex = 0
        ImpComboBoxIGTab.SelectedIndex = 7
        RevMaxBoxIGTab.Text = "26"
        RevMinBoxIGTab.Text = "13"

    End Sub
    ''' <summary>
    ''' Resolves INIPath, then fills INIFile from defaults, from the file, or by regenerating it.
    ''' Regeneration happens when the file is missing or fails to deserialize. It sets DefaultPath
    ''' to the working folder, saves at once and exits early. The menu check and base-skill box at
    ''' the end are then not set from the new object.
    ''' </summary>
    Private Sub LoadINI(ByVal useDefaults As Boolean, Optional ByVal currentINIPath As String = "")

        'First try loading the INI file

        If currentINIPath = "" Then 'Default local INI to use
            ' The path follows the process's current directory at the time of the call, not the
            ' executable's folder.
            INIPath = CurDir() + "\" + "CACCalc.ini"
        Else
            INIPath = currentINIPath
        End If
        If useDefaults = True Then

            ' With useDefaults the file is neither read nor written here, and DefaultPath is left
            ' as the new object sets it.
            INIFile = New ACCalcINIFileClass()

        ElseIf System.IO.File.Exists(INIPath) = True Then

            Try
                INIFile = LoadObjectFile(INIPath)
            Catch
                MsgBox("The INI File is invalid - rewriting.")
                'Regenerate the INI file if the XML won't load for any reason
                INIFile = New ACCalcINIFileClass()
                INIFile.DefaultPath = CurDir()

                SaveINI()
                Exit Sub
            End Try
        Else
            MsgBox("The INI File is missing - rewriting.")
            'Regenerate the INI file if it's missing

            INIFile = New ACCalcINIFileClass()
            INIFile.DefaultPath = CurDir()
            SaveINI()
            Exit Sub
        End If

        Try
            ' Any exception raised while showing the form is handled like a bad INI. The settings
            ' are replaced and saved, but unlike the branches above, execution continues to apply
            ' them.
            Me.Show()
        Catch
            MsgBox("The INI File is invalid - rewriting.")
            'Regenerate the INI file if the XML won't load for any reason
            INIFile = New ACCalcINIFileClass()
            INIFile.DefaultPath = CurDir()

            SaveINI()
        End Try

        'Set values based on the now loaded INI file
        UseXMLMenutItem.Checked = INIFile.UseXML
        BaseSkillBoxTinkerTab.Text = CStr(INIFile.BaseSkill)
    End Sub
    ''' <summary>
    ''' Writes to whatever INIPath LoadINI last resolved, so LoadINI must have run first.
    ''' </summary>
    Private Sub SaveINI()
        'Serialize the current INI setting to an XML file
        SaveObjectFile(INIPath, INIFile)
    End Sub
    ''' <summary>
    ''' Only the INI settings are written on close; the character itself is not saved here. Choosing
    ''' anything but OK cancels the close and leaves the form open.
    ''' </summary>
    Private Sub ACCalcMainForm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If CompareObjectSame(CurrentChar, OriginalChar) = False Or _
        CharSetChanged = True Then
            Select Case MsgBox("The character has been changed. Continue?", MsgBoxStyle.OKCancel)
                Case MsgBoxResult.Ok

                    SaveINI()
                Case Else

                    e.Cancel = True

            End Select
        Else
            SaveINI()
        End If

    End Sub
    ''' <summary>
    ''' Replaces both the settings and the character with fresh objects but does not save. The new
    ''' settings reach disk through SaveINI on close, overwriting the same INIPath.
    ''' </summary>
    Private Sub ResetINI(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetINIMenutItem.Click

        Select Case MsgBox("Are you sure you want to reset the INI file?  All the experience and level data will be lost.", MsgBoxStyle.YesNo)
            Case MsgBoxResult.Yes
                INIFile = New ACCalcINIFileClass()
                CurrentChar = New ACCalcCharClass()

                NewChar(CurrentChar, INIFile.GlobalValues)
                UpdateAll()
                LoadSalvageNames()

            Case MsgBoxResult.No
            Case Else

        End Select


    End Sub

#Region "Exp Management"

    ''' <summary>
    ''' Index is the attribute row and Index2 the column: 0 edits the current net value, 1 the goal.
    ''' Rows 0 to 5 are primary attributes capped at their own Max. Higher rows are secondary,
    ''' capped at Base plus the MaxSecondaryAttr rule. For example, with Base 50 and a rule of 190,
    ''' entries from 50 to 240 pass the range check.
    ''' </summary>
    Private Sub ExpAttrArrayHandler_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ExpAttrArrayHandler.Validating
        Dim i As Integer = CInt(CType(sender, IndexedTextBox).Index)
        Dim j As Integer = CInt(CType(sender, IndexedTextBox).Index2)
        Dim minValue As Integer
        Dim maxValue As Integer

        Select Case j

            Case 0

                minValue = CurrentChar.Attributes(i).Base
                If i < 6 Then
                    maxValue = CurrentChar.Attributes(i).Max
                Else
                    maxValue = CurrentChar.Attributes(i).Base + INIFile.GlobalValues.RulesValues.MaxSecondaryAttr
                End If
                If CheckValidInteger(ExpAttrArray(i, j).Text, minValue, maxValue, True) = True Then
                    Dim temp As Integer = CInt(ExpAttrArray(i, j).Text)
                    ' Beyond the range check, the new net value must also be affordable with the
                    ' experience available at the character's current level.
                    If CheckNetExpAttr(CurrentChar, i, temp, INIFile.GlobalValues) = True Then
                        CurrentChar.Attributes(i).Net = temp
                        'For grins I'll lock the goal exp to the net exp if it's less than the net 
                        If CurrentChar.Attributes(i).GoalNet < CurrentChar.Attributes(i).Net Then
                            CurrentChar.Attributes(i).GoalNet = CurrentChar.Attributes(i).Net
                        End If
                        ' Goal experience is recomputed because both net and goal may have moved.
                        ClearGoalExp(CurrentChar, INIFile.GlobalValues)
                        UpdateAll()
                    Else
                        MsgBox("Given your current level, the net experience used is greater than that available.")
                        ExpAttrArray(i, j).Text = CStr(CurrentChar.Attributes(i).Net)
                        e.Cancel = True
                    End If
                Else
                    ExpAttrArray(i, j).Text = CStr(CurrentChar.Attributes(i).Net)
                    e.Cancel = True
                End If

            Case 1

                ' A goal may not be below the current net value. It is not checked against
                ' available experience, since it describes a planned state.
                minValue = CurrentChar.Attributes(i).Net
                maxValue = CurrentChar.Attributes(i).Max

                If CheckValidInteger(ExpAttrArray(i, j).Text, minValue, maxValue, True) = True Then
                    CurrentChar.Attributes(i).GoalNet = CInt(ExpAttrArray(i, j).Text)
                    ClearGoalExp(CurrentChar, INIFile.GlobalValues)
                    UpdateAll()
                Else
                    ExpAttrArray(i, j).Text = CStr(CurrentChar.Attributes(i).GoalNet)
                    e.Cancel = True
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Column 1 edits the current net value and column 2 the goal. The text box is read through
    ''' display row i, while all character data is read through skillIndex.
    ''' </summary>
    Private Sub ExpSkillsArrayHandler_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ExpSkillsArrayHandler.Validating

        Dim i As Integer = CInt(CType(sender, IndexedTextBox).Index)
        Dim j As Integer = CInt(CType(sender, IndexedTextBox).Index2)
        ' Display row i does not have to be skill i. The label's Index gives the real skill
        ' number, and every CurrentChar lookup below must use skillIndex.
        Dim skillIndex As Integer = CInt(ExpSkillsLabelArray(i).Index)
        Dim minValue As Integer
        Dim maxValue As Integer
        ' A hidden row holds no skill (Index -1), and Mono validates hidden boxes too when the form closes.
        If skillIndex = -1 Then Exit Sub

        Select Case j

            Case 1

                ' The net value may rise above Base only by the trained or specialized allowance.
                ' For example, with Base 100 and a MaxTrained rule of 208, a trained skill accepts
                ' 100 to 308.
                minValue = CurrentChar.Skills(skillIndex).Base

                If CurrentChar.Skills(skillIndex).Specd = True Then
                    maxValue = CurrentChar.Skills(skillIndex).Base + INIFile.GlobalValues.RulesValues.MaxSpecd
                Else
                    maxValue = CurrentChar.Skills(skillIndex).Base + INIFile.GlobalValues.RulesValues.MaxTrained
                End If

                If CheckValidInteger(ExpSkillsArray(i, j).Text, minValue, maxValue, True) = True Then
                    Dim temp As Integer = CInt(ExpSkillsArray(i, j).Text)

                    If CheckNetExpSkill(CurrentChar, skillIndex, temp, INIFile.GlobalValues) = True Then
                        CurrentChar.Skills(skillIndex).Net = temp
                        'For grins I'll lock the goal exp to the net exp if it's less than the net 
                        If CurrentChar.Skills(skillIndex).GoalNet < CurrentChar.Skills(skillIndex).Net Then
                            CurrentChar.Skills(skillIndex).GoalNet = CurrentChar.Skills(skillIndex).Net
                        End If
                        ClearGoalExp(CurrentChar, INIFile.GlobalValues)
                        UpdateAll()
                    Else
                        MsgBox("Given your current level, the net experience used is greater than that available.")
                        ExpSkillsArray(i, j).Text = CStr(CurrentChar.Skills(skillIndex).Net)
                        e.Cancel = True
                    End If
                Else
                    ExpSkillsArray(i, j).Text = CStr(CurrentChar.Skills(skillIndex).Net)
                    e.Cancel = True
                End If

            Case 2

                ' Unlike the net column, the goal ceiling uses the skill's own MaxSpecd or
                ' MaxTrained fields rather than Base plus a rule value.
                minValue = CurrentChar.Skills(skillIndex).Net

                If CurrentChar.Skills(skillIndex).Specd = True Then
                    maxValue = CurrentChar.Skills(skillIndex).MaxSpecd
                Else
                    maxValue = CurrentChar.Skills(skillIndex).MaxTrained
                End If

                If CheckValidInteger(ExpSkillsArray(i, j).Text, minValue, maxValue, True) = True Then
                    CurrentChar.Skills(skillIndex).GoalNet = CInt(ExpSkillsArray(i, j).Text)
                    ClearGoalExp(CurrentChar, INIFile.GlobalValues)
                    UpdateAll()
                Else
                    ExpSkillsArray(i, j).Text = CStr(CurrentChar.Skills(skillIndex).GoalNet)
                    e.Cancel = True
                End If

        End Select

    End Sub

#End Region

#Region "Character Creation"

    ''' <summary>
    ''' Column 0 of rows 0 to 5 sets a primary attribute's starting base. The new value must lie
    ''' within the rule's min and max. The sum of all six boxes must also stay within the initial
    ''' point pool plus the points granted by owned and planned attribute augmentations (Augs(0)).
    ''' </summary>
    Private Sub CharAttrArrayHandler_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CharAttrArrayHandler.Validating
        Dim i As Integer = CInt(CType(sender, IndexedTextBox).Index)
        Dim j As Integer = CInt(CType(sender, IndexedTextBox).Index2)

        Dim minValue As Integer
        Dim maxValue As Integer
        Dim currentPoints As Integer
        Dim tempPoints As Integer
        Dim tempk As Integer
        Select Case j

            Case 0

                ' Only primary rows are editable here. Rows 6 and up are read-only, so leaving
                ' them is never cancelled.
                If i < 6 Then
                    minValue = INIFile.GlobalValues.RulesValues.MinPrimaryAttrBase
                    maxValue = INIFile.GlobalValues.RulesValues.MaxPrimaryAttrBase
                    If CheckValidInteger(CharAttrArray(i, j).Text, minValue, maxValue, True) = True Then
                        tempPoints = CInt(CharAttrArray(i, j).Text)
                        tempk = 0
                        currentPoints = 0
                        ' The edited box already holds the new text, so summing rows 0 to 5 gives
                        ' the total as it would be if the edit were accepted.
                        Do
                            currentPoints = currentPoints + CInt(CharAttrArray(tempk, j).Text)
                            tempk = tempk + 1
                        Loop While tempk <= 5

                        ' For example, with a pool of 330, an AttrAug of 10 and one owned plus one
                        ' planned aug, the limit is 330 + 2 * 10 = 350.
                        If currentPoints <= INIFile.GlobalValues.RulesValues.InitialPrimaryAttr + _
                        (CurrentChar.Augs(0).Num + CurrentChar.Augs(0).Goal) * INIFile.GlobalValues.RulesValues.AttrAug Then

                            CurrentChar.Attributes(i).Base = tempPoints
                            ' Net and goal are raised to the new base so neither ends up below it;
                            ' lowering the base leaves them unchanged.
                            If CurrentChar.Attributes(i).Net < tempPoints Then

                                CurrentChar.Attributes(i).Net = tempPoints

                            End If

                            If CurrentChar.Attributes(i).GoalNet < tempPoints Then
                                CurrentChar.Attributes(i).GoalNet = tempPoints
                            End If

                            UpdateAll()
                        Else
                            MsgBox("The net base primary attribute points must be <= " + CStr(INIFile.GlobalValues.RulesValues.InitialPrimaryAttr + _
                            (CurrentChar.Augs(0).Num + CurrentChar.Augs(0).Goal) * INIFile.GlobalValues.RulesValues.AttrAug))
                            CharAttrArray(i, j).Text = CStr(CurrentChar.Attributes(i).Base)
                            e.Cancel = True
                        End If
                    Else
                        CharAttrArray(i, j).Text = CStr(CurrentChar.Attributes(i).Base)
                        e.Cancel = True
                    End If
                End If

            Case 1 'Special case - handled by SkillsCheck

            Case 2 'no validation

        End Select
    End Sub

    ''' <summary>
    ''' Column 0 trains or untrains skill i, and column 1 specializes or unspecializes it. Rows 25
    ''' to 29 are tied to augmentations 7 to 11 (i - 18), so for example row 27 maps to Augs(9).
    ''' UpdateAll runs after every change.
    ''' </summary>
    Private Sub CharSkillsCheckArrayHandler_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CharSkillsCheckArrayHandler.CheckedChanged
        Dim i As Integer = CInt(CType(sender, IndexedCheckBox).Index)
        Dim j As Integer = CInt(CType(sender, IndexedCheckBox).Index2)

        Dim temp As Integer

        Select Case j

            Case 0

                If CType(sender, IndexedCheckBox).Checked = True Then
                    TrainSkill(CurrentChar, i, INIFile.GlobalValues)
                Else
                    'Handle special case of aug skills
                    If i >= 25 And i <= 29 Then
                        temp = i - 18
                        CurrentChar.Augs(temp).Num = 0
                        CurrentChar.Augs(temp).Goal = 0
                    End If
                    UnTrainSkill(CurrentChar, i, False, INIFile.GlobalValues)
                End If


            Case 1

                If CType(sender, IndexedCheckBox).Checked = True Then

                    ' For aug-linked skills, checking Spec here does not call SpecSkill. When the
                    ' augmentation has no owned or planned count, the user is told to use the
                    ' Augmentation tab instead.
                    If i >= 25 And i <= 29 Then

                        'Think about aug skills
                        If CurrentChar.Augs(i - 18).Num > 0 Or CurrentChar.Augs(i - 18).Goal > 0 Then
                        Else
                            MsgBox("This skill can only be specialized on the Augmentation tab.")
                        End If

                    Else

                        SpecSkill(CurrentChar, i, INIFile.GlobalValues)

                    End If
                Else

                    ' Unspecializing an aug-linked skill clears its augmentation counts before
                    ' UnSpecSkill runs.
                    If i >= 25 And i <= 29 Then
                        temp = i - 18
                        CurrentChar.Augs(temp).Num = 0
                        CurrentChar.Augs(temp).Goal = 0
                    End If

                    UnSpecSkill(CurrentChar, i, False, INIFile.GlobalValues)

                End If

        End Select

        UpdateAll()

    End Sub

#End Region

#Region "Aug Handling"

    ''' <summary>
    ''' Column 0 is the number of augmentations owned and column 1 the number planned. Each column's
    ''' ceiling subtracts the other, so owned plus planned never exceeds Max. For example, with Max
    ''' 10 and Goal 3, owned accepts 0 to 7.
    ''' </summary>
    Private Sub AugsBoxArrayHandler_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles AugsBoxArrayHandler.Validating
        Dim i As Integer = CInt(CType(sender, IndexedTextBox).Index)
        Dim j As Integer = CInt(CType(sender, IndexedTextBox).Index2)

        Dim minValue As Integer
        Dim maxValue As Integer

        Select Case j

            Case 0

                minValue = 0
                maxValue = CInt(CurrentChar.Augs(i).Max - CurrentChar.Augs(i).Goal)

                If CheckValidInteger(AugsBoxArray(i, j).Text, minValue, maxValue, True) = True Then

                    'User must use goal exp at level < INIFile.RulesValues.AugsLevel
                    If CInt(AugsBoxArray(i, j).Text) > 0 And _
                    CurrentChar.Level < INIFile.GlobalValues.RulesValues.AugsLevel Then

                        MsgBox("Augmentations cannot be used until level " + CStr(INIFile.GlobalValues.RulesValues.AugsLevel) + _
                                ".  Please use the goal option.")
                        AugsBoxArray(i, j).Text = CStr(CurrentChar.Augs(i).Num)
                        e.Cancel = True

                    ElseIf CurrentChar.ExpFree + CurrentChar.Augs(i).Num * CurrentChar.Augs(i).Exp < CInt(AugsBoxArray(i, j).Text) * CurrentChar.Augs(i).Exp Then

                        MsgBox("You do not have enough free exp.  Please use the goal option.")
                        AugsBoxArray(i, j).Text = CStr(CurrentChar.Augs(i).Num)
                        e.Cancel = True

                    Else
                        CurrentChar.Augs(i).Num = CInt(AugsBoxArray(i, j).Text)
                        ' Current experience is recalculated from the new owned count before goal
                        ' experience is cleared and recomputed.
                        GetCurrentExp(CurrentChar, True, INIFile.GlobalValues) 'we change the class pattern a little but, since it's from user input that we get the values instead
                        ClearGoalExp(CurrentChar, INIFile.GlobalValues)
                        UpdateAll()
                    End If

                Else
                    MsgBox("The net " + CurrentChar.Augs(i).Name + " augmentations must be <= " + CStr(CurrentChar.Augs(i).Max) + ".")
                    AugsBoxArray(i, j).Text = CStr(CurrentChar.Augs(i).Num)
                    e.Cancel = True
                End If

            Case 1

                minValue = 0
                ' Planned augmentations need no level or experience check, only the combined Max
                ' ceiling.
                maxValue = CInt(CurrentChar.Augs(i).Max - CurrentChar.Augs(i).Num)

                If CheckValidInteger(AugsBoxArray(i, j).Text, minValue, maxValue, True) = True Then
                    CurrentChar.Augs(i).Goal = CInt(AugsBoxArray(i, j).Text)
                    ClearGoalExp(CurrentChar, INIFile.GlobalValues)
                    UpdateAll()
                Else
                    MsgBox("The net " + CurrentChar.Augs(i).Name + " augmentations must be <= " + CStr(CurrentChar.Augs(i).Max) + ".")
                    AugsBoxArray(i, j).Text = CStr(CurrentChar.Augs(i).Goal)
                    e.Cancel = True
                End If

        End Select
    End Sub

#End Region

End Class
