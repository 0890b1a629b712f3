Imports System.IO
Imports Microsoft.VisualBasic
Imports System.Math
Imports ACCalc.ACCalcMethodsClass
Imports ACCalc.ACCalcSharedClass
Imports System.ComponentModel
Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'RadioButtons - Character tab
    'TextBoxes - Experience tab
    'TextBoxes - Character Tab
    'RadioButtons - Character Tab
    'TextBoxes - Character tab
    'TextBoxes - Augmentations tab
    'CheckBox - Tinkerer tab
    'Base Skill - Tinkerer tab
    'Text box for item work - Tinkerer tab
    'Difficulty box for tinkerer tab
    'Imbue box - Tinkerer tab
    'Salvage description List Box - tinkerer tab
#End Region

    'Variables to be used by other procedures in this class

    'Change the name in both name boxes (on char and exp tabs)
    Private Sub CharNameBoxExpTab_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles CharNameBoxExpTab.Validating
        ' Setting Text on the other box does not raise its Validating event, so the two name boxes
        ' do not feed back into each other.
        CurrentChar.Name = CharNameBoxExpTab.Text
        CharNameBoxCharTab.Text = CharNameBoxExpTab.Text
    End Sub

    'Change the name in both name boxes (on char and exp tabs)
    Private Sub CharNameBoxCharTab_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles CharNameBoxCharTab.Validating
        CurrentChar.Name = CharNameBoxCharTab.Text
        CharNameBoxExpTab.Text = CharNameBoxCharTab.Text
    End Sub

    ' CheckChange Handler, Race -> Aluvian
    Private Sub AluvButtonCharTab_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AluvButtonCharTab.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked, so only the newly checked
        ' button acts. The race test skips ChangeRace when the character already has race 0.
        If AluvButtonCharTab.Checked AndAlso CurrentChar.Race <> 0 Then
            ACCalcMethodsClass.ChangeRace(CurrentChar, 0, INIFile.GlobalValues)
            UpdateAll()
        End If
    End Sub

    ' CheckChange Handler, Race -> Gharu'dim
    Private Sub GharuButtonCharTab_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GharuButtonCharTab.CheckedChanged
        ' Race code 1 goes with the Gharu'dim button. The same checked-and-different test applies.
        If GharuButtonCharTab.Checked AndAlso CurrentChar.Race <> 1 Then
            ACCalcMethodsClass.ChangeRace(CurrentChar, 1, INIFile.GlobalValues)
            UpdateAll()
        End If
    End Sub

    ' CheckChange Handler, Race -> Sho
    Private Sub ShoButtonCharTab_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShoButtonCharTab.CheckedChanged
        ' Race code 2 goes with the Sho button.
        If ShoButtonCharTab.Checked AndAlso CurrentChar.Race <> 2 Then
            ACCalcMethodsClass.ChangeRace(CurrentChar, 2, INIFile.GlobalValues)
            UpdateAll()
        End If
    End Sub

    ' CheckChange Handler, Race -> Viamontian
    Private Sub ViamButtonCharTab_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViamButtonCharTab.CheckedChanged
        ' Race code 3 goes with the Viamontian button.
        If ViamButtonCharTab.Checked AndAlso CurrentChar.Race <> 3 Then
            ACCalcMethodsClass.ChangeRace(CurrentChar, 3, INIFile.GlobalValues)
            UpdateAll()
        End If
    End Sub

    ' Validation handler, update level for both boxes on change and exp tabs
    Private Sub LevelBoxExpTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles LevelBoxExpTab.Validating
        ' Levels outside 0 to MaxLevel are rejected, and the box shows the stored level again.
        If CheckValidInteger(LevelBoxExpTab.Text, 0, INIFile.GlobalValues.RulesValues.MaxLevel, True) Then
            CurrentChar.Level = CInt(LevelBoxExpTab.Text)
            UpdateAll()
        Else
            LevelBoxExpTab.Text = CStr(CurrentChar.Level)
        End If
    End Sub

    ' Validation handler, update level for both boxes on change and exp tabs
    Private Sub LevelBoxChartab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles LevelBoxCharTab.Validating
        If CheckValidInteger(LevelBoxCharTab.Text, 0, INIFile.GlobalValues.RulesValues.MaxLevel, True) Then
            CurrentChar.Level = CInt(LevelBoxCharTab.Text)
            UpdateAll()
        Else
            LevelBoxCharTab.Text = CStr(CurrentChar.Level)
        End If
    End Sub

    ' Validation/Change handler, update current exp amount for augmentations tab
    Private Sub CurrentOtherBoxAugTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CurrentOtherBoxAugTab.Validating
        ' The upper bound is one below Long.MaxValue, so the CLng calls below cannot overflow.
        If CheckValidInteger(CurrentOtherBoxAugTab.Text, 0, 9223372036854775806, True) Then
            ' The last augmentation slot holds this value. Any positive amount is refused below
            ' AugsLevel, before the free-exp test is reached.
            If CLng(CurrentOtherBoxAugTab.Text) > 0 And CurrentChar.Level < INIFile.GlobalValues.RulesValues.AugsLevel Then
                MsgBox("Augmentations cannot be used until level " & CStr(INIFile.GlobalValues.RulesValues.AugsLevel) & ".  Please use the goal option.")
                CurrentOtherBoxAugTab.Text = CStr(CurrentChar.Augs(INIFile.GlobalValues.NAugs - 1).Exp)
                ' Cancelling keeps focus in the box after the text is restored.
                e.Cancel = True
            ElseIf (CurrentChar.ExpFree + CurrentChar.Augs(INIFile.GlobalValues.NAugs - 1).Exp) < CLng(CurrentOtherBoxAugTab.Text) Then
                MsgBox("You do not have enough free exp.  Please use the goal option.")
                CurrentOtherBoxAugTab.Text = CStr(CurrentChar.Augs(INIFile.GlobalValues.NAugs - 1).Exp)
                e.Cancel = True
            Else
                CurrentChar.Augs(INIFile.GlobalValues.NAugs - 1).Exp = CLng(CurrentOtherBoxAugTab.Text)
                ' Current exp is recomputed from the new augmentation amount before UpdateAll
                ' refreshes the display.
                ACCalcMethodsClass.GetCurrentExp(CurrentChar, True, INIFile.GlobalValues)
                UpdateAll()
            End If
        Else
            CurrentOtherBoxAugTab.Text = CStr(CurrentChar.Augs(INIFile.GlobalValues.NAugs - 1).Exp)
        End If
    End Sub

    ' Validation/Change handler, update goal exp amount for augmentations tab
    Private Sub GoalOtherBoxAugTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GoalOtherBoxAugTab.Validating
        If CheckValidInteger(GoalOtherBoxAugTab.Text, 0, 9223372036854775806, True) Then
            CurrentChar.Augs(INIFile.GlobalValues.NAugs - 1).Goal = CLng(GoalOtherBoxAugTab.Text)
            UpdateAll()
        Else
            GoalOtherBoxAugTab.Text = CStr(CurrentChar.Augs(INIFile.GlobalValues.NAugs - 1).Goal)
        End If
    End Sub

    'check validity of values and set new creation skills
    Private Sub CreationSkillsBoxCharTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CreationSkillsBoxCharTab.Validating
        ' Creation skills must be from 1 to 19.
        If CheckValidInteger(CreationSkillsBoxCharTab.Text, 1, 19, True) Then
            CurrentChar.CreationSkills = CInt(CreationSkillsBoxCharTab.Text)
            UpdateAll()
        Else
            CreationSkillsBoxCharTab.Text = CStr(CurrentChar.CreationSkills)
        End If
    End Sub

    'Reset goals button click event
    Private Sub ResetGoalButtonExpTab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetGoalButtonExpTab.Click
        'Set goals = current
        Dim i As Integer
        ' Goals are set equal to the current values first, and then the goal exp is cleared, so
        ' the goals and the goal exp start over together.
        For i = 0 To INIFile.GlobalValues.NAttr - 1
            CurrentChar.Attributes(i).GoalNet = CurrentChar.Attributes(i).Net
        Next i
        For i = 0 To INIFile.GlobalValues.NSkills - 1
            CurrentChar.Skills(i).GoalNet = CurrentChar.Skills(i).Net
        Next i

        'Clear goal exp
        ACCalcMethodsClass.ClearGoalExp(CurrentChar, INIFile.GlobalValues)

        UpdateAll()
    End Sub

    'Reset current button click event
    Private Sub ResetCurrentButtonExpTab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetCurrentButtonExpTab.Click
        'Set current= base
        Dim i As Integer
        ' Only current values go back to base. Goals are left unchanged.
        For i = 0 To INIFile.GlobalValues.NAttr - 1
            GetAttrBase(CurrentChar, i, INIFile.GlobalValues)
            CurrentChar.Attributes(i).Net = CurrentChar.Attributes(i).Base
        Next i
        For i = 0 To INIFile.GlobalValues.NSkills - 1
            GetSkillBase(CurrentChar, i, INIFile.GlobalValues)
            CurrentChar.Skills(i).Net = CurrentChar.Skills(i).Base
        Next i

        UpdateAll()
    End Sub

    'Get Goals button click event
    Private Sub GetGoalsButtonExpTab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetGoalsButtonExpTab.Click

        'Control array COULD get in here if we do other things (the call to UpdateAll below)
        GetGoals(CurrentChar, INIFile.GlobalValues)

        UpdateAll()
    End Sub

    'Copy goals to current button click event
    Private Sub GoalToCurrentButtonExpTab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GoalToCurrentButtonExpTab.Click
        CopyGoalToCurrent(CurrentChar, INIFile.GlobalValues)
        UpdateAll()
    End Sub

    'Does the work for the Tinkerer tab
    'Question: would it be better to use a single routine to fill the work for BOTH sets of calculations?
    Private Sub CalculateTinkers()

        Dim base As Integer
        Dim diff As Integer
        Dim imbue As Boolean
        Dim i As Integer
        Dim j As Integer
        Dim imbuebase As Boolean
        Dim salv As Integer
        Dim work As Double
        Dim salvWork As Double
        Dim tmp As Integer
        Dim percent As Double
        'Get values
        Try
            'Work
            work = CDbl(ItemWorkBoxTinkerTab.Text)
            'base skill
            base = CInt(BaseSkillBoxTinkerTab.Text)
            'brillinace
            imbuebase = BrillianceCheckTinkerTab.Checked
            ' Brilliance adds a flat 25 to the base skill before any column offsets are applied.
            If imbuebase Then
                base = base + 25
            End If
        Catch exc As Exception
            'If illegal values, then quit
            Exit Sub
        End Try

        ' Each of the ten rows passes i + 1 to GetWorkNeeded, so the calculation sees rows
        ' numbered from 1. A row whose combo shows "None" (0) or has no selection (-1) only clears
        ' its difficulty and hides its cells.
        For i = 0 To 9
            salv = SalvNeededTypeArray(i).SelectedIndex
            'Figure numbers first
            If salv = 0 Or salv = -1 Then 'None or no selection
                SalvNeededDiffArray(i).Text = "0"
                For j = 0 To 19
                    SalvNeededWorkArray(i, j).Visible = False
                Next j
            Else
                ' Combo index 0 is the "None" entry added by LoadSalvageComboBox, so salvage
                ' entries sit one place lower in Salvage(). Selecting the first real salvage gives
                ' salv = 1 and reads Salvage(0).
                diff = INIFile.GlobalValues.Salvage(salv - 1).Diff
                imbue = INIFile.GlobalValues.Salvage(salv - 1).Imbue
                SalvNeededDiffArray(i).Text = CStr(diff)
                For j = 0 To 19
                    ' The twenty columns form five groups of four, and each group adds 125 to the
                    ' base skill. Example: base 300 with Brilliance gives 325, so column 9 uses
                    ' 325 + 250 = 575.
                    Select Case j
                        Case 0 To 3
                            tmp = base
                        Case 4 To 7
                            tmp = base + 125
                        Case 8 To 11
                            tmp = base + 250
                        Case 12 To 15
                            tmp = base + 375
                        Case Else
                            tmp = base + 500
                    End Select
                    ' Within a group, the position picks the target success of 90, 95, 99 or 99.9
                    ' percent and its colour. Column 9 has j Mod 4 = 1, so it asks for 95 percent
                    ' and is painted yellow.
                    Select Case j Mod 4
                        Case 0
                            salvWork = GetWorkNeeded(work, i + 1, diff, imbue, tmp, 90)
                            SalvNeededWorkArray(i, j).BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                        Case 1
                            salvWork = GetWorkNeeded(work, i + 1, diff, imbue, tmp, 95)
                            SalvNeededWorkArray(i, j).BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
                        Case 2
                            salvWork = GetWorkNeeded(work, i + 1, diff, imbue, tmp, 99)
                            SalvNeededWorkArray(i, j).BackColor = System.Drawing.Color.LightBlue
                        Case 3
                            salvWork = GetWorkNeeded(work, i + 1, diff, imbue, tmp, 99.9)
                            SalvNeededWorkArray(i, j).BackColor = System.Drawing.Color.LightGreen
                    End Select
                    SalvNeededWorkArray(i, j).Text = CStr(Round(salvWork, 2))
                    ' Black overrides the target colour when the work needed is above 10, the same
                    ' upper limit the item work box accepts.
                    If salvWork > 10 Then
                        SalvNeededWorkArray(i, j).BackColor = System.Drawing.Color.Black
                    End If
                    SalvNeededWorkArray(i, j).Visible = True
                Next j
            End If

        Next i

        For i = 0 To 9 '"Percentage" part
            salv = SalvPercentTypeArray(i).SelectedIndex
            If salv = 0 Or salv = -1 Then 'None or none selected
                SalvPercentDiffArray(i).Text = "0"
                For j = 0 To 4
                    SalvPercentChanceArray(i, j).Visible = False
                Next j
            Else
                'Get values actual values.  First original salvage item index, then other stats
                diff = INIFile.GlobalValues.Salvage(salv - 1).Diff
                imbue = INIFile.GlobalValues.Salvage(salv - 1).Imbue
                'work needed (bundled together)
                salvWork = CDbl(SalvPercentWorkArray(i).Text)
                SalvPercentDiffArray(i).Text = CStr(diff)
                ' The five columns use the same base, +125, +250, +375 and +500 steps as the five
                ' groups of the work-needed table.
                For j = 0 To 4
                    'base talent stat
                    Select Case j
                        Case 0
                            tmp = base
                        Case 1
                            tmp = base + 125
                        Case 2
                            tmp = base + 250
                        Case 3
                            tmp = base + 375
                        Case Else
                            tmp = base + 500
                    End Select
                    'base percentage
                    percent = GetPercentWork(work, i + 1, diff, imbue, tmp, salvWork)
                    'Change UI stuff
                    SalvPercentChanceArray(i, j).Text = CStr(Round(percent * 100, 2)) & "%"
                    'Colors!
                    Select Case percent
                        ' Cases are tested in order, so each band covers values above the previous
                        ' limit up to its own. 0.9876 falls in the <= 0.99 band and is painted
                        ' yellow.
                        Case Is <= 0.95
                            SalvPercentChanceArray(i, j).BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                        Case Is <= 0.99
                            SalvPercentChanceArray(i, j).BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
                        Case Is <= 0.999
                            SalvPercentChanceArray(i, j).BackColor = System.Drawing.Color.LightBlue
                        Case Else
                            SalvPercentChanceArray(i, j).BackColor = System.Drawing.Color.LightGreen
                    End Select
                    SalvPercentChanceArray(i, j).Visible = True
                Next j
            End If
        Next i
    End Sub

    'Validating handler, used on tinkerer tab for item work box
    Private Sub ItemWorkBoxTinkerTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ItemWorkBoxTinkerTab.Validating
        'If invalid, reset and display base value, default 8
        If Not (CheckValidDecimal(ItemWorkBoxTinkerTab.Text, 1, 10, True)) Then
            ' Text that is not a number from 1 to 10 is replaced with 8, and the tables are
            ' recalculated either way.
            ItemWorkBoxTinkerTab.Text = "8"
        End If
        CalculateTinkers()
    End Sub

    'Validating handler, used on tinkerer tab for base skill
    Private Sub BaseSkillBoxTinkerTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles BaseSkillBoxTinkerTab.Validating
        'If invalid, reset and display its [previous] value from the ini file
        If Not (CheckValidInteger(BaseSkillBoxTinkerTab.Text, 0, 700, True)) Then
            ' Invalid text falls back to the last stored base skill. A valid entry is then stored,
            ' so it becomes the next fallback.
            BaseSkillBoxTinkerTab.Text = CStr(INIFile.BaseSkill)
        End If
        INIFile.BaseSkill = CInt(BaseSkillBoxTinkerTab.Text)
        CalculateTinkers()
    End Sub

    'CheckChange Event handler for the Brilliance Check Box
    Private Sub BrillianceCheckTinkerTab_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BrillianceCheckTinkerTab.CheckedChanged
        CalculateTinkers()
    End Sub

    'Selection event for salvage description (must clear the description and imbue visibility when nothing is selected)
    Private Sub SalvageDescriptionListBoxTinkerTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalvageDescriptionListBoxTinkerTab.SelectedIndexChanged
        ' An index of -1 means nothing is selected, and all detail fields are cleared.
        If SalvageDescriptionListBoxTinkerTab.SelectedIndex = -1 Then
            SalvageDescriptionBoxTinkerTab.Text = ""
            DiffBoxTinkerTab.Text = ""
            ImbueBoxTinkerTab.Visible = False
        Else
            ' The list box has no "None" entry, so its index maps directly onto Salvage().
            SalvageDescriptionBoxTinkerTab.Text = INIFile.GlobalValues.Salvage(SalvageDescriptionListBoxTinkerTab.SelectedIndex).Description
            DiffBoxTinkerTab.Text = CStr(INIFile.GlobalValues.Salvage(SalvageDescriptionListBoxTinkerTab.SelectedIndex).Diff)
            If INIFile.GlobalValues.Salvage(SalvageDescriptionListBoxTinkerTab.SelectedIndex).Imbue Then
                ImbueBoxTinkerTab.Visible = True
            Else
                ImbueBoxTinkerTab.Visible = False
            End If
        End If
    End Sub

    'Loads salvage names into the specified combo box
    Private Sub LoadSalvageComboBox(ByRef box As ComboBox)
        Dim i As Integer

        'clear it out (clear the list!)
        box.Items.Clear()

        'add none and each of the names, ComboBox MUST be in existence
        'already, otherwise there is nothing to add the names to . . .
        'Add the none choice at the top
        box.Items.Add("None")
        'The rest of the names
        For i = 0 To INIFile.GlobalValues.RulesValues.NSalvage - 1
            box.Items.Add(INIFile.GlobalValues.Salvage(i).Name)
        Next i
    End Sub

    'Loads salvage names into the specified List Box
    Private Sub LoadSalvageListBox(ByRef box As ListBox)
        Dim i As Integer

        'clear it out (clear the list!)
        box.Items.Clear()

        'add each of the names, list box must be in existence
        'already, otherwise there is nothing to add the names to . . .
        For i = 0 To INIFile.GlobalValues.RulesValues.NSalvage - 1
            box.Items.Add(INIFile.GlobalValues.Salvage(i).Name)
        Next i
    End Sub

    'Loads the salvage names from the ini file into the various combo boxes/list box on the tinkerer tab
    Private Sub LoadSalvageNames()
        Dim i As Integer
        ' With no salvage defined, as after Reset INI, the boxes are only emptied, because setting
        ' SelectedIndex to 0 on an empty list would throw. The list box's selection is cleared
        ' first so that its handler clears the description, and the combo boxes' text is cleared
        ' because emptying their lists leaves it. Emptying them raises no SelectedIndexChanged,
        ' so the tables are recalculated here.
        If INIFile.GlobalValues.RulesValues.NSalvage > 0 Then
            'Only load the salvage boxes with the salvage names and make it so that
            'the top (none selected) option is always attempted (avoids index -1 error)
            LoadSalvageListBox(SalvageDescriptionListBoxTinkerTab)
            SalvageDescriptionListBoxTinkerTab.SelectedIndex = 0
            For i = 0 To 9
                LoadSalvageComboBox(SalvNeededTypeArray(i))
                ' Index 0 is "None", so every row starts empty and CalculateTinkers hides its
                ' cells.
                SalvNeededTypeArray(i).SelectedIndex = 0
                LoadSalvageComboBox(SalvPercentTypeArray(i))
                SalvPercentTypeArray(i).SelectedIndex = 0
            Next i
        Else
            SalvageDescriptionListBoxTinkerTab.SelectedIndex = -1
            SalvageDescriptionListBoxTinkerTab.Items.Clear()
            For i = 0 To 9
                SalvNeededTypeArray(i).Items.Clear()
                SalvNeededTypeArray(i).Text = ""
                SalvPercentTypeArray(i).Items.Clear()
                SalvPercentTypeArray(i).Text = ""
            Next i
            CalculateTinkers()
        End If
    End Sub

End Class
