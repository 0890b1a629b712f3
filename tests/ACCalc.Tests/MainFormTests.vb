Public Class MainFormTests
    Inherits MainWindowTests

    <Fact> Public Sub StartOpensTheMainWindowWithItsMenuAndTabs()
        Assert.True(form.Visible)
        Assert.Same(form.MainMenu1, form.Menu)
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
    <Fact> Public Sub CharmedSmithLeavesAssessPersonSpecialized()
        ACCalcMethodsClass.SpecSkill(form.CurrentChar, 30, form.INIFile.GlobalValues)
        form.AugsCheckArray(5, 1).Checked = True
        Assert.Equal(1L, form.CurrentChar.Augs(12).Goal)
        Assert.True(form.CurrentChar.Skills(30).Specd)
    End Sub

    <Fact> Public Sub RepeatedOrOtherShowsBothAmounts()
        form.CurrentChar.Augs(18).Exp = 1000
        Leave(form, "GoalOtherBoxAugTab_Validating", form.GoalOtherBoxAugTab, "2500")
        Assert.Equal("1000", form.CurrentOtherBoxAugTab.Text)
        Assert.Equal("2500", form.GoalOtherBoxAugTab.Text)
    End Sub
End Class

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
        Assert.False(CType(ACCalcSharedClass.LoadObjectFile("CACCalc.ini"), ACCalcMainForm.ACCalcINIFileClass).UseXML)
    End Sub
End Class
