' Builds the form's control grids at run time and handles their events. Each Populate method makes
' indexed text boxes, labels, check boxes or combo boxes, places each one by arithmetic on its row
' and column, adds it to a tab page, stores it in an array field and attaches a handler where one
' is needed. The handlers read Index and Index2 from the sender to find the matching array cell
' and character record. The augmentation handler keeps each row's two boxes exclusive, limits the
' first box by level and free exp, links the first five rows to skill specialization, and then
' clears goal exp and refreshes the whole form. The Populate methods must run before any handler
' fires, because the handlers index the arrays those methods fill.
Imports System.Data.OleDb
Imports Microsoft.Win32

Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
#End Region

    'Form Control Arrays

    ' Experience Tab

    ' Character Tab

    ' Augmentations Tab

    'Salvaging Tab

#Region " Form Control Arrays "

    ''' <summary>
    ''' Column 0 of a row sets the augmentation's Num and column 1 sets its Goal. A box keeps its
    ''' raw row number, 7 to 17, in Index, while the array row is that number minus 7, so ArrayIndex
    ''' + 7 points back at CurrentChar.Augs. Example: the box with Index 9 is AugsCheckArray(2, c)
    ''' and updates Augs(9).
    ''' </summary>
    Private Sub AugsCheckArrayHandler_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AugsCheckArrayHandler.CheckedChanged
        Dim ArrayIndex As Integer = DirectCast(sender, ACCalcSharedClass.IndexedCheckBox).Index - 7
        ' Starts False and is set only when a tick is refused. Setting Checked back to False
        ' raises CheckedChanged again, and that nested call runs the unchecked branch and
        ' refreshes the form, so this outer call skips its own ClearGoalExp and UpdateAll.
        Dim NoNotification As Boolean
        Dim ArrayIndex2 As Integer = DirectCast(sender, ACCalcSharedClass.IndexedCheckBox).Index2
        Select Case ArrayIndex2
            Case 0
                If AugsCheckArray(ArrayIndex, ArrayIndex2).Checked Then
                    ' The level gate runs before the cost check, so a low-level character is
                    ' refused even if it has enough exp.
                    If CurrentChar.Level < INIFile.GlobalValues.RulesValues.AugsLevel Then
                        MsgBox("Augmentations cannot be used until level " & INIFile.GlobalValues.RulesValues.AugsLevel & ".  Please use the goal option.")
                        AugsCheckArray(ArrayIndex, ArrayIndex2).Checked = False
                        CurrentChar.Augs(ArrayIndex + 7).Num = 0
                        NoNotification = True
                    Else
                        ' Free exp and exp spent on creation skills together must cover the
                        ' augmentation's Exp. Example: ExpFree 100 plus ExpCreationSkills 50
                        ' against an Exp of 150 is accepted, and an Exp of 151 is refused.
                        If CurrentChar.ExpFree + CurrentChar.ExpCreationSkills >= CurrentChar.Augs(ArrayIndex + 7).Exp Then
                            CurrentChar.Augs(ArrayIndex + 7).Num = 1
                            ' A row can't be both owned and a goal. Unticking the goal box
                            ' re-enters this handler for column 1, which also sets Goal to 0.
                            If AugsCheckArray(ArrayIndex, 1).Checked Then
                                AugsCheckArray(ArrayIndex, 1).Checked = False
                                CurrentChar.Augs(ArrayIndex + 7).Goal = 0
                            End If
                        Else
                            MsgBox("You do not have enough free exp.  Please use the goal option.")
                            AugsCheckArray(ArrayIndex, ArrayIndex2).Checked = False
                            CurrentChar.Augs(ArrayIndex + 7).Num = 0
                            NoNotification = True
                        End If
                    End If
                Else
                    CurrentChar.Augs(ArrayIndex + 7).Num = 0
                End If
            ' Same as Case 1. Any other Index2 skips both branches but still reaches the
            ' specialization and refresh steps below.
            Case Is = 1
                If AugsCheckArray(ArrayIndex, ArrayIndex2).Checked Then
                    CurrentChar.Augs(ArrayIndex + 7).Goal = 1
                    ' Mirror of the column 0 rule: ticking the goal box clears the owned box and
                    ' its Num.
                    If AugsCheckArray(ArrayIndex, 0).Checked Then
                        AugsCheckArray(ArrayIndex, 0).Checked = False
                        CurrentChar.Augs(ArrayIndex + 7).Num = 0
                    End If
                Else
                    CurrentChar.Augs(ArrayIndex + 7).Goal = 0
                End If
        End Select
        ' Only the first five rows are tied to a skill, Skills(25) to Skills(29). Either box on
        ' those rows specializes the skill, and clearing both unspecializes it.
        If ArrayIndex < 5 And (AugsCheckArray(ArrayIndex, 0).Checked Or AugsCheckArray(ArrayIndex, 1).Checked) Then
            ' Row 0 maps to Skills(25) and row 4 maps to Skills(29). And does not short-circuit in
            ' VB, but both array reads stay in range for rows 0 to 10.
            ACCalcMethodsClass.SpecSkill(CurrentChar, ArrayIndex + 25, INIFile.GlobalValues)
        ElseIf ArrayIndex < 5 Then
            ACCalcMethodsClass.UnSpecSkill(CurrentChar, ArrayIndex + 25, False, INIFile.GlobalValues)
        End If
        ' When SpecSkill leaves the skill unspecialized, both boxes are unticked. Each untick
        ' re-enters this handler, which then takes the UnSpecSkill branch.
        If ArrayIndex < 5 And (AugsCheckArray(ArrayIndex, 0).Checked Or AugsCheckArray(ArrayIndex, 1).Checked) Then
            If CurrentChar.Skills(ArrayIndex + 25).Specd = False Then
                AugsCheckArray(ArrayIndex, 0).Checked = False
                AugsCheckArray(ArrayIndex, 1).Checked = False
            End If
        End If
        ' Goal exp is cleared before UpdateAll so the refresh doesn't show stale goal totals.
        If NoNotification = False Then
            ACCalcMethodsClass.ClearGoalExp(CurrentChar, INIFile.GlobalValues)
            UpdateAll()
        End If
    End Sub

    ''' <summary>
    ''' Any change of salvage type recalculates all tinkering figures, with no validation first.
    ''' </summary>
    Private Sub SalvNeededTypeArrayHandler_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalvNeededTypeArrayHandler.SelectedIndexChanged
        CalculateTinkers()
    End Sub

    ''' <summary>
    ''' Same as the needed-type handler, for the percent-chance rows.
    ''' </summary>
    Private Sub SalvPercentTypeArrayHandler_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalvPercentTypeArrayHandler.SelectedIndexChanged
        CalculateTinkers()
    End Sub

    ''' <summary>
    ''' When CheckValidDecimal rejects the text under the arguments 1, 10 and True, the box is reset
    ''' to 6 and e.Cancel keeps focus in it. The tinkering figures are recalculated whether the text
    ''' passed or was reset.
    ''' </summary>
    Private Sub SalvPercentWorkArrayHandler_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SalvPercentWorkArrayHandler.Validating
        Dim ArrayIndex As Integer = DirectCast(sender, ACCalcSharedClass.IndexedTextBox).Index
        If ACCalcSharedClass.CheckValidDecimal(SalvPercentWorkArray(ArrayIndex).Text, 1, 10, True) = False Then
            ' The integer is turned into the text "6" by implicit conversion.
            SalvPercentWorkArray(ArrayIndex).Text = 6
            e.Cancel = True
        End If
        CalculateTinkers()
    End Sub

#End Region

#Region " Populate Form Controls "

#Region " Experience Tab"

    ''' <summary>
    ''' Builds a 9 by 6 grid. Rows 0 to 5 go in a right-hand block starting at x 768, y 46. Rows 6
    ''' to 8 go in a left-hand block starting at x 232, y 148. Columns 0 to 3 are 40 px wide and
    ''' columns 4 and 5 are 88 px wide. All boxes share one Validating handler.
    ''' </summary>
    Public Sub PopulateExpAttrTable()
        Dim r, c As Integer
        For r = 0 To 8
            For c = 0 To 5
                Dim NextTextBox As New ACCalcSharedClass.IndexedTextBox
                NextTextBox.Index = r
                NextTextBox.Index2 = c
                ' Rows 0 to 5 can be edited only in column 0, and rows 6 to 8 in columns 0 and 1.
                If (r < 6 And c > 0) Or (r > 5 And c > 1) Then
                    NextTextBox.ReadOnly = True
                End If
                If c < 4 Then
                    NextTextBox.TextAlign = HorizontalAlignment.Center
                    NextTextBox.Size = New Size(40, 20)
                Else
                    NextTextBox.TextAlign = HorizontalAlignment.Right
                    NextTextBox.Size = New Size(88, 20)
                End If
                ' And binds tighter than Or, so this tints column 2 on every row and column 1 only
                ' on rows 0 to 5. Example: row 7 column 1 stays white and editable, and row 7
                ' column 2 is gray.
                If c = 2 Or c = 1 And r < 6 Then
                    NextTextBox.BackColor = Color.LightGray
                End If
                ' The wide columns start right after the four narrow ones: 4 * 40 = 160 px past
                ' the narrow block's x. Example: row 7, column 5 lands at x 392 + 88 = 480, y 148
                ' + 24 = 172.
                If r > 5 Then
                    If c < 4 Then
                        NextTextBox.Location = New Point(232 + (c * 40), 148 + ((r - 6) * 24))
                    Else
                        NextTextBox.Location = New Point(392 + ((c - 4) * 88), 148 + ((r - 6) * 24))
                    End If
                Else
                    If c < 4 Then
                        NextTextBox.Location = New Point(768 + (c * 40), 46 + (r * 24))
                    Else
                        NextTextBox.Location = New Point(928 + ((c - 4) * 88), 46 + (r * 24))
                    End If
                End If
                ExpTab.Controls.Add(NextTextBox)
                ExpAttrArray(r, c) = NextTextBox
                AddHandler NextTextBox.Validating, AddressOf ExpAttrArrayHandler_Validating
            Next
        Next
    End Sub

    ''' <summary>
    ''' Builds a 34 by 7 grid that starts hidden. Rows 0 to 16 go in a left half and rows 17 to 33
    ''' in a right half, both starting at y 268 with 24 px steps. Column 0 is 88 px wide, columns 1
    ''' to 4 are 40 px, and columns 5 and 6 are 88 px.
    ''' </summary>
    Public Sub PopulateExpSkillsTable()
        Dim r, c As Integer
        For r = 0 To 33
            For c = 0 To 6
                Dim NextTextBox As New ACCalcSharedClass.IndexedTextBox
                NextTextBox.Index = r
                NextTextBox.Index2 = c
                NextTextBox.Visible = False
                If c = 0 Then
                    NextTextBox.TextAlign = HorizontalAlignment.Center
                    NextTextBox.Size = New Size(88, 20)
                ElseIf c < 5 Then
                    NextTextBox.TextAlign = HorizontalAlignment.Center
                    NextTextBox.Size = New Size(40, 20)
                Else
                    NextTextBox.TextAlign = HorizontalAlignment.Right
                    NextTextBox.Size = New Size(88, 20)
                End If
                ' Only columns 1 and 2 can be edited. Their text is checked by
                ' ExpSkillsArrayHandler_Validating.
                If c = 0 Or c > 2 Then
                    NextTextBox.ReadOnly = True
                End If
                ' Example: row 20, column 3 goes to x 824 + 2 * 40 = 904, y 268 + 3 * 24 = 340.
                If r > 16 Then
                    If c = 0 Then
                        NextTextBox.Location = New Point(736, 268 + ((r - 17) * 24))
                    ElseIf c < 5 Then
                        NextTextBox.Location = New Point(824 + ((c - 1) * 40), 268 + ((r - 17) * 24))
                    Else
                        NextTextBox.Location = New Point(984 + ((c - 5) * 88), 268 + ((r - 17) * 24))
                    End If
                Else
                    If c = 0 Then
                        NextTextBox.Location = New Point(144, 268 + (r * 24))
                    ElseIf c < 5 Then
                        NextTextBox.Location = New Point(232 + ((c - 1) * 40), 268 + (r * 24))
                    Else
                        NextTextBox.Location = New Point(392 + ((c - 5) * 88), 268 + (r * 24))
                    End If
                End If
                ExpTab.Controls.Add(NextTextBox)
                ExpSkillsArray(r, c) = NextTextBox
                AddHandler NextTextBox.Validating, AddressOf ExpSkillsArrayHandler_Validating
            Next
        Next
    End Sub

    ''' <summary>
    ''' One hidden label per skill row. Each label uses the same split at row 17 and the same y as
    ''' the skills grid, so it lines up beside its row, at x 10 on the left or x 605 on the right.
    ''' </summary>
    Public Sub PopulateExpSkillsLabelTable()
        Dim r As Integer
        For r = 0 To 33
            Dim NextLabel As New ACCalcSharedClass.IndexedLabel
            NextLabel.Index = r
            NextLabel.TextAlign = ContentAlignment.TopLeft
            NextLabel.Size = New Size(110, 16)
            NextLabel.Visible = False
            If r > 16 Then
                NextLabel.Location = New Point(605, 268 + ((r - 17) * 24))
            Else
                NextLabel.Location = New Point(10, 268 + (r * 24))
            End If
            ExpTab.Controls.Add(NextLabel)
            ExpSkillsLabelArray(r) = NextLabel
        Next
    End Sub

#End Region

#Region " Character Tab "

    ''' <summary>
    ''' Builds a 9 by 2 grid. Rows 0 to 5 start at x 154, y 368, and only column 0 can be edited.
    ''' Rows 6 to 8 start at x 189, y 608, and are all read-only. Every box still gets the
    ''' Validating handler.
    ''' </summary>
    Public Sub PopulateCharAttrTable()
        Dim r, c As Integer
        For r = 0 To 8
            For c = 0 To 1
                Dim NextTextBox As New ACCalcSharedClass.IndexedTextBox
                NextTextBox.Index = r
                NextTextBox.Index2 = c
                NextTextBox.TextAlign = HorizontalAlignment.Center
                NextTextBox.Size = New Size(40, 20)
                If r > 5 Then
                    NextTextBox.ReadOnly = True
                    NextTextBox.Location = New Point(189 + (c * 40), 608 + ((r - 6) * 24))
                Else
                    NextTextBox.Location = New Point(154 + (c * 40), 368 + (r * 24))
                    If c = 1 Then
                        NextTextBox.ReadOnly = True
                    End If
                End If
                CharTab.Controls.Add(NextTextBox)
                CharAttrArray(r, c) = NextTextBox
                AddHandler NextTextBox.Validating, AddressOf CharAttrArrayHandler_Validating
            Next
        Next
    End Sub

    ''' <summary>
    ''' Builds a 36 by 5 read-only display grid with no handlers. Its rows fall into six groups.
    ''' Rows 0 to 5, 6 to 13 and 14 to 17 go in a left column at x 533, and rows 18 to 23, 24 to 32
    ''' and 33 to 35 go in a right column at x 973. Within each column the groups start at y 120,
    ''' 328 and 608.
    ''' </summary>
    Public Sub PopulateCharSkillsTable()
        Dim r, c As Integer
        For r = 0 To 35
            For c = 0 To 4
                Dim NextTextBox As New ACCalcSharedClass.IndexedTextBox
                NextTextBox.Index = r
                NextTextBox.Index2 = c
                NextTextBox.Visible = True
                NextTextBox.TextAlign = HorizontalAlignment.Center
                NextTextBox.Size = New Size(30, 20)
                NextTextBox.ReadOnly = True
                Select Case r
                    Case Is < 6
                        NextTextBox.Location = New Point(533 + (c * 30), 120 + (r * 24))
                    Case Is < 14
                        NextTextBox.Location = New Point(533 + (c * 30), 328 + ((r - 6) * 24))
                    Case Is < 18
                        NextTextBox.Location = New Point(533 + (c * 30), 608 + ((r - 14) * 24))
                    Case Is < 24
                        NextTextBox.Location = New Point(973 + (c * 30), 120 + ((r - 18) * 24))
                    ' Example: row 25 falls in this case and lands at y 328 + 1 * 24 = 352, with x
                    ' 973 + c * 30.
                    Case Is < 33
                        NextTextBox.Location = New Point(973 + (c * 30), 328 + ((r - 24) * 24))
                    Case Else
                        NextTextBox.Location = New Point(973 + (c * 30), 608 + ((r - 33) * 24))
                End Select
                CharTab.Controls.Add(NextTextBox)
                CharSkillsArray(r, c) = NextTextBox
            Next
        Next
    End Sub

    ''' <summary>
    ''' Uses the same six row groups as the skills grid, with two check boxes per row 30 px apart.
    ''' They sit at x 692 or x 1132, just past the five 30 px text boxes, and are wired to
    ''' CharSkillsCheckArrayHandler_CheckedChanged.
    ''' </summary>
    Public Sub PopulateCharSkillsCheckTable()
        Dim r, c As Integer
        For r = 0 To 35
            For c = 0 To 1
                Dim NextCheckBox As New ACCalcSharedClass.IndexedCheckBox
                NextCheckBox.Index = r
                NextCheckBox.Index2 = c
                NextCheckBox.Visible = True
                NextCheckBox.Size = New Size(16, 16)
                Select Case r
                    Case Is < 6
                        NextCheckBox.Location = New Point(692 + (c * 30), 120 + (r * 24))
                    Case Is < 14
                        NextCheckBox.Location = New Point(692 + (c * 30), 328 + ((r - 6) * 24))
                    Case Is < 18
                        NextCheckBox.Location = New Point(692 + (c * 30), 608 + ((r - 14) * 24))
                    Case Is < 24
                        NextCheckBox.Location = New Point(1132 + (c * 30), 120 + ((r - 18) * 24))
                    Case Is < 33
                        NextCheckBox.Location = New Point(1132 + (c * 30), 328 + ((r - 24) * 24))
                    Case Else
                        NextCheckBox.Location = New Point(1132 + (c * 30), 608 + ((r - 33) * 24))
                End Select
                CharTab.Controls.Add(NextCheckBox)
                CharSkillsCheckArray(r, c) = NextCheckBox
                AddHandler NextCheckBox.CheckedChanged, AddressOf CharSkillsCheckArrayHandler_CheckedChanged
            Next
        Next
    End Sub

#End Region

#Region " Augmentation Tab "

    ''' <summary>
    ''' Builds a 7 by 2 grid of editable boxes, 67 px wide and starting at x 555, y 48. Each box is
    ''' checked by AugsBoxArrayHandler_Validating.
    ''' </summary>
    Public Sub PopulateAugsBoxTable()
        Dim r, c As Integer
        For r = 0 To 6
            For c = 0 To 1
                Dim NextTextBox As New ACCalcSharedClass.IndexedTextBox
                NextTextBox.Index = r
                NextTextBox.Index2 = c
                NextTextBox.Visible = True
                NextTextBox.TextAlign = HorizontalAlignment.Center
                NextTextBox.Size = New Size(67, 24)
                NextTextBox.Location = New Point(555 + (c * 67), 48 + (r * 24))
                AugsTab.Controls.Add(NextTextBox)
                AugsBoxArray(r, c) = NextTextBox
                AddHandler NextTextBox.Validating, AddressOf AugsBoxArrayHandler_Validating
            Next
        Next
    End Sub

    ''' <summary>
    ''' The loop runs over rows 7 to 17, so there are 11 rows. Index stores the raw number, but the
    ''' array and the y position use r - 7. This offset is why AugsCheckArrayHandler_CheckedChanged
    ''' subtracts 7 from Index and adds it back for CurrentChar.Augs.
    ''' </summary>
    Public Sub PopulateAugsCheckTable()
        Dim r, c As Integer
        For r = 7 To 17
            For c = 0 To 1
                Dim NextCheckBox As New ACCalcSharedClass.IndexedCheckBox
                NextCheckBox.Index = r
                NextCheckBox.Index2 = c
                NextCheckBox.Visible = True
                NextCheckBox.Size = New Size(16, 16)
                NextCheckBox.Location = New Point(520 + (c * 67), 276 + ((r - 7) * 24))
                AugsTab.Controls.Add(NextCheckBox)
                AugsCheckArray(r - 7, c) = NextCheckBox
                AddHandler NextCheckBox.CheckedChanged, AddressOf AugsCheckArrayHandler_CheckedChanged
            Next
        Next
    End Sub

