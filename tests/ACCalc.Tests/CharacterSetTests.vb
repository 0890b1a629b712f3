''' <summary>
''' Checks that characters saved from the experience tab appear in both character lists, load back,
''' and keep each character's Index equal to its position while they are moved and deleted. It also
''' checks that a character set survives a round trip through the binary and XML files. Every test
''' starts from the fresh window built by MainWindowTests, so the two saved characters are the only
''' ones in the set.
''' </summary>
Public Class CharacterSetTests
    Inherits MainWindowTests

    ''' <summary>
    ''' Builds the set that every test here starts from: Alpha at position 0 and Beta at position 1.
    ''' New starts an empty character between the two saves, so Beta does not overwrite Alpha.
    ''' </summary>
    Private Sub SaveTwoCharacters()
        Leave(form, "CharNameBoxExpTab_Validating", form.CharNameBoxExpTab, "Alpha")
        form.SaveButtonExpTab.PerformClick()
        form.NewButtonExpTab.PerformClick()
        Leave(form, "CharNameBoxExpTab_Validating", form.CharNameBoxExpTab, "Beta")
        form.SaveButtonExpTab.PerformClick()
    End Sub

    ''' <summary>
    ''' Checks the rule each list change must keep: Chars(i).Index equals i for every i from 0 to
    ''' NChars - 1.
    ''' </summary>
    Private Sub AssertIndexesArePositions()
        Dim i As Integer
        For i = 0 To form.CurrentCharSet.NChars - 1
            Assert.Equal(i, form.CurrentCharSet.Chars(i).Index)
        Next
    End Sub

    <Fact> Public Sub SavedCharactersShowInBothListsAndLoadBack()
        SaveTwoCharacters()
        Assert.Equal(New Object() {"Alpha", "Beta"}, form.CharListBoxExpTab.Items.Cast(Of Object)().ToArray())
        Assert.Equal(New Object() {"Alpha", "Beta"}, form.CharListBoxCharTab.Items.Cast(Of Object)().ToArray())
        AssertIndexesArePositions()

        form.CharListBoxExpTab.SelectedIndex = 0
        ' Loading position 0 makes Alpha the current character, and the character tab shows its
        ' name as well.
        form.LoadButtonExpTab.PerformClick()
        Assert.Equal("Alpha", form.CurrentChar.Name)
        Assert.Equal("Alpha", form.CharNameBoxCharTab.Text)
    End Sub

    <Fact> Public Sub UpDownAndDeleteKeepEachIndexAtItsPosition()
        SaveTwoCharacters()
        form.CharListBoxExpTab.SelectedIndex = 1
        ' Beta moves from 1 to 0, and the current character's Index follows it to 0.
        form.UpButtonExpTab.PerformClick()
        Assert.Equal("Beta", form.CurrentCharSet.Chars(0).Name)
        Assert.Equal(0, form.CurrentChar.Index)
        AssertIndexesArePositions()

        ' Beta is still selected, so Down returns it to position 1.
        form.DownButtonExpTab.PerformClick()
        Assert.Equal("Beta", form.CurrentCharSet.Chars(1).Name)
        AssertIndexesArePositions()

        form.CharListBoxExpTab.SelectedIndex = 0
        ' Deleting Alpha at 0 moves Beta up to 0, and its Index is renumbered to match.
        form.DeleteButtonExpTab.PerformClick()
        Assert.Equal(1, form.CurrentCharSet.NChars)
        Assert.Equal("Beta", form.CurrentCharSet.Chars(0).Name)
        Assert.Equal(0, form.CurrentChar.Index)
        AssertIndexesArePositions()
    End Sub

    <Fact> Public Sub SetsRoundTripInBinaryAndXml()
        SaveTwoCharacters()
        Dim loaded As Object = Nothing

        ' The relative file name resolves inside the temporary working folder that TestForm.Open
        ' made current.
        ACCalcSharedClass.SaveObjectFile("binary.cs", form.CurrentCharSet)
        Dim fromBinary As ACCalcCharSetClass = CType(ACCalcSharedClass.LoadObjectFile("binary.cs"), ACCalcCharSetClass)
        Assert.Equal(2, fromBinary.NChars)
        Assert.True(ACCalcSharedClass.CompareObjectSame(form.CurrentCharSet.Chars(1), fromBinary.Chars(1)))
        ' A file that holds other classes than the program's own is not read.
        ACCalcSharedClass.SaveObjectFile("other.cs", New Collections.ArrayList)
        Assert.Throws(Of Runtime.Serialization.SerializationException)(Function() ACCalcSharedClass.LoadObjectFile("other.cs"))

        ' XML keeps each value but not which strings were shared, so the XML of the loaded set is compared.
        ACCalcXMLFileClass.XMLSaveACCalcCharSetFile("saved.cs", form.CurrentCharSet)
        ' The set read from the file comes back through the loaded argument.
        ACCalcXMLFileClass.XMLLoadACCalcCharSetFile("saved.cs", loaded)
        ACCalcXMLFileClass.XMLSaveACCalcCharSetFile("resaved.cs", loaded)
        Assert.Equal("Beta", CType(loaded, ACCalcCharSetClass).Chars(1).Name)
        Assert.Equal(File.ReadAllText("saved.cs"), File.ReadAllText("resaved.cs"))
    End Sub
End Class
