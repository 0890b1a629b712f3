' Wires the main form's file menu and character list buttons to a character set held in memory,
' and redraws every field on the form from the character being edited. The form keeps the set
' being edited in CurrentCharSet and the character being edited in CurrentChar. OriginalChar holds
' a clone of CurrentChar taken when it was last loaded, created or stored, and comparing the two
' is how unsaved character edits are found. CharSetChanged records unsaved changes to the set
' itself, and the Index of each character ties it to its position in CurrentCharSet.Chars, with -1
' meaning not in the set. Every action that changes the set or the current character ends by
' calling UpdateAll or LoadCharLists, so both tabs' lists and fields stay in step.
Option Explicit On

Imports System.IO
Imports System.ComponentModel


Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form


#Region "Main Menu"
    '#####################################################################
    '##-----------------Handles the Main Menu Items-----------------------
    '#####################################################################
    Private Sub OpenMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenMenuItem.Click
        ' The two unsaved-change checks are independent, so both confirmations may appear in turn,
        ' and cancelling either one leaves the open set and character untouched.
        If ACCalcSharedClass.CompareObjectSame(CurrentChar, OriginalChar) = False Then
            If MsgBox("The character has been changed. Continue?", MsgBoxStyle.OkCancel, Nothing) = MsgBoxResult.Ok Then
                If CharSetChanged Then
                    If MsgBox("The character set has been changed. Continue?", MsgBoxStyle.OkCancel, Nothing) = MsgBoxResult.Ok Then
                        OpenCharSetFile()
                    End If
                Else
                    OpenCharSetFile()
                End If
            End If
        Else
            If CharSetChanged Then
                If MsgBox("The character set has been changed. Continue?", MsgBoxStyle.OkCancel, Nothing) = MsgBoxResult.Ok Then
                    OpenCharSetFile()
                End If
            Else
                OpenCharSetFile()
            End If
        End If
    End Sub
    Private Sub SaveMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveMenuItem.Click
        ' A set with no characters is refused outright, so a saved file always holds at least one
        ' character.
        If CurrentCharSet.NChars > 0 Then
            If ACCalcSharedClass.CompareObjectSame(CurrentChar, OriginalChar) = False Then
                ' The set holds clones stored by the save character button, so edits still pending
                ' in CurrentChar are not part of what gets written.
                If MsgBox("The character has been changed. If you do not save the character first the changes made will be ignored in the saved set. Continue?", MsgBoxStyle.OkCancel, Nothing) = MsgBoxResult.Ok Then
                    ' An empty Name means the set has never been saved or opened, so there is no
                    ' path yet and the dialog must ask for one.
                    If CurrentCharSet.Name = "" Then
                        SaveCharSetFile(True)
                    Else
                        SaveCharSetFile(False)
                    End If
                End If
            Else
                If CurrentCharSet.Name = "" Then
                    SaveCharSetFile(True)
                Else
                    SaveCharSetFile(False)
                End If
            End If
        Else
            MsgBox("This character set is empty.  Please save a character before saving the set.")
        End If

    End Sub
    Private Sub SaveAsMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveAsMenuItem.Click
        ' Save As always asks for a name, but it applies the same empty-set and pending-edit
        ' checks as Save.
        If CurrentCharSet.NChars > 0 Then
            If ACCalcSharedClass.CompareObjectSame(CurrentChar, OriginalChar) = False Then
                If MsgBox("The character has been changed. If you do not save the character first the changes made will be ignored in the saved set. Continue?", MsgBoxStyle.OkCancel, Nothing) = MsgBoxResult.Ok Then
                    SaveCharSetFile(True)
                End If
            Else
                SaveCharSetFile(True)
            End If
        Else
            MsgBox("This character set is empty.  Please save a character before saving the set.")
        End If
    End Sub
    ''' <summary>
    ''' When getName is False, CurrentCharSet.Name is used as the full target path, so it must
    ''' already hold a path set by an earlier dialog or open. The file format follows the XML menu
    ''' check at the moment of saving.
    ''' </summary>
    Private Sub SaveCharSetFile(ByVal getName As Boolean)
        Dim SaveDialog As New SaveFileDialog
        If getName = False Then
            If UseXMLMenutItem.Checked Then
                ACCalcXMLFileClass.XMLSaveACCalcCharSetFile(CurrentCharSet.Name, CurrentCharSet)
            Else
                ACCalcSharedClass.SaveObjectFile(CurrentCharSet.Name, CurrentCharSet)
            End If
            MsgBox("The Character Set file: " & ACCalcSharedClass.GetFileName(CurrentCharSet.Name) & " has been saved.")
            ' The set is only marked clean after a save has run, so cancelling the dialog below
            ' leaves CharSetChanged as it was.
            CharSetChanged = False
        Else
            SaveDialog.OverwritePrompt = True
            SaveDialog.CheckPathExists = True
            SaveDialog.AddExtension = True
            SaveDialog.DefaultExt = ".cs"
            ' Offers the current name, or an empty box for a set that was never saved.
            SaveDialog.FileName = CurrentCharSet.Name
            SaveDialog.InitialDirectory = INIFile.DefaultPath
            SaveDialog.Filter = "Character Set Files (*.cs)|*.cs"
            SaveDialog.ValidateNames = True

            If SaveDialog.ShowDialog() = DialogResult.OK Then
                ' Name is updated before writing, so the set records its own path, and later plain
                ' saves and the form title use it.
                CurrentCharSet.Name = SaveDialog.FileName
                If UseXMLMenutItem.Checked Then
                    ACCalcXMLFileClass.XMLSaveACCalcCharSetFile(SaveDialog.FileName, CurrentCharSet)
                Else
                    ACCalcSharedClass.SaveObjectFile(SaveDialog.FileName, CurrentCharSet)
                End If
                ' Remembers the chosen folder as the starting folder for the next open or save
                ' dialog.
                INIFile.DefaultPath = ACCalcSharedClass.GetPath(SaveDialog.FileName)
                MsgBox("The Character Set file: " & ACCalcSharedClass.GetFileName(CurrentCharSet.Name) & " has been saved.")
                CharSetChanged = False

            End If
        End If
        SaveDialog.Dispose()
    End Sub
    ''' <summary>
    ''' Loads a set chosen by the user and makes its first character current, or starts a blank
    ''' character when the loaded set is empty. Any failure while loading or displaying is reported
    ''' as an invalid file.
    ''' </summary>
    Private Sub OpenCharSetFile()
        Dim fileName As String
        Dim resultOkay As Boolean
        Dim OpenDialog As New OpenFileDialog

        OpenDialog.CheckFileExists = True
        OpenDialog.CheckPathExists = True
        OpenDialog.AddExtension = True
        OpenDialog.DefaultExt = ".cs"
        ' Only the file name part of the current set's path is offered; the folder comes from the
        ' remembered default path.
        OpenDialog.FileName = ACCalcSharedClass.GetFileName(CurrentCharSet.Name)
        OpenDialog.InitialDirectory = INIFile.DefaultPath
        OpenDialog.Filter = "Character Set Files (*.cs)|*.cs"
        OpenDialog.ValidateNames = True

        If OpenDialog.ShowDialog() = DialogResult.OK Then

            fileName = OpenDialog.FileName

            Try
                If UseXMLMenutItem.Checked Then
                    ' The XML loader fills the existing CurrentCharSet object passed in, while the
                    ' binary branch replaces CurrentCharSet with a newly deserialized object.
                    ACCalcXMLFileClass.XMLLoadACCalcCharSetFile(fileName, CurrentCharSet)
                Else
                    CurrentCharSet = CType(ACCalcSharedClass.LoadObjectFile(fileName), ACCalcCharSetClass)
                End If
                If CurrentCharSet.NChars > 0 Then
                    ' The first character is cloned, so editing it does not change the loaded set
                    ' until it is saved back with the save character button.
                    CurrentChar = CType(ACCalcSharedClass.CloneObject(CurrentCharSet.Chars(0)), ACCalcCharClass)
                    ' Selecting entry 0 in both lists matches the character just made current.
                    LoadCharLists(0)
                    OriginalChar = CType(ACCalcSharedClass.CloneObject(CurrentChar), ACCalcCharClass)
                Else
                    StartNewChar()
                End If

                UpdateAll()

                ' A freshly loaded set has no unsaved changes, even though the calls above rebuilt
                ' the lists and fields.
                CharSetChanged = False

                MsgBox("The Character Set file: " & ACCalcSharedClass.GetFileName(fileName) & " has been loaded.")

            Catch
                MsgBox("The file: " & ACCalcSharedClass.GetFileName(fileName) & " is not a valid Character Set file.")
            Finally

            End Try
        End If

        OpenDialog.Dispose()
    End Sub
    Private Sub UseXMLMenutItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseXMLMenutItem.Click
        ' Toggles the check by hand and stores the choice in the settings. It only affects later
        ' opens and saves and does not convert a file already on disk.
        UseXMLMenutItem.Checked = Not UseXMLMenutItem.Checked
        INIFile.UseXML = UseXMLMenutItem.Checked
    End Sub
    Private Sub AboutMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutMenuItem.Click
        ' Shown modally, so the main form waits until the dialog closes and it is disposed.
        Dim ACCalcAboutForm As New ACCalcAboutForm
        ACCalcAboutForm.ShowDialog()
        ACCalcAboutForm.Dispose()
    End Sub