#End Region

#Region " Tinker Tab "

    ''' <summary>
    ''' Builds five single-column arrays of 10 rows each. The needed-salvage rows start at y 200 and
    ''' the percent rows start at y 496. The type combo boxes recalculate on selection change, the
    ''' difference boxes are read-only, and the work boxes are editable and checked on Validating.
    ''' </summary>
    Public Sub PopulateSalvageTypeDiffWorkTables()
        Dim r As Integer
        For r = 0 To 9
            Dim NextSalvNeededTypeComboBox As New ACCalcSharedClass.IndexedComboBox
            NextSalvNeededTypeComboBox.Index = r
            NextSalvNeededTypeComboBox.Visible = True
            NextSalvNeededTypeComboBox.Size = New Size(136, 24)
            NextSalvNeededTypeComboBox.Location = New Point(56, 200 + (r * 24))
            TinkerTab.Controls.Add(NextSalvNeededTypeComboBox)
            SalvNeededTypeArray(r) = NextSalvNeededTypeComboBox
            AddHandler NextSalvNeededTypeComboBox.SelectedIndexChanged, AddressOf SalvNeededTypeArrayHandler_SelectedIndexChanged
        Next
        For r = 0 To 9
            Dim NextSalvPercentTypeComboBox As New ACCalcSharedClass.IndexedComboBox
            NextSalvPercentTypeComboBox.Index = r
            NextSalvPercentTypeComboBox.Visible = True
            NextSalvPercentTypeComboBox.Size = New Size(136, 24)
            NextSalvPercentTypeComboBox.Location = New Point(56, 496 + (r * 24))
            TinkerTab.Controls.Add(NextSalvPercentTypeComboBox)
            SalvPercentTypeArray(r) = NextSalvPercentTypeComboBox
            AddHandler NextSalvPercentTypeComboBox.SelectedIndexChanged, AddressOf SalvPercentTypeArrayHandler_SelectedIndexChanged
        Next
        For r = 0 To 9
            Dim NextSalvNeededDiffTextBox As New ACCalcSharedClass.IndexedTextBox
            NextSalvNeededDiffTextBox.Index = r
            NextSalvNeededDiffTextBox.Visible = True
            NextSalvNeededDiffTextBox.Size = New Size(32, 24)
            NextSalvNeededDiffTextBox.ReadOnly = True
            NextSalvNeededDiffTextBox.TextAlign = HorizontalAlignment.Center
            NextSalvNeededDiffTextBox.Location = New Point(192, 200 + (r * 24))
            TinkerTab.Controls.Add(NextSalvNeededDiffTextBox)
            SalvNeededDiffArray(r) = NextSalvNeededDiffTextBox
        Next
        For r = 0 To 9
            Dim NextSalvPercentDiffTextBox As New ACCalcSharedClass.IndexedTextBox
            NextSalvPercentDiffTextBox.Index = r
            NextSalvPercentDiffTextBox.Visible = True
            NextSalvPercentDiffTextBox.Size = New Size(32, 24)
            NextSalvPercentDiffTextBox.ReadOnly = True
            NextSalvPercentDiffTextBox.TextAlign = HorizontalAlignment.Center
            NextSalvPercentDiffTextBox.Location = New Point(192, 496 + (r * 24))
            TinkerTab.Controls.Add(NextSalvPercentDiffTextBox)
            SalvPercentDiffArray(r) = NextSalvPercentDiffTextBox
        Next
        For r = 0 To 9
            Dim NextSalvPercentWorkTextBox As New ACCalcSharedClass.IndexedTextBox
            NextSalvPercentWorkTextBox.Index = r
            NextSalvPercentWorkTextBox.Visible = True
            NextSalvPercentWorkTextBox.Size = New Size(48, 24)
            NextSalvPercentWorkTextBox.TextAlign = HorizontalAlignment.Center
            ' The integer is turned into the text "0" by implicit conversion.
            NextSalvPercentWorkTextBox.Text = 0
            NextSalvPercentWorkTextBox.Location = New Point(232, 496 + (r * 24))
            TinkerTab.Controls.Add(NextSalvPercentWorkTextBox)
            SalvPercentWorkArray(r) = NextSalvPercentWorkTextBox
            AddHandler NextSalvPercentWorkTextBox.Validating, AddressOf SalvPercentWorkArrayHandler_Validating
        Next
    End Sub

    ''' <summary>
    ''' Builds a 10 by 20 read-only grid in five groups of four 40 px columns. The groups start at x
    ''' 228, 404, 580, 756 and 932, which is 176 px apart: the 160 px of a group plus a 16 px gap.
    ''' Example: column 9 is in group 8 to 11 and lands at x 580 + 40 = 620.
    ''' </summary>
    Public Sub PopulateSalvageWorkTable()
        Dim r, c As Integer
        For r = 0 To 9
            For c = 0 To 19
                Dim NextTextBox As New ACCalcSharedClass.IndexedTextBox
                NextTextBox.Index = r
                NextTextBox.Index2 = c
                NextTextBox.Visible = True
                NextTextBox.Size = New Size(40, 24)
                NextTextBox.ReadOnly = True
                NextTextBox.TextAlign = HorizontalAlignment.Center
                Select Case c
                    Case 0 To 3
                        NextTextBox.Location = New Point(228 + (c * 40), 200 + (r * 24))
                    Case 4 To 7
                        NextTextBox.Location = New Point(404 + ((c - 4) * 40), 200 + (r * 24))
                    Case 8 To 11
                        NextTextBox.Location = New Point(580 + ((c - 8) * 40), 200 + (r * 24))
                    Case 12 To 15
                        NextTextBox.Location = New Point(756 + ((c - 12) * 40), 200 + (r * 24))
                    Case 16 To 19
                        NextTextBox.Location = New Point(932 + ((c - 16) * 40), 200 + (r * 24))
                End Select
                ' For c of 0 or more this equals c Mod 4, so each group repeats the same four
                ' colours in order: light red, light yellow, light blue, light green. Example:
                ' column 9 gives 1, so it is the light yellow box of its group.
                Select Case ((c + 4) Mod 4)
                    Case 0
                        NextTextBox.BackColor = Color.FromArgb(255, 128, 128)
                    Case 1
                        NextTextBox.BackColor = Color.FromArgb(255, 255, 128)
                    Case 2
                        NextTextBox.BackColor = Color.LightBlue
                    Case 3
                        NextTextBox.BackColor = Color.LightGreen
                End Select
                TinkerTab.Controls.Add(NextTextBox)
                SalvNeededWorkArray(r, c) = NextTextBox
            Next
        Next
    End Sub

    ''' <summary>
    ''' Builds a 10 by 5 read-only grid of 64 px boxes, placed 80 px apart from x 296. The rows
    ''' start at y 496 so they line up with the percent-type rows built by
    ''' PopulateSalvageTypeDiffWorkTables.
    ''' </summary>
    Public Sub PopulateSalvagePercentTable()
        Dim r, c As Integer
        For r = 0 To 9
            For c = 0 To 4
                Dim NextTextBox As New ACCalcSharedClass.IndexedTextBox
                NextTextBox.Index = r
                NextTextBox.Index2 = c
                NextTextBox.Visible = True
                NextTextBox.Size = New Size(64, 24)
                NextTextBox.ReadOnly = True
                NextTextBox.TextAlign = HorizontalAlignment.Center
                NextTextBox.Location = New Point(296 + (c * 80), 496 + (r * 24))
                TinkerTab.Controls.Add(NextTextBox)
                SalvPercentChanceArray(r, c) = NextTextBox
            Next
        Next
    End Sub

#End Region

#End Region

End Class
