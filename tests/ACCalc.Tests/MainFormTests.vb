Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly form As ACCalcMainForm = TestForm.Open()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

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
End Class