#End Region

#Region "Character List"
    '#####################################################################
    '##-------Handles the character list buttons of both tabs-------------
    '#####################################################################
    Private Sub NewMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewMenuItem.Click
        ' Checks pending character edits first, then pending set changes, so the user can cancel
        ' at either step before the set is replaced.
        If CharChangesAccepted() Then
            If Not CharSetChanged OrElse MsgBox("The character set has been changed. Continue?", MsgBoxStyle.OkCancel, Nothing) = MsgBoxResult.Ok Then
                CurrentCharSet = New ACCalcCharSetClass
                ' A new set starts with an empty Name and no characters, so the next Save will ask
                ' for a file name.
                CharSetChanged = False
                StartNewChar()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Both tabs' New buttons share this handler. Only the current character is replaced; the set
    ''' is left as it is.
    ''' </summary>
    Private Sub NewCharButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewButtonCharTab.Click, NewButtonExpTab.Click
        If CharChangesAccepted() Then
            StartNewChar()
        End If
    End Sub
    Private Sub SaveCharButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButtonCharTab.Click, SaveButtonExpTab.Click
        ' A character that is not in the set yet goes at the end and keeps that position as Index.
        If CurrentChar.Index = -1 Then
            ' Example: with 3 characters stored, the new one gets Index 3, NChars becomes 4, and
            ' the array is resized to upper bound 3 with the existing entries kept.
            CurrentChar.Index = CurrentCharSet.NChars
            CurrentCharSet.NChars += 1
            ReDim Preserve CurrentCharSet.Chars(CurrentCharSet.NChars - 1)
        End If
        ' Stores a clone, so later edits to CurrentChar stay out of the set until this button is
        ' used again.
        CurrentCharSet.Chars(CurrentChar.Index) = CType(ACCalcSharedClass.CloneObject(CurrentChar), ACCalcCharClass)
        CharSetChanged = True
        ' Resetting the reference copy marks the current character as saved, so later checks stop
        ' warning about it.
        OriginalChar = CType(ACCalcSharedClass.CloneObject(CurrentChar), ACCalcCharClass)
        ' Rebuilds both lists so a new or renamed entry shows and stays selected.
        LoadCharLists(CurrentChar.Index)
    End Sub
    Private Sub LoadCharButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadButtonCharTab.Click, LoadButtonExpTab.Click
        Dim i As Integer = SelectedCharIndex(sender)
        ' Nothing happens when no list entry is selected, which is signalled by -1. The
        ' confirmation only appears when a character is actually selected.
        If i <> -1 AndAlso CharChangesAccepted() Then
            CurrentChar = CType(ACCalcSharedClass.CloneObject(CurrentCharSet.Chars(i)), ACCalcCharClass)
            UpdateAll()
            ' Taken after UpdateAll, so the recomputed values are part of the reference copy and a
            ' freshly loaded character does not count as edited.
            OriginalChar = CType(ACCalcSharedClass.CloneObject(CurrentChar), ACCalcCharClass)
            LoadCharLists(i)
        End If
    End Sub
    ''' <summary>
    ''' Removes the selected stored character and keeps CurrentChar's Index pointing at its own
    ''' stored copy. CurrentChar itself is kept, so the user can still save it again as a new entry.
    ''' </summary>
    Private Sub DeleteCharButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteButtonCharTab.Click, DeleteButtonExpTab.Click
        Dim i As Integer = SelectedCharIndex(sender)
        Dim j As Integer
        If i <> -1 Then
            ' Shifts the later entries down one place and renumbers them. Example: with 4
            ' characters and i = 1, entries 2 and 3 move to 1 and 2, NChars becomes 3 and the
            ' array upper bound becomes 2. When the last remaining character is deleted, the array
            ' is resized to upper bound -1, which leaves it empty.
            For j = i To CurrentCharSet.NChars - 2
                CurrentCharSet.Chars(j) = CurrentCharSet.Chars(j + 1)
                CurrentCharSet.Chars(j).Index = j
            Next
            CurrentCharSet.NChars -= 1
            ReDim Preserve CurrentCharSet.Chars(CurrentCharSet.NChars - 1)
            ' The current character follows its stored copy, and is no longer in the set when that copy is deleted.
            If CurrentChar.Index = i Then
                CurrentChar.Index = -1
            ElseIf CurrentChar.Index > i Then
                CurrentChar.Index -= 1
            End If
            ' Mirrors the renumbering into the reference copy, so the two copies compared by
            ' CharChangesAccepted still agree on position.
            OriginalChar.Index = CurrentChar.Index
            CharSetChanged = True
            ' Clears the selection in both lists, since the deleted entry no longer exists.
            LoadCharLists(-1)
        End If
    End Sub
    Private Sub UpCharButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpButtonCharTab.Click, UpButtonExpTab.Click
        Dim i As Integer = SelectedCharIndex(sender)
        ' Testing i > 0 also rejects -1 when nothing is selected, and it stops the first entry
        ' from moving up.
        If i > 0 Then
            SwapChars(i, i - 1)
        End If
    End Sub
    Private Sub DownCharButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DownButtonCharTab.Click, DownButtonExpTab.Click
        Dim i As Integer = SelectedCharIndex(sender)
        ' Requires a selection and blocks moving the last entry down.
        If i <> -1 And i < CurrentCharSet.NChars - 1 Then
            SwapChars(i, i + 1)
        End If
    End Sub
    ''' <summary>
    ''' Swaps two stored characters and renumbers both, so each Index matches its array slot again.
    ''' If CurrentChar was stored at either slot, its Index follows the entry to its new place.
    ''' </summary>
    Private Sub SwapChars(ByVal i As Integer, ByVal j As Integer)
        Dim temp As ACCalcCharClass = CurrentCharSet.Chars(i)
        CurrentCharSet.Chars(i) = CurrentCharSet.Chars(j)
        CurrentCharSet.Chars(j) = temp
        CurrentCharSet.Chars(i).Index = i
        CurrentCharSet.Chars(j).Index = j
        If CurrentChar.Index = i Then
            CurrentChar.Index = j
        ElseIf CurrentChar.Index = j Then
            CurrentChar.Index = i
        End If
        OriginalChar.Index = CurrentChar.Index
        CharSetChanged = True
        ' Selecting j keeps the moved entry highlighted, so repeated Up or Down clicks keep moving
        ' the same character.
        LoadCharLists(j)
    End Sub
    Private Function SelectedCharIndex(ByVal sender As Object) As Integer
        ' Each tab's buttons act on the character selected in that tab's list.
        If CType(sender, Control).Parent Is CharTab Then
            Return CharListBoxCharTab.SelectedIndex
        Else
            Return CharListBoxExpTab.SelectedIndex
        End If
    End Function
    Private Function CharChangesAccepted() As Boolean
        ' OrElse means the prompt only appears when the current character differs from its
        ' reference copy. With no differences the result is True without asking.
        Return ACCalcSharedClass.CompareObjectSame(CurrentChar, OriginalChar) OrElse _
            MsgBox("The character has been changed. Continue?", MsgBoxStyle.OkCancel, Nothing) = MsgBoxResult.Ok
    End Function
    ''' <summary>
    ''' Creates a blank character from the global rule values that is not yet part of the set, and
    ''' makes it the clean reference for later change checks.
    ''' </summary>
    Private Sub StartNewChar()
        CurrentChar = New ACCalcCharClass
        ACCalcMethodsClass.NewChar(CurrentChar, INIFile.GlobalValues)
        UpdateAll()
        ' Cloned after UpdateAll, so the computed values are part of the reference and an
        ' untouched new character does not count as changed.
        OriginalChar = CType(ACCalcSharedClass.CloneObject(CurrentChar), ACCalcCharClass)
        ' -1 selects no entry, because the new character is not in the set.
        LoadCharLists(-1)
    End Sub
    ''' <summary>
    ''' Rebuilds both tabs' lists from the set in array order, so a list position equals the
    ''' character's Index. The index argument is applied to both lists, and -1 leaves both with no
    ''' selection.
    ''' </summary>
    Public Sub LoadCharLists(ByVal index As Integer)
        Dim i As Integer
        CharListBoxCharTab.Items.Clear()
        CharListBoxExpTab.Items.Clear()
        For i = 0 To CurrentCharSet.NChars - 1
            CharListBoxCharTab.Items.Add(CurrentCharSet.Chars(i).Name)
            CharListBoxExpTab.Items.Add(CurrentCharSet.Chars(i).Name)
        Next
        CharListBoxCharTab.SelectedIndex = index
        CharListBoxExpTab.SelectedIndex = index
    End Sub
#End Region

    Public Sub UpdateAll()
        Dim i As Integer
        Dim j As Integer

        ' The Updating flag makes any call made while an update is already running return at once.
        ' This stops refilling controls from starting another full update if their change events
        ' call back into UpdateAll.
        If Updating = False Then
            Updating = True

            'update all values
            UpdateChar()

            ' The skill goals are computed after UpdateChar has refreshed the current, maximum and
            ' experience values, and before LoadCharForm displays them.
            ACCalcMethodsClass.UpdateSkillGoal(CurrentChar, INIFile.GlobalValues)

            'reload the characters values
            LoadCharForm()

            Updating = False
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the character's derived values from the global rules in a fixed order: current
    ''' values, then maximums, then experience.
    ''' </summary>
    Public Sub UpdateChar()
#Region "UpdateChar"
        'get the current values(cost, max, etc)
        ACCalcMethodsClass.GetCurrentValues(CurrentChar, INIFile.GlobalValues)

        'get max values(ie level)
        ACCalcMethodsClass.GetMaxValues(CurrentChar, INIFile.GlobalValues)

        'get current exp value
        ACCalcMethodsClass.GetCurrentExp(CurrentChar, True, INIFile.GlobalValues)
#End Region
    End Sub

    Public Sub LoadCharForm()
#Region "LoadCharForm"
        Dim i As Integer
        Dim j As Integer
        Dim c As Integer
        Dim temp As Integer
        Dim str As String

        ' The title shows the set's file name only once the set has a path.
        If CurrentCharSet.Name = "" Then
            Me.Text = "Jordan's AC Calculator"
        Else
            Me.Text = "Jordan's AC Calculator" & " - " & ACCalcSharedClass.GetFileName(CurrentCharSet.Name)
        End If

        'ExpTab
        CharNameBoxExpTab.Text = CurrentChar.Name
        LevelBoxExpTab.Text = CStr(CurrentChar.Level)
        ExpBoxExpTab.Text = CStr(CurrentChar.Exp)
        FreeExpBoxExpTab.Text = CStr(CurrentChar.Exp - CurrentChar.ExpUsed)
        CurrAugExpExpTab.Text = CStr(CurrentChar.ExpAug)
        GoalAugExpExpTab.Text = CStr(CurrentChar.GoalExpAug)
        GoalLevelBoxExpTab.Text = CStr(CurrentChar.GoalLevel)
        ' The goal total is only shown when it exceeds the experience already earned. Example: Exp
        ' 1000, ExpUsed 600 and GoalExp 500 give 1100 > 1000, so 1100 is shown.
        If (CurrentChar.ExpUsed + CurrentChar.GoalExp > CurrentChar.Exp) Then
            GoalExpBoxExpTab.Text = CStr(CurrentChar.ExpUsed + CurrentChar.GoalExp)
        Else
            GoalExpBoxExpTab.Text = "0"
        End If
        ' The experience still needed is the goal minus the free experience, and it is never shown
        ' below zero. With the numbers above, free experience is 400, so 100 is needed.
        If (CurrentChar.GoalExp - (CurrentChar.Exp - CurrentChar.ExpUsed) > 0) Then
            NeededFreeExpBoxExpTab.Text = CStr(CurrentChar.GoalExp - (CurrentChar.Exp - CurrentChar.ExpUsed))
        Else
            NeededFreeExpBoxExpTab.Text = "0"
        End If

        '##############################################################
        '% CharTab
        '##############################################################
        CharNameBoxCharTab.Text = CurrentChar.Name
        LevelBoxCharTab.Text = CStr(CurrentChar.Level)
        GoalLevelBoxCharTab.Text = CStr(CurrentChar.GoalLevel)
        ' A negative balance of free skill points is shown in pink.
        If CurrentChar.PointsFree < 0 Then
            PointsAvailBoxCharTab.BackColor = Color.Pink
        Else
            PointsAvailBoxCharTab.BackColor = System.Drawing.SystemColors.Control
        End If
        PointsAvailBoxCharTab.Text = CStr(CurrentChar.PointsFree)
        ExtraPointsBoxCharTab.Text = CStr(CurrentChar.NBonusSkillPoints)
        PointsUsedBoxCharTab.Text = CStr(CurrentChar.PointsUsed)
        PointsSpecdBoxCharTab.Text = CStr(CurrentChar.NetSpecd)
        MaxPointsBoxCharTab.Text = CStr(INIFile.GlobalValues.RulesValues.MaxSkillPoints)

        ' Race values 0 to 3 each check one radio button. Any other value leaves the buttons as
        ' they were.
        Select Case CurrentChar.Race
            Case 0
                AluvButtonCharTab.Checked = True
            Case 1
                GharuButtonCharTab.Checked = True
            Case 2
                ShoButtonCharTab.Checked = True
            Case 3
                ViamButtonCharTab.Checked = True
        End Select

        'the races attributes
        For i = 0 To INIFile.GlobalValues.NAttr - 1
            'expTab
            ExpAttrArray(i, 0).Text = CStr(CurrentChar.Attributes(i).Net)
            ExpAttrArray(i, 1).Text = CStr(CurrentChar.Attributes(i).GoalNet)
            ExpAttrArray(i, 2).Text = CStr(CurrentChar.Attributes(i).GoalRaised)
            ' Attributes 0 to 5 are the primary attributes that the point total below sums. The
            ' others show a goal column, shaded when the goal exceeds the current value.
            If i > 5 Then
                If CurrentChar.Attributes(i).GoalRaised < 0 Then
                    ' With a negative GoalRaised, the shown figure is Net minus that amount.
                    ' Example: Net 50 and GoalRaised -10 show 60, shaded.
                    ExpAttrArray(i, 3).Text = CStr(CurrentChar.Attributes(i).Net - CurrentChar.Attributes(i).GoalRaised)
                    ExpAttrArray(i, 3).BackColor = Color.LightGray
                Else
                    ExpAttrArray(i, 3).Text = CStr(CurrentChar.Attributes(i).GoalNet)
                    If CurrentChar.Attributes(i).GoalNet > CurrentChar.Attributes(i).Net Then
                        ExpAttrArray(i, 3).BackColor = Color.LightGray
                    Else
                        ExpAttrArray(i, 3).BackColor = SystemColors.Control
                    End If
                End If
            Else
                ' For primary attributes, column 3 shows Base instead, and the shading moves to
                ' column 2.
                ExpAttrArray(i, 3).Text = CStr(CurrentChar.Attributes(i).Base)
                If CurrentChar.Attributes(i).GoalNet > CurrentChar.Attributes(i).Net Then
                    ExpAttrArray(i, 2).BackColor = Color.LightGray
                Else
                    ExpAttrArray(i, 2).BackColor = SystemColors.Control
                End If
            End If
            ExpAttrArray(i, 4).Text = CStr(CurrentChar.Attributes(i).Exp)
            ExpAttrArray(i, 5).Text = CStr(CurrentChar.Attributes(i).GoalExp)
            'CharTab
            CharAttrArray(i, 0).Text = CStr(CurrentChar.Attributes(i).Base)
            CharAttrArray(i, 1).Text = CStr(CurrentChar.Attributes(i).Max)
        Next

        ' All 34 skill rows on the Exp tab are hidden and blanked first, so rows left over from a
        ' character with more skills do not stay visible. An Index of -1 marks a row with no
        ' skill.
        For i = 0 To 33
            ExpSkillsLabelArray(i).Visible = False
            ExpSkillsArray(i, 0).Visible = False
            ExpSkillsArray(i, 1).Visible = False
            ExpSkillsArray(i, 2).Visible = False
            ExpSkillsArray(i, 3).Visible = False
            ExpSkillsArray(i, 4).Visible = False
            ExpSkillsArray(i, 5).Visible = False
            ExpSkillsArray(i, 6).Visible = False
            ExpSkillsLabelArray(i).Text = ""
            ExpSkillsArray(i, 0).Text = ""
            ExpSkillsArray(i, 1).Text = ""
            ExpSkillsArray(i, 2).Text = ""
            ExpSkillsArray(i, 3).Text = ""
            ExpSkillsArray(i, 4).Text = ""
            ExpSkillsArray(i, 5).Text = ""
            ExpSkillsArray(i, 6).Text = ""
            ExpSkillsLabelArray(i).Index = -1
        Next

        'specd skills
        j = 0
        ' Specialized skills fill rows from the top in skill order, in turquoise shades. The row
        ' counter j keeps running into the next loop.
        For i = 0 To INIFile.GlobalValues.NSkills - 1

            If CurrentChar.Skills(i).Specd Then
                'expTab
                ExpSkillsLabelArray(j).Visible = True
                ExpSkillsArray(j, 0).Visible = True
                ExpSkillsArray(j, 1).Visible = True
                ExpSkillsArray(j, 2).Visible = True
                ExpSkillsArray(j, 3).Visible = True
                ExpSkillsArray(j, 4).Visible = True
                ExpSkillsArray(j, 5).Visible = True
                ExpSkillsArray(j, 6).Visible = True
                ExpSkillsLabelArray(j).BackColor = Color.PaleTurquoise
                ExpSkillsArray(j, 0).BackColor = Color.PaleTurquoise
                ExpSkillsArray(j, 3).BackColor = Color.Turquoise
                ExpSkillsArray(j, 5).BackColor = Color.PaleTurquoise
                ExpSkillsArray(j, 6).BackColor = Color.PaleTurquoise
                ExpSkillsLabelArray(j).Text = CurrentChar.Skills(i).Name
                ExpSkillsArray(j, 0).Text = CurrentChar.Skills(i).Formula
                ExpSkillsArray(j, 1).Text = CStr(CurrentChar.Skills(i).Net)
                ExpSkillsArray(j, 2).Text = CStr(CurrentChar.Skills(i).GoalNet)
                ExpSkillsArray(j, 3).Text = CStr(CurrentChar.Skills(i).GoalRaised)
                ' Uses the same rule as the attribute goals: a negative GoalRaised shows Net minus
                ' it, otherwise GoalNet is shown, shaded only when it exceeds Net.
                If CurrentChar.Skills(i).GoalRaised < 0 Then
                    ExpSkillsArray(j, 4).Text = CStr(CurrentChar.Skills(i).Net - CurrentChar.Skills(i).GoalRaised)
                    ExpSkillsArray(j, 4).BackColor = Color.Turquoise
                Else
                    ExpSkillsArray(j, 4).Text = CStr(CurrentChar.Skills(i).GoalNet)
                    If CurrentChar.Skills(i).GoalNet > CurrentChar.Skills(i).Net Then
                        ExpSkillsArray(j, 4).BackColor = Color.Turquoise
                    Else
                        ExpSkillsArray(j, 4).BackColor = Color.PaleTurquoise
                    End If
                End If
                ExpSkillsArray(j, 5).Text = CStr(CurrentChar.Skills(i).Exp)
                ExpSkillsArray(j, 6).Text = CStr(CurrentChar.Skills(i).GoalExp)
                'skillTab
                ExpSkillsLabelArray(j).Index = i
                j += 1
            End If

        Next
        'trained(not specd skills)
        For i = 0 To INIFile.GlobalValues.NSkills - 1
            ' Trained skills that are not specialized take the rows after the specialized ones, in
            ' grey shades, so each skill appears at most once.
            If CurrentChar.Skills(i).Trained And Not CurrentChar.Skills(i).Specd Then
                'expTab
                ExpSkillsLabelArray(j).Visible = True
                ExpSkillsArray(j, 0).Visible = True
                ExpSkillsArray(j, 1).Visible = True
                ExpSkillsArray(j, 2).Visible = True
                ExpSkillsArray(j, 3).Visible = True
                ExpSkillsArray(j, 4).Visible = True
                ExpSkillsArray(j, 5).Visible = True
                ExpSkillsArray(j, 6).Visible = True
                ExpSkillsLabelArray(j).BackColor = SystemColors.Control
                ExpSkillsArray(j, 0).BackColor = SystemColors.Control
                ExpSkillsArray(j, 3).BackColor = Color.LightGray
                ExpSkillsArray(j, 4).BackColor = SystemColors.Control
                ExpSkillsArray(j, 5).BackColor = SystemColors.Control
                ExpSkillsArray(j, 6).BackColor = SystemColors.Control
                ExpSkillsLabelArray(j).Text = CurrentChar.Skills(i).Name
                ExpSkillsArray(j, 0).Text = CurrentChar.Skills(i).Formula
                ExpSkillsArray(j, 1).Text = CStr(CurrentChar.Skills(i).Net)
                ExpSkillsArray(j, 2).Text = CStr(CurrentChar.Skills(i).GoalNet)
                ExpSkillsArray(j, 3).Text = CStr(CurrentChar.Skills(i).GoalRaised)
                If CurrentChar.Skills(i).GoalRaised < 0 Then
                    ExpSkillsArray(j, 4).Text = CStr(CurrentChar.Skills(i).Net - CurrentChar.Skills(i).GoalRaised)
                    ExpSkillsArray(j, 4).BackColor = Color.LightGray
                Else
                    ExpSkillsArray(j, 4).Text = CStr(CurrentChar.Skills(i).GoalNet)
                    If CurrentChar.Skills(i).GoalNet > CurrentChar.Skills(i).Net Then
                        ExpSkillsArray(j, 4).BackColor = Color.LightGray
                    Else
                        ExpSkillsArray(j, 4).BackColor = SystemColors.Control
                    End If
                End If
                ExpSkillsArray(j, 5).Text = CStr(CurrentChar.Skills(i).Exp)
                ExpSkillsArray(j, 6).Text = CStr(CurrentChar.Skills(i).GoalExp)
                'skillTab
                ExpSkillsLabelArray(j).Index = i
                j += 1
            End If
        Next

        ' The Char tab has one fixed row per skill, so here the row number equals the skill index.
        For i = 0 To INIFile.GlobalValues.NSkills - 1
            'charTab
            CharSkillsArray(i, 0).Text = CStr(CurrentChar.Skills(i).Base)
            CharSkillsArray(i, 1).Text = CStr(CurrentChar.Skills(i).MaxTrained)
            CharSkillsArray(i, 2).Text = CStr(CurrentChar.Skills(i).MaxSpecd)
            CharSkillsCheckArray(i, 0).Checked = CurrentChar.Skills(i).Trained
            CharSkillsCheckArray(i, 1).Checked = CurrentChar.Skills(i).Specd
            ' Skills whose TrainPoints is 0 cannot be ticked as trained. Specialization boxes are
            ' re-enabled here before the race rules below run.
            If INIFile.GlobalValues.Skills(i).TrainPoints = 0 Then
                CharSkillsCheckArray(i, 0).Enabled = False
            Else
                CharSkillsCheckArray(i, 0).Enabled = True
            End If
            CharSkillsCheckArray(i, 1).Enabled = True
        Next

        ' Skills the race gets for free have their boxes disabled. Each race entry is a key into
        ' the global skill table, and that skill's Index gives the checkbox row.
        For i = 0 To INIFile.GlobalValues.Races(CurrentChar.Race).NTrained - 1
            CharSkillsCheckArray(INIFile.GlobalValues.Skills(INIFile.GlobalValues.Races(CurrentChar.Race).Trained(i)).Index, 0).Enabled = False
        Next
        For i = 0 To INIFile.GlobalValues.Races(CurrentChar.Race).NSpecd - 1
            CharSkillsCheckArray(INIFile.GlobalValues.Skills(INIFile.GlobalValues.Races(CurrentChar.Race).Specd(i)).Index, 1).Enabled = False
        Next

        'augs
        For i = 0 To 6
            ' Augmentations 0 to 6 are counts shown in text boxes.
            AugsBoxArray(i, 0).Text = CStr(CurrentChar.Augs(i).Num)
            AugsBoxArray(i, 1).Text = CStr(CurrentChar.Augs(i).Goal)
        Next
        For i = 7 To INIFile.GlobalValues.NAugs - 2
            ' Augmentations from 7 up to NAugs - 2 are on/off flags, where only a value of 1 ticks
            ' the box. They are shifted by 7, so augmentation 7 uses checkbox row 0.
            If CurrentChar.Augs(i).Num = 1 Then
                AugsCheckArray(i - 7, 0).Checked = True
            Else
                AugsCheckArray(i - 7, 0).Checked = False
            End If
            If CurrentChar.Augs(i).Goal = 1 Then
                AugsCheckArray(i - 7, 1).Checked = True
            Else
                AugsCheckArray(i - 7, 1).Checked = False
            End If
        Next

        '###########################################################################
        '############## Attributes
        '###########################################################################
        c = 0
        For i = 0 To 5
            ' Sums the primary attribute bases from the text boxes just filled above, so this must
            ' run after the attribute loop.
            c = c + CInt(CharAttrArray(i, 0).Text)
        Next
        AttrAugsBoxCharTab.Text = CStr((CurrentChar.Augs(0).Num + CurrentChar.Augs(0).Goal) * INIFile.GlobalValues.RulesValues.AttrAug)
        ' Available points are the initial pool plus the current and goal counts of augmentation 0
        ' times the per-augmentation bonus, minus the points used. Example: a pool of 100, a bonus
        ' of 5, one current and one goal augmentation, and 105 used leave 100 + 10 - 105 = 5.
        AttribPointsAvailBoxCharTab.Text = CStr(INIFile.GlobalValues.RulesValues.InitialPrimaryAttr + ((CurrentChar.Augs(0).Num + CurrentChar.Augs(0).Goal) * INIFile.GlobalValues.RulesValues.AttrAug) - c)
        NetAttribPointsBoxCharTab.Text = CStr(INIFile.GlobalValues.RulesValues.InitialPrimaryAttr + ((CurrentChar.Augs(0).Num + CurrentChar.Augs(0).Goal) * INIFile.GlobalValues.RulesValues.AttrAug))

        CreationSkillsBoxCharTab.Text = CStr(CurrentChar.CreationSkills)

        '###########################################################################
        '############# Augs
        '#########################################################################
        CurrentOtherBoxAugTab.Text = CStr(CurrentChar.Augs(INIFile.GlobalValues.NAugs - 1).Exp)
        GoalOtherBoxAugTab.Text = CStr(CurrentChar.Augs(INIFile.GlobalValues.NAugs - 1).Goal)
#End Region
    End Sub

    Private Sub ExtraPointsBoxCharTab_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles ExtraPointsBoxCharTab.Validating
        ' Accepts only whole numbers from 0 to the rules' bonus-point maximum. A valid entry is
        ' stored and triggers a full recompute.
        If ACCalcSharedClass.CheckValidInteger(ExtraPointsBoxCharTab.Text, 0, INIFile.GlobalValues.RulesValues.MaxBonusSkillPoints, True) Then
            Dim temp As Integer
            temp = CInt(ExtraPointsBoxCharTab.Text)
            CurrentChar.NBonusSkillPoints = temp
            UpdateAll()
        Else
            ' An invalid entry is replaced with the last accepted value. e.Cancel is not set, so
            ' focus can still leave the box.
            ExtraPointsBoxCharTab.Text = CStr(CurrentChar.NBonusSkillPoints)
        End If
    End Sub

End Class
