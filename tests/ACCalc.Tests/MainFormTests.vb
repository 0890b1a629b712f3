''' <summary>
''' Drives the main window through its Validating handlers, check boxes, buttons and menus and
''' checks the values that spread to other tabs. Confirmation boxes are answered through Answer,
''' which waits until a modal form is open. MainFormTests, MenuTests and IronGraniteTests each get a
''' new window from MainWindowTests. SecondStartTests writes its own INI and builds its own window,
''' so it can check that the settings are read on start and written back on close.
''' </summary>
Public Class MainFormTests
    Inherits MainWindowTests

    <Fact> Public Sub StartOpensTheMainWindowWithItsMenuAndTabs()
        Assert.True(form.Visible)
        Assert.Same(form.MainMenu1, form.Menu)
        ' These counts fix the menu layout: 4 top menus, 8 data items, 7 tabs, and the experience
        ' tab selected on start.
        Assert.Equal(4, form.Menu.MenuItems.Count)
        Assert.Equal(8, form.DataMenutItem.MenuItems.Count)
        Assert.Equal(7, form.MainTabControl.TabPages.Count)
        Assert.Same(form.ExpTab, form.MainTabControl.SelectedTab)
        Assert.Equal("Jordan's AC Calculator", form.Text)
    End Sub

    <Fact> Public Sub LevelTypedOnTheExperienceTabShowsOnTheCharacterTab()
        Leave(form, "LevelBoxExpTab_Validating", form.LevelBoxExpTab, "12")
        Assert.Equal(12, form.CurrentChar.Level)
        Assert.Equal("12", form.LevelBoxCharTab.Text)
    End Sub
    <Fact> Public Sub ResetCurrentSetsEachValueToTheBaseOfTheResetAttributes()
        ' Before the reset, the values 100 and 80 give 40 in row 6. After the reset, rows 0 and 7
        ' and skill 22 all come back to 55, and row 6 to 28.
        Leave(form, "ExpAttrArrayHandler_Validating", form.ExpAttrArray(0, 0), "100")
        Leave(form, "ExpAttrArrayHandler_Validating", form.ExpAttrArray(1, 0), "80")
        Assert.Equal("40", form.ExpAttrArray(6, 0).Text)
        form.ResetCurrentButtonExpTab.PerformClick()
        Assert.Equal("55", form.ExpAttrArray(0, 0).Text)
        Assert.Equal("28", form.ExpAttrArray(6, 0).Text)
        Assert.Equal("55", form.ExpAttrArray(7, 0).Text)
        Assert.Equal(55, form.CurrentChar.Skills(22).Net)
    End Sub

    <Fact> Public Sub ABoughtSkillThatBecomesRacialGivesItsPointsBack()
        ' Training through the check box costs 8 points. The race change then makes that skill
        ' racial, so the 8 return and 50 stay available.
        form.CharSkillsCheckArray(1, 0).Checked = True
        Assert.Equal("8", form.PointsUsedBoxCharTab.Text)
        form.GharuButtonCharTab.Checked = True
        Assert.Equal("0", form.PointsUsedBoxCharTab.Text)
        Assert.Equal("50", form.PointsAvailBoxCharTab.Text)
    End Sub

    <Fact> Public Sub CharmedSmithLeavesAssessPersonSpecialized()
        ' The skill is specialized directly, and then the aug box is checked. The aug goal becomes
        ' 1 while skill 30 stays specialized.
        ACCalcMethodsClass.SpecSkill(form.CurrentChar, 30, form.INIFile.GlobalValues)
        form.AugsCheckArray(5, 1).Checked = True
        Assert.Equal(1L, form.CurrentChar.Augs(12).Goal)
        Assert.True(form.CurrentChar.Skills(30).Specd)
    End Sub

    <Fact> Public Sub RepeatedOrOtherShowsBothAmounts()
        ' Exp is set on the model without going through a box. Validating the goal box refreshes
        ' both boxes, so the current box shows 1000 and the goal box 2500.
        form.CurrentChar.Augs(18).Exp = 1000
        Leave(form, "GoalOtherBoxAugTab_Validating", form.GoalOtherBoxAugTab, "2500")
        Assert.Equal("1000", form.CurrentOtherBoxAugTab.Text)
        Assert.Equal("2500", form.GoalOtherBoxAugTab.Text)
    End Sub

    <Fact> Public Sub ExpAlreadyHeldInAnAugCountsWhenItIsRaised()
        ' Only the table entry at index 49 is given experience, enough for level 50 to afford the
        ' augs below.
        form.INIFile.GlobalValues.NetLevelExp(49) = 1200000
        Leave(form, "LevelBoxExpTab_Validating", form.LevelBoxExpTab, "50")
        Leave(form, "AugsBoxArrayHandler_Validating", form.AugsBoxArray(0, 0), "1")
        ' Raising from 1 to 2 opens a confirmation box, and OK accepts the raise. The first value,
        ' 1, is taken without a box.
        Answer(Sub() Leave(form, "AugsBoxArrayHandler_Validating", form.AugsBoxArray(0, 0), "2"), Sub(box) box.DialogResult = DialogResult.OK)
        Assert.Equal(2, form.CurrentChar.Augs(0).Num)
        Leave(form, "CurrentOtherBoxAugTab_Validating", form.CurrentOtherBoxAugTab, "100000")
        ' The same question appears when the held other experience rises from 100000 to 150000.
        Answer(Sub() Leave(form, "CurrentOtherBoxAugTab_Validating", form.CurrentOtherBoxAugTab, "150000"), Sub(box) box.DialogResult = DialogResult.OK)
        Assert.Equal(150000L, form.CurrentChar.Augs(18).Exp)
    End Sub
End Class

''' <summary>
''' This class does not inherit MainWindowTests. Its INI is written before the window is built, and
''' Close, not Dispose, ends the window.
''' </summary>
Public Class SecondStartTests
    <Fact> Public Sub SecondStartReadsTheIniBack()
        Dim ini As New ACCalcMainForm.ACCalcINIFileClass
        ini.BaseSkill = 321
        ini.UseXML = True
        Dim form As ACCalcMainForm = TestForm.Open(ini)
        Assert.Equal("321", form.BaseSkillBoxTinkerTab.Text)
        Assert.True(form.UseXMLMenutItem.Checked)
        ' Closing an unchanged character asks nothing and writes the INI back.
        form.UseXMLMenutItem.PerformClick()
        form.Close()
        Assert.True(form.IsDisposed)
        ' The menu click turned UseXML off, so reading the INI file back proves that closing saved
        ' the new value.
        Assert.False(CType(ACCalcSharedClass.LoadObjectFile("CACCalc.ini"), ACCalcMainForm.ACCalcINIFileClass).UseXML)
    End Sub
End Class

''' <summary>
''' Resetting the INI, answered Yes, clears the rules tables, the current character and every
''' salvage control on the Tinkering tab.
''' </summary>
Public Class MenuTests
    Inherits MainWindowTests

    <Fact> Public Sub ResetIniBringsBackTheDefaultsAndANewCharacter()
        form.SetSkillLevels(New String() {"2", "3"})
        Leave(form, "CharNameBoxExpTab_Validating", form.CharNameBoxExpTab, "Alpha")
        form.MainTabControl.SelectedTab = form.TinkerTab
        form.SetSalvage(New String() {"Iron, 1, False, Raises maximum damage"})
        ' Choosing a salvage type makes the work cell visible, which gives the reset something to
        ' hide.
        form.SalvNeededTypeArray(0).SelectedIndex = 1
        form.SalvPercentTypeArray(0).SelectedIndex = 1
        Assert.True(form.SalvNeededWorkArray(0, 0).Visible)
        Answer(Sub() form.ResetINIMenutItem.PerformClick(), Sub(box) box.DialogResult = DialogResult.Yes)
        Assert.Equal(0, form.INIFile.GlobalValues.RulesValues.MaxLevelSkillPoints)
        Assert.Equal("", form.CurrentChar.Name)
        Assert.Equal("", form.CharNameBoxExpTab.Text)

        ' The Tinkering tab holds no salvage any more, as on a start with a new INI, and recalculates.
        Assert.Empty(form.SalvageDescriptionListBoxTinkerTab.Items)
        Assert.Equal("", form.SalvageDescriptionBoxTinkerTab.Text)
        Assert.Empty(form.SalvNeededTypeArray(0).Items)
        Assert.Equal("", form.SalvPercentTypeArray(0).Text)
        Assert.False(form.SalvNeededWorkArray(0, 0).Visible)
        Leave(form, "BaseSkillBoxTinkerTab_Validating", form.BaseSkillBoxTinkerTab, "100")
        ' Recalculating with no salvage still leaves the percent cell hidden.
        Assert.False(form.SalvPercentChanceArray(0, 0).Visible)
    End Sub

    <Fact> Public Sub AboutOpensItsBoxAndOkClosesIt()
        Dim title As String = Nothing
        ' The title is read inside the timer callback while the box is still open. OK then closes
        ' it, so no modal form is left afterwards.
        Answer(Sub() form.AboutMenuItem.PerformClick(), Sub(box)
                                                           title = box.Text
                                                           CType(box, ACCalcAboutForm).OKButton.PerformClick()
                                                       End Sub)
        Assert.Equal("About", title)
        Assert.Empty(Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal))
    End Sub
End Class

''' <summary>
''' Checks the maximum damage and reverse tinkering tables.
''' </summary>
Public Class IronGraniteTests
    Inherits MainWindowTests

    <Fact> Public Sub MaximumDamageAndTargetAlRefillTheDamageTables()
        ' Defaults: BD 22, no BT, UA on with buffed skill 521, vulnerability 1, Shadow Step's 225 off the AL
        Leave(form, "MaxBoxIGTab_Validating", form.MaxBoxIGTab, "30")
        Leave(form, "ALBoxIGTab_Validating", form.ALBoxIGTab, "225")
        ' 521 / 20 is 26.05, so maxSkill is 30 + 22 + 26.05 = 78.05.
        Dim maxSkill As Double = 30 + 22 + 521 / 20
        Assert.Equal(CStr(17 / 30), form.VarianceBoxIGTab.Text)
        Assert.Equal(CStr(ACCalcMethodsClass.NetDamage(maxSkill, 17 / 30, 0.1, 2, 1, 1)), form.AvgDamUntinkedBoxIGTab.Text)
        ' Column 10 adds 10 to the maximum: 30 + 10 gives 40 in row 0, and row 6 uses maxSkill +
        ' 10.
        Assert.Equal("40", form.IGAvgArray(0, 10).Text)
        Assert.Equal(CStr(ACCalcMethodsClass.NetDamage(maxSkill + 10, 17 / 30, 0.1, 2, 1, 1)), form.IGAvgArray(6, 10).Text)

        ' Base skill below 100 takes the lowest RR floor, 1.1, for normal links.
        Leave(form, "BaseSkillBoxIGTab_Validating", form.BaseSkillBoxIGTab, "50")
        ' Row 2, column 0 expects the variance scaled by 0.8 ^ 9, with 1.1 in place of 1.
        Assert.Equal(CStr(ACCalcMethodsClass.NetDamage(maxSkill, 17 / 30 * 0.8 ^ 9, 0.1, 2, 1.1, 1)), form.IGAvgArray(2, 0).Text)

        Leave(form, "MaxTestBoxIGTab_Validating", form.MaxTestBoxIGTab, "50")
        Assert.Equal(CStr(ACCalcMethodsClass.TestAL(50 + 26, 25)), form.ALTestBoxIGTab.Text)
    End Sub

    <Fact> Public Sub ReverseTinkFillsOneColumnAnIronUpToNTinks()
        Leave(form, "RevMinBoxIGTab_Validating", form.RevMinBoxIGTab, "13")
        Leave(form, "RevMaxBoxIGTab_Validating", form.RevMaxBoxIGTab, "26")
        form.RevNTinksComboBoxIGTab.SelectedIndex = 2
        ' Column 0 drops the maximum by 1 for each row from 26, fills rows 0 to 3, and shows "-"
        ' past them.
        Assert.Equal(New String() {"26", "25", "24", "23", "-"}, Enumerable.Range(0, 5).Select(Function(i) form.IGRevDamArray(0, i).Text).ToArray())
        ' Column 1 fills the same rows, with 11.5 at row 3, and also ends in "-" at row 4.
        Assert.Equal("11.5", form.IGRevDamArray(1, 3).Text)
        Assert.True(Enumerable.Range(0, 3).All(Function(i) form.IGRevDamArray(1, i).Text <> "-"))
        Assert.Equal("-", form.IGRevDamArray(1, 4).Text)
    End Sub
End Class
