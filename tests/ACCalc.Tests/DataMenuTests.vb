''' <summary>
''' Feeds text lines to the form's skill point, bonus skill point and salvage setters, then checks
''' that the dependent boxes on the other tabs recalculate. A line that does not parse makes a
''' setter throw and leaves every table at its default.
''' </summary>
Public Class DataMenuTests
    Inherits MainWindowTests

    <Fact> Public Sub SkillPointLevelsMakeThePointsFollowTheLevel()
        form.SetSkillLevels(New String() {"2", "3", "3"})
        form.ExpFilesListBoxDataTab.SelectedIndex = 5
        ' The list entry at 5 prints the table in the rich text box, with the level in a four-wide
        ' column and its value right-aligned to 15.
        Assert.Equal("   3" & "3".PadLeft(15), form.ExpRichTextBoxDataTab.Lines(2))
        Leave(form, "LevelBoxExpTab_Validating", form.LevelBoxExpTab, "2")
        ' With these levels the available points come to 51 at level 2 and 53 at level 3.
        Assert.Equal("51", form.PointsAvailBoxCharTab.Text)
        Leave(form, "LevelBoxExpTab_Validating", form.LevelBoxExpTab, "3")
        Assert.Equal("53", form.PointsAvailBoxCharTab.Text)
    End Sub

    <Fact> Public Sub ALineThatIsNotANumberLeavesTheTablesAsTheyWere()
        ' "two", "x" and the salvage field "hard" are not numbers. The asserts after this show
        ' that even the valid "2" before "two" was not kept.
        Assert.ThrowsAny(Of Exception)(Sub() form.SetSkillLevels(New String() {"2", "two"}))
        Assert.ThrowsAny(Of Exception)(Sub() form.SetBonusSkillLevels(New String() {"x"}))
        Assert.ThrowsAny(Of Exception)(Sub() form.SetSalvage(New String() {"Iron, hard, False, Damage"}))
        Assert.Equal(0, form.INIFile.GlobalValues.RulesValues.MaxLevelSkillPoints)
        ' The skill point table at index 10 still holds its default of 50.
        Assert.Equal(50, form.INIFile.GlobalValues.NetLevelSkillPoints(10))
        Assert.Equal(0, form.INIFile.GlobalValues.RulesValues.MaxBonusSkillPoints)
        Assert.Equal(0, form.INIFile.GlobalValues.RulesValues.NSalvage)
    End Sub

    <Fact> Public Sub BonusSkillPointsRaiseTheLevelNeeded()
        form.SetBonusSkillLevels(New String() {"30", "60"})
        ' Two extra points against bonus levels 30 and 60 give 52 available points and raise the
        ' goal level to 60.
        Leave(form, "ExtraPointsBoxCharTab_Validating", form.ExtraPointsBoxCharTab, "2")
        Assert.Equal("52", form.PointsAvailBoxCharTab.Text)
        Assert.Equal("60", form.GoalLevelBoxCharTab.Text)
    End Sub

    <Fact> Public Sub SalvageFillsTheTinkeringTables()
        form.MainTabControl.SelectedTab = form.TinkerTab
        ' Spaces around fields are trimmed. The commas inside the first line's last field stay in
        ' its description, so only the first three commas split fields.
        form.SetSalvage(New String() {"Iron, 4, False, Adds damage, at a cost", "Granite,3,True,Lowers variance"})
        Assert.Equal(New Object() {"Iron", "Granite"}, form.SalvageDescriptionListBoxTinkerTab.Items.Cast(Of Object)().ToArray())
        Assert.Equal("Adds damage, at a cost", form.SalvageDescriptionBoxTinkerTab.Text)
        form.SalvageDescriptionListBoxTinkerTab.SelectedIndex = 1
        Assert.Equal("3", form.DiffBoxTinkerTab.Text)
        ' The True in Granite's line is what makes the imbue box visible.
        Assert.True(form.ImbueBoxTinkerTab.Visible)

        Leave(form, "BaseSkillBoxTinkerTab_Validating", form.BaseSkillBoxTinkerTab, "300")
        form.SalvNeededTypeArray(2).SelectedIndex = 1
        form.SalvPercentTypeArray(0).SelectedIndex = 2
        Assert.Equal("4", form.SalvNeededDiffArray(2).Text)
        ' With base skill 300 and brilliance checked, the skill passed in is 325 + 125. The cell
        ' shows the rounded GetWorkNeeded result, and the percent cell shows the rounded
        ' GetPercentWork result times 100 with a "%".
        Assert.Equal(CStr(Math.Round(ACCalcMethodsClass.GetWorkNeeded(8, 3, 4, False, 325 + 125, 95), 2)), form.SalvNeededWorkArray(2, 5).Text)
        Assert.Equal(CStr(Math.Round(ACCalcMethodsClass.GetPercentWork(8, 1, 3, True, 325, 6) * 100, 2)) & "%", form.SalvPercentChanceArray(0, 0).Text)

        form.BrillianceCheckTinkerTab.Checked = False
        ' Unchecking brilliance drops the skill term from 325 to 300.
        Assert.Equal(CStr(Math.Round(ACCalcMethodsClass.GetWorkNeeded(8, 3, 4, False, 300 + 125, 95), 2)), form.SalvNeededWorkArray(2, 5).Text)
        Leave(form, "ItemWorkBoxTinkerTab_Validating", form.ItemWorkBoxTinkerTab, "6")
        ' The item workmanship replaces the first argument, changing it from 8 to 6.
        Assert.Equal(CStr(Math.Round(ACCalcMethodsClass.GetWorkNeeded(6, 3, 4, False, 300 + 125, 95), 2)), form.SalvNeededWorkArray(2, 5).Text)
    End Sub
End Class
