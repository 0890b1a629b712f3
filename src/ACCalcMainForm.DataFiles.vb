Imports System.IO

Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form

    'Creates the TextBox arrays used to display the IG values on the tabs

    '--------------------------------------------------
    'PopulateIGTables
    'Populates the IGValues and IGAvg TextBox arrays
    Public Sub PopulateIGTables()

        ' Each array must already be dimensioned to at least (9, 24), (6, 10) and (1, 10) before
        ' this runs, or the assignments below throw. Each call adds a fresh set of boxes to the
        ' tab without removing earlier ones, and the arrays keep only the newest set.
        Dim IGRow As Integer
        Dim IGCol As Integer
        Dim IGTabIGValuesTextBox As ACCalcSharedClass.IndexedTextBox
        Dim IGTabAvgDamageTextBox As ACCalcSharedClass.IndexedTextBox
        Dim IGTabReverseDamageTextBox As ACCalcSharedClass.IndexedTextBox

        'Loops through the IG TextBox array and populates it
        For IGRow = 0 To 9
            ' The grid is 10 rows by 25 columns. Index holds the row and Index2 the column, so
            ' code can find a box's grid position from the box alone.
            For IGCol = 0 To 24
                IGTabIGValuesTextBox = New ACCalcSharedClass.IndexedTextBox
                'Set the Index values of the TextBox
                IGTabIGValuesTextBox.Index = IGRow            'Row
                IGTabIGValuesTextBox.Index2 = IGCol           'Column
                'Set the TextBox Visible property
                IGTabIGValuesTextBox.Visible = True
                'Set the TextBox Size property
                IGTabIGValuesTextBox.Size = New Size(40, 24)
                'Set the TextBox Read Only Property
                IGTabIGValuesTextBox.ReadOnly = True

                'Defines the TextBox Text Alignment
                IGTabIGValuesTextBox.TextAlign = HorizontalAlignment.Center

                'Defines the special number of IG required to break through the level cap
                If IGRow = 9 Then
                    ' Row 9 is drawn at the top of the grid, because rows are laid out bottom-up
                    ' below.
                    IGTabIGValuesTextBox.BackColor = Color.FromArgb(255, 128, 128)
                End If

                'Defines the cells of the first row that have no value: will always be -
                If IGRow = 0 And IGCol < 20 Then
                    ' Only columns 20 to 24 of row 0 are left blank for values; the other 20 cells
                    ' of that row show a fixed dash.
                    IGTabIGValuesTextBox.Text = "-"
                End If

                ' Columns are drawn in five blocks of five. Each block is 200 px wide (5 x 40),
                ' and the blocks start 224 px apart (64, 288, 512, 736, 960), which leaves a 24 px
                ' gap. For example, column 7 lands at x = 288 + 2 * 40 = 368. The y value uses (9
                ' - IGRow), so row 0 sits lowest at y = 504 and row 9 highest at y = 288.
                Select Case IGCol
                    Case 0 To 4
                        'Sets the TextBox location
                        IGTabIGValuesTextBox.Location = New Point(64 + (IGCol * 40), 288 + ((9 - IGRow) * 24))
                    Case 5 To 9
                        'Sets the TextBox location
                        IGTabIGValuesTextBox.Location = New Point(288 + ((IGCol - 5) * 40), 288 + ((9 - IGRow) * 24))
                    Case 10 To 14
                        'Sets the TextBox location
                        IGTabIGValuesTextBox.Location = New Point(512 + ((IGCol - 10) * 40), 288 + ((9 - IGRow) * 24))
                    Case 15 To 19
                        'Sets the TextBox location
                        IGTabIGValuesTextBox.Location = New Point(736 + ((IGCol - 15) * 40), 288 + ((9 - IGRow) * 24))
                    Case Else
                        'Sets the TextBox location
                        IGTabIGValuesTextBox.Location = New Point(960 + ((IGCol - 20) * 40), 288 + ((9 - IGRow) * 24))
                End Select

                'Adds the new TextBox to the Controls collection
                IGTab.Controls.Add(IGTabIGValuesTextBox)
                'Adds the new TextBox to the TextBox array
                IGValuesArray(IGRow, IGCol) = IGTabIGValuesTextBox
            Next IGCol
        Next IGRow

        'Loops through the Average Damage TextBox array and populates it
        For IGRow = 0 To 6
            ' The average damage grid is 7 rows by 11 columns. Unlike the grid above, its rows run
            ' top-down, from y = 560 for row 0 to y = 704 for row 6.
            For IGCol = 0 To 10
                IGTabAvgDamageTextBox = New ACCalcSharedClass.IndexedTextBox
                'Set the Index values of the TextBox
                IGTabAvgDamageTextBox.Index = IGRow           'Row
                IGTabAvgDamageTextBox.Index2 = IGCol          'Column
                'Set the TextBox Visible property
                IGTabAvgDamageTextBox.Visible = True
                'Set the TextBox Size property
                IGTabAvgDamageTextBox.Size = New Size(40, 24)
                'Set the TextBox Read Only Property
                IGTabAvgDamageTextBox.ReadOnly = True
                'Defines the TextBox Text Alignment
                IGTabAvgDamageTextBox.TextAlign = HorizontalAlignment.Center
                'Defines the background color of the first two rows
                If IGRow < 2 Then
                    ' Rows 0 and 1 are shaded, which sets them apart from the dashed rows 2 to 5.
                    IGTabAvgDamageTextBox.BackColor = Color.FromArgb(255, 255, 128)
                End If
                'Defines the cells of the last column that have no value: will always be -
                If IGRow > 1 And IGRow < 6 And IGCol = 10 Then
                    ' Column 10 shows a dash only in rows 2 to 5. In rows 0, 1 and 6 that column
                    ' stays blank for values.
                    IGTabAvgDamageTextBox.Text = "-"
                End If

                'Sets the TextBox location
                IGTabAvgDamageTextBox.Location = New Point(120 + (IGCol * 40), 560 + (IGRow * 24))
                'Adds the new TextBox to the Controls collection
                IGTab.Controls.Add(IGTabAvgDamageTextBox)
                'Adds the new TextBox to the TextBox array
                IGAvgArray(IGRow, IGCol) = IGTabAvgDamageTextBox
            Next IGCol
        Next IGRow

        'Loops through the Reverse DF TextBox array and populates it
        For IGRow = 0 To 1
            ' These boxes go into ReverseGroupIGTab rather than IGTab, so their locations are
            ' measured from the group box's corner, not the tab's.
            For IGCol = 0 To 10
                IGTabReverseDamageTextBox = New ACCalcSharedClass.IndexedTextBox
                'Set the Index values of the TextBox
                IGTabReverseDamageTextBox.Index = IGRow       'Row
                IGTabReverseDamageTextBox.Index2 = IGCol      'Column
                'Set the TextBox Visible property
                IGTabReverseDamageTextBox.Visible = True
                'Set the TextBox Size property
                IGTabReverseDamageTextBox.Size = New Size(40, 24)
                'Set the TextBox Read Only Property
                IGTabReverseDamageTextBox.ReadOnly = True
                'Defines the TextBox Text Alignment
                IGTabReverseDamageTextBox.TextAlign = HorizontalAlignment.Center

                'Sets the TextBox location
                IGTabReverseDamageTextBox.Location = New Point(112 + (IGCol * 40), 88 + (IGRow * 24))
                'Adds the new TextBox to the Controls collection
                ReverseGroupIGTab.Controls.Add(IGTabReverseDamageTextBox)
                'Adds the new TextBox to the TextBox array
                IGRevDamArray(IGRow, IGCol) = IGTabReverseDamageTextBox
            Next IGCol
        Next IGRow


    End Sub

    ''' <summary>
    ''' Rebuilds the data tab text from whichever table is selected. A table whose array is Nothing
    ''' leaves the box empty.
    ''' </summary>
    Private Sub ExpFilesListBoxDataTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExpFilesListBoxDataTab.SelectedIndexChanged
        ' The box is cleared first, so a table that is not loaded never shows the previous table's
        ' rows.
        ExpRichTextBoxDataTab.Text = ""

        Dim I As Integer
        Dim TmpText As String

        ' The list index order must match the SelectedIndex each loader sets: 0 level, 1 primary,
        ' 2 secondary, 3 trained, 4 specialized, 5 skill levels, 6 bonus skill levels.
        Select Case ExpFilesListBoxDataTab.SelectedIndex
            Case 0
                'Shows the level experience values
                If Not INIFile.GlobalValues.LevelExp Is Nothing Then
                    ' MaxLevel holds the number of file lines, so this runs from 0 to MaxLevel - 1
                    ' and labels rows from 1. For example, a 3-line file shows rows 1, 2 and 3.
                    ' Only LevelExp is checked for Nothing; NetLevelExp is indexed as well.
                    For I = 0 To INIFile.GlobalValues.RulesValues.MaxLevel - 1
                        'Sets the String variable Size
                        TmpText = ACCalcSharedClass.SetStringSize(I + 1, 4, 4, StringAlignment.Far)
                        'Adds the Individual experience
                        TmpText = String.Concat(TmpText, ACCalcSharedClass.SetStringSize(INIFile.GlobalValues.LevelExp(I), 18, 18, StringAlignment.Far))
                        'Adds the Net experience
                        TmpText = String.Concat(TmpText, ACCalcSharedClass.SetStringSize(INIFile.GlobalValues.NetLevelExp(I), 18, 18, StringAlignment.Far))
                        'Outputs the text
                        ExpRichTextBoxDataTab.Text += TmpText & vbCrLf
                    Next
                End If
            Case 1
                'Shows the primary attribute experience values
                If Not INIFile.GlobalValues.PrimaryAttrExp Is Nothing Then
                    ' MaxPrimaryAttr holds the line count minus 1, so this bound is inclusive and
                    ' rows are labelled from 0. For example, a 3-line file gives MaxPrimaryAttr =
                    ' 2 and rows 0, 1 and 2. The same holds for the secondary, trained and
                    ' specialized tables below.
                    For I = 0 To INIFile.GlobalValues.RulesValues.MaxPrimaryAttr
                        'Sets the String variable Size
                        TmpText = ACCalcSharedClass.SetStringSize(I, 4, 4, StringAlignment.Far)
                        'Adds the Individual experience
                        TmpText = String.Concat(TmpText, ACCalcSharedClass.SetStringSize(INIFile.GlobalValues.PrimaryAttrExp(I), 18, 18, StringAlignment.Far))
                        'Adds the Net experience
                        TmpText = String.Concat(TmpText, ACCalcSharedClass.SetStringSize(INIFile.GlobalValues.NetPrimaryAttrExp(I), 18, 18, StringAlignment.Far))
                        ExpRichTextBoxDataTab.Text += TmpText & vbCrLf
                    Next
                End If

            Case 2
                'Shows the Secondary Attribute experience values
                If Not INIFile.GlobalValues.SecondaryAttrExp Is Nothing Then
                    For I = 0 To INIFile.GlobalValues.RulesValues.MaxSecondaryAttr
                        'Sets the String variable Size
                        TmpText = ACCalcSharedClass.SetStringSize(I, 4, 4, StringAlignment.Far)
                        'Adds the Individual experience
                        TmpText = String.Concat(TmpText, ACCalcSharedClass.SetStringSize(INIFile.GlobalValues.SecondaryAttrExp(I), 18, 18, StringAlignment.Far))
                        'Adds the Net experience
                        TmpText = String.Concat(TmpText, ACCalcSharedClass.SetStringSize(INIFile.GlobalValues.NetSecondaryAttrExp(I), 18, 18, StringAlignment.Far))
                        ExpRichTextBoxDataTab.Text += TmpText & vbCrLf
                    Next
                End If

            Case 3
                'Shows the Trained Skill experience values
                If Not INIFile.GlobalValues.TrainedExp Is Nothing Then
                    For I = 0 To INIFile.GlobalValues.RulesValues.MaxTrained
                        'Sets the String variable Size
                        TmpText = ACCalcSharedClass.SetStringSize(I, 4, 4, StringAlignment.Far)
                        'Adds the Individual experience
                        TmpText = String.Concat(TmpText, ACCalcSharedClass.SetStringSize(INIFile.GlobalValues.TrainedExp(I), 18, 18, StringAlignment.Far))
                        'Adds the Net experience
                        TmpText = String.Concat(TmpText, ACCalcSharedClass.SetStringSize(INIFile.GlobalValues.NetTrainedExp(I), 18, 18, StringAlignment.Far))
                        ExpRichTextBoxDataTab.Text += TmpText & vbCrLf
                    Next
                End If

            Case 4
                'Shows the Specialized Skill experience values
                If Not INIFile.GlobalValues.SpecdExp Is Nothing Then
                    For I = 0 To INIFile.GlobalValues.RulesValues.MaxSpecd
                        'Sets the String variable Size
                        TmpText = ACCalcSharedClass.SetStringSize(I, 4, 4, StringAlignment.Far)
                        'Adds the Individual experience
                        TmpText = String.Concat(TmpText, ACCalcSharedClass.SetStringSize(INIFile.GlobalValues.SpecdExp(I), 18, 18, StringAlignment.Far))
                        'Adds the Net experience
                        TmpText = String.Concat(TmpText, ACCalcSharedClass.SetStringSize(INIFile.GlobalValues.NetSpecdExp(I), 18, 18, StringAlignment.Far))
                        ExpRichTextBoxDataTab.Text += TmpText & vbCrLf
                    Next
                End If

            Case 5
                'Shows the skill levels values
                If Not INIFile.GlobalValues.SkillLevels Is Nothing Then
                    ' Like the level table, skill levels use a count as the limit, so the loop
                    ' stops at MaxLevelSkillPoints - 1 and labels rows from 1. This table has no
                    ' net column.
                    For I = 0 To INIFile.GlobalValues.RulesValues.MaxLevelSkillPoints - 1
                        'Sets the String variable Size
                        TmpText = ACCalcSharedClass.SetStringSize(I + 1, 4, 4, StringAlignment.Far)
                        'Adds the Individual experience
                        TmpText = String.Concat(TmpText, ACCalcSharedClass.SetStringSize(INIFile.GlobalValues.SkillLevels(I), 15, 15, StringAlignment.Far))
                        ExpRichTextBoxDataTab.Text += TmpText & vbCrLf
                    Next
                End If

            Case 6
                'Shows the bonus skill levels values
                If Not INIFile.GlobalValues.BonusSkillLevels Is Nothing Then
                    ' The bonus values use a 5-wide column instead of 15 or 18.
                    For I = 0 To INIFile.GlobalValues.RulesValues.MaxBonusSkillPoints - 1
                        'Sets the String variable Size
                        TmpText = ACCalcSharedClass.SetStringSize(I + 1, 4, 4, StringAlignment.Far)
                        'Adds the Individual experience
                        TmpText = String.Concat(TmpText, ACCalcSharedClass.SetStringSize(INIFile.GlobalValues.BonusSkillLevels(I), 5, 5, StringAlignment.Far))
                        ExpRichTextBoxDataTab.Text += TmpText & vbCrLf
                    Next
                End If
        End Select
    End Sub

#Region "    MenuItem Procedures"
    Private Sub LoadLevelExpMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadLevelExpMenuItem.Click
        LoadLevelExpFile()

    End Sub

    Private Sub LoadPrimaryExpMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadPrimaryExpMenuItem.Click
        LoadPrimaryExpFile()

    End Sub

    Private Sub LoadSecondaryExpMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSecondaryExpMenuItem.Click
        LoadSecondaryExpFile()

    End Sub

    Private Sub LoadTrainedExpMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadTrainedExpMenuItem.Click
        LoadTrainedExpFile()

    End Sub

    Private Sub LoadSpecdExpMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSpecdExpMenuItem.Click
        LoadSpecdExpFile()

    End Sub

    Private Sub LoadSkillLevelsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSkillLevelsMenuItem.Click
        LoadSkillLevelsFile()

    End Sub

    Private Sub LoadBonusLevelsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadBonusLevelsMenuItem.Click
        LoadBonusSkillLevelsFile()

    End Sub

    Private Sub LoadSalvageMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSalvageMenuItem.Click
        LoadSalvageFile()

    End Sub

#End Region

#Region "    Load the Experience files"
    ''' <summary>
    ''' Loads one number per line into LevelExp and rebuilds the running totals in NetLevelExp. The
    ''' file is read twice: once to count lines and size the array, and once to fill it.
    ''' </summary>
    Private Sub LoadLevelExpFile()
        Dim LoadFile As New OpenFileDialog()

        'Define the dialog's title
        LoadFile.Title = "Open - Level Experience File"
        LoadFile.CheckFileExists = True
        LoadFile.CheckPathExists = True
        LoadFile.AddExtension = True
        LoadFile.DefaultExt = ".txt"
        LoadFile.InitialDirectory = INIFile.DefaultPath
        'Defines the file dialog filter
        LoadFile.Filter = "Experience Files (*.txt)|*.txt"
        LoadFile.ValidateNames = True

        If LoadFile.ShowDialog() = DialogResult.OK Then

            Dim FileName As String = LoadFile.FileName
            Dim sr As StreamReader
            Dim FileLineNum As Integer
            Dim Cnt As Integer = 0
            Dim TmpText As String
            Dim I As Integer
            Try
                ' If opening the file throws, sr stays Nothing, and the Finally block skips
                ' closing it.
                sr = File.OpenText(FileName)

                ' Count the number of lines in the file
                While sr.Peek <> -1
                    ' ReadLine returns Nothing only at the end of the stream. An empty line still
                    ' counts here, and it later makes CSng throw.
                    TmpText = sr.ReadLine()
                    If Not TmpText Is Nothing Then
                        Cnt += 1
                    End If
                End While
                ' The first reader is closed before the second pass reopens the file from the
                ' start.
                sr.Close()

                ' An empty file leaves the existing table and MaxLevel untouched. The code below
                ' still selects the list entry, moves DefaultPath and reports the file as loaded.
                If Cnt <> 0 Then
                    'Clears the Experience array
                    INIFile.GlobalValues.LevelExp = Nothing
                    'Sets the Experience array size
                    ReDim INIFile.GlobalValues.LevelExp(Cnt)
                    ' The ReDim above uses upper bound Cnt, which gives Cnt + 1 slots. The last
                    ' slot stays 0, while the other loaders size their tables to exactly Cnt with
                    ' Cnt - 1.
                    FileLineNum = 0
                    'Loads the file data to the appropiate spot in the array
                    sr = File.OpenText(FileName)
                    Do While sr.Peek() <> -1
                        TmpText = sr.ReadLine()
                        If Not TmpText Is Nothing Then
                            ' CSng parses with the current culture. Text it cannot convert throws
                            ' and sends control to the Catch, which leaves the table partly
                            ' filled.
                            INIFile.GlobalValues.LevelExp(FileLineNum) = CSng(TmpText)
                            FileLineNum += 1
                        End If
                    Loop

                    'Calculates the Net experience values
                    INIFile.GlobalValues.NetLevelExp(0) = 0
                    For I = 1 To Cnt - 1
                        INIFile.GlobalValues.NetLevelExp(I) = INIFile.GlobalValues.NetLevelExp(I - 1) + _
                                                                INIFile.GlobalValues.LevelExp(I)
                    Next I

                    ' MaxLevel is assigned only after every earlier step succeeds. Any failure
                    ' before this keeps the previous limit, and the Catch relies on that limit to
                    ' size the reset array.
                    INIFile.GlobalValues.RulesValues.MaxLevel = Cnt
                End If

                '************************************************************************************
                'Reload Experience Files TAB: Here in case the exp files are load after OK is pressed
                'Shows the level experience values
                ExpFilesListBoxDataTab.SelectedIndex = -1
                ExpFilesListBoxDataTab.SelectedIndex = 0
                '************************************************************************************

                '************************************************************************************
                'Keeps track of the current experience file directory
                INIFile.DefaultPath = ACCalcSharedClass.GetPath(FileName)
                '************************************************************************************

                MsgBox("The Level Experience file: " & ACCalcSharedClass.GetFileName(FileName) & " has been loaded.")
            Catch
                'Clears the Experience array
                INIFile.GlobalValues.LevelExp = Nothing
                'Sets the Exp array size
                ReDim INIFile.GlobalValues.LevelExp(INIFile.GlobalValues.RulesValues.MaxLevel)
                ' The table is reset to zeros at the previous length: upper bound MaxLevel, the
                ' same bound the success path uses. NetLevelExp is not reset, and DefaultPath
                ' keeps the old directory.
                MsgBox("The file: " & ACCalcSharedClass.GetFileName(FileName) & " was not loaded properly.")

            Finally
                ' This closes the second reader after a successful load. In the empty-file case sr
                ' was already closed, and closing a StreamReader again is allowed.
                If Not sr Is Nothing Then
                    sr.Close()
                End If

            End Try

        End If

        LoadFile.Dispose()

    End Sub

    ''' <summary>
    ''' Works like LoadLevelExpFile, except the array and MaxPrimaryAttr use the upper bound Cnt -
    ''' 1, so the table holds exactly one slot per line.
    ''' </summary>
    Private Sub LoadPrimaryExpFile()
        Dim LoadFile As New OpenFileDialog()

        'Define the dialog's title
        LoadFile.Title = "Open - Primary Attribute Experience File"
        LoadFile.CheckFileExists = True
        LoadFile.CheckPathExists = True
        LoadFile.AddExtension = True
        LoadFile.DefaultExt = ".txt"
        LoadFile.InitialDirectory = INIFile.DefaultPath
        'Defines the file dialog filter
        LoadFile.Filter = "Experience Files (*.txt)|*.txt"
        LoadFile.ValidateNames = True

        If LoadFile.ShowDialog() = DialogResult.OK Then

            Dim FileName As String = LoadFile.FileName
            Dim sr As StreamReader
            Dim FileLineNum As Integer
            Dim Cnt As Integer = 0
            Dim TmpText As String
            Dim I As Integer

            Try
                ' Create an instance of StreamReader to read from a file.
                sr = File.OpenText(FileName)

                ' Count the number of lines in the file
                While sr.Peek <> -1
                    TmpText = sr.ReadLine()
                    If Not TmpText Is Nothing Then
                        Cnt += 1
                    End If
                End While
                ' The count pass must finish and close before the table is resized and the file
                ' reopened.
                sr.Close()

                ' A file with no lines keeps the previous table and limit, yet it is still
                ' reported as loaded.
                If Cnt <> 0 Then
                    'Clears the Experience array
                    INIFile.GlobalValues.PrimaryAttrExp = Nothing
                    'Sets the Experience array size
                    ReDim INIFile.GlobalValues.PrimaryAttrExp(Cnt - 1)
                    FileLineNum = 0
                    'Loads the file data to the appropiate spot in the array
                    sr = File.OpenText(FileName)
                    Do While sr.Peek() <> -1
                        TmpText = sr.ReadLine()
                        If Not TmpText Is Nothing Then
                            INIFile.GlobalValues.PrimaryAttrExp(FileLineNum) = CSng(TmpText)
                            FileLineNum += 1
                        End If
                    Loop


                    'Calculates the Net experience values
                    INIFile.GlobalValues.NetPrimaryAttrExp(0) = 0
                    For I = 1 To Cnt - 1
                        INIFile.GlobalValues.NetPrimaryAttrExp(I) = INIFile.GlobalValues.NetPrimaryAttrExp(I - 1) + _
                                                                INIFile.GlobalValues.PrimaryAttrExp(I)
                    Next I

                    ' MaxPrimaryAttr is the last valid index, not a count, and the data tab loop
                    ' treats it as inclusive. It is assigned last, so a failure keeps the old
                    ' value for the Catch.
                    INIFile.GlobalValues.RulesValues.MaxPrimaryAttr = Cnt - 1
                End If

                '************************************************************************************
                'Reload Experience Files TAB: Here in case the exp files are load after OK is pressed
                'Shows the primary attribute experience values
                ExpFilesListBoxDataTab.SelectedIndex = -1
                ExpFilesListBoxDataTab.SelectedIndex = 1
                '************************************************************************************

                '************************************************************************************
                'Keeps track of the current experience file directory
                INIFile.DefaultPath = ACCalcSharedClass.GetPath(FileName)
                '************************************************************************************

                MsgBox("The Primary Attribute Experience file: " & ACCalcSharedClass.GetFileName(FileName) & " has been loaded.")

            Catch
                'Clears the Experience array
                INIFile.GlobalValues.PrimaryAttrExp = Nothing
                'Sets the Exp array size
                ReDim INIFile.GlobalValues.PrimaryAttrExp(INIFile.GlobalValues.RulesValues.MaxPrimaryAttr)
                ' The Catch resets PrimaryAttrExp to zeros at the previous length; the net totals
                ' keep whatever was written before the failure.
                MsgBox("The file: " & ACCalcSharedClass.GetFileName(FileName) & " was not loaded properly.")

            Finally
                If Not sr Is Nothing Then
                    sr.Close()
                End If

            End Try

        End If

        LoadFile.Dispose()

    End Sub

    ''' <summary>
    ''' Same two-pass load as LoadPrimaryExpFile, applied to SecondaryAttrExp and
    ''' NetSecondaryAttrExp.
    ''' </summary>
    Private Sub LoadSecondaryExpFile()
        Dim LoadFile As New OpenFileDialog()

        'Define the dialog's title
        LoadFile.Title = "Open - Secondary Attribute Experience File"
        LoadFile.CheckFileExists = True
        LoadFile.CheckPathExists = True
        LoadFile.AddExtension = True
        LoadFile.DefaultExt = ".txt"
        LoadFile.InitialDirectory = INIFile.DefaultPath
        'Defines the file dialog filter
        LoadFile.Filter = "Experience Files (*.txt)|*.txt"
        LoadFile.ValidateNames = True

        If LoadFile.ShowDialog() = DialogResult.OK Then

            Dim FileName As String = LoadFile.FileName
            Dim sr As StreamReader
            Dim FileLineNum As Integer
            Dim Cnt As Integer = 0
            Dim TmpText As String
            Dim I As Integer

            Try
                ' Create an instance of StreamReader to read from a file.
                sr = File.OpenText(FileName)

                ' Count the number of lines in the file
                While sr.Peek <> -1
                    TmpText = sr.ReadLine()
                    If Not TmpText Is Nothing Then
                        Cnt += 1
                    End If
                End While
                sr.Close()

                If Cnt <> 0 Then
                    'Clears the Experience array
                    INIFile.GlobalValues.SecondaryAttrExp = Nothing
                    'Sets the Experience array size
                    ReDim INIFile.GlobalValues.SecondaryAttrExp(Cnt - 1)
                    FileLineNum = 0
                    'Loads the file data to the appropiate spot in the array
                    sr = File.OpenText(FileName)
                    Do While sr.Peek() <> -1
                        TmpText = sr.ReadLine()
                        If Not TmpText Is Nothing Then
                            INIFile.GlobalValues.SecondaryAttrExp(FileLineNum) = CSng(TmpText)
                            FileLineNum += 1
                        End If
                    Loop


                    'Calculates the Net experience values
                    INIFile.GlobalValues.NetSecondaryAttrExp(0) = 0
                    For I = 1 To Cnt - 1
                        INIFile.GlobalValues.NetSecondaryAttrExp(I) = INIFile.GlobalValues.NetSecondaryAttrExp(I - 1) + _
                                                                INIFile.GlobalValues.SecondaryAttrExp(I)
                    Next I

                    ' MaxSecondaryAttr is the last valid index, and it is assigned only after
                    ' parsing and the totals succeed.
                    INIFile.GlobalValues.RulesValues.MaxSecondaryAttr = Cnt - 1
                End If

                '************************************************************************************
                'Reload Experience Files TAB: Here in case the exp files are load after OK is pressed
                'Shows the secondary attribute experience values
                ExpFilesListBoxDataTab.SelectedIndex = -1
                ExpFilesListBoxDataTab.SelectedIndex = 2
                '************************************************************************************

                '************************************************************************************
                'Keeps track of the current experience file directory
                INIFile.DefaultPath = ACCalcSharedClass.GetPath(FileName)
                '************************************************************************************

                MsgBox("The Secondary Attribute Experience file: " & ACCalcSharedClass.GetFileName(FileName) & " has been loaded.")
            Catch
                'Clears the Experience array
                INIFile.GlobalValues.SecondaryAttrExp = Nothing
                'Sets the Exp array size
                ReDim INIFile.GlobalValues.SecondaryAttrExp(INIFile.GlobalValues.RulesValues.MaxSecondaryAttr)
                MsgBox("The file: " & ACCalcSharedClass.GetFileName(FileName) & " was not loaded properly.")

            Finally
                If Not sr Is Nothing Then
                    sr.Close()
                End If

            End Try

        End If

        LoadFile.Dispose()

    End Sub

    ''' <summary>
    ''' Same two-pass load as LoadPrimaryExpFile, applied to TrainedExp and NetTrainedExp.
    ''' </summary>
    Private Sub LoadTrainedExpFile()
        Dim LoadFile As New OpenFileDialog()

        'Define the dialog's title
        LoadFile.Title = "Open - Trained Skill Experience File"
        LoadFile.CheckFileExists = True
        LoadFile.CheckPathExists = True
        LoadFile.AddExtension = True
        LoadFile.DefaultExt = ".txt"
        LoadFile.InitialDirectory = INIFile.DefaultPath
        'Defines the file dialog filter
        LoadFile.Filter = "Experience Files (*.txt)|*.txt"
        LoadFile.ValidateNames = True

        If LoadFile.ShowDialog() = DialogResult.OK Then

            Dim FileName As String = LoadFile.FileName
            Dim sr As StreamReader
            Dim FileLineNum As Integer
            Dim Cnt As Integer = 0
            Dim TmpText As String
            Dim I As Integer

            Try
                ' Create an instance of StreamReader to read from a file.
                sr = File.OpenText(FileName)

                ' Count the number of lines in the file
                While sr.Peek <> -1
                    TmpText = sr.ReadLine()
                    If Not TmpText Is Nothing Then
                        Cnt += 1
                    End If
                End While
                sr.Close()

                If Cnt <> 0 Then
                    'Clears the Experience array
                    INIFile.GlobalValues.TrainedExp = Nothing
                    'Sets the Experience array size
                    ReDim INIFile.GlobalValues.TrainedExp(Cnt - 1)

                    FileLineNum = 0
                    'Loads the file data to the appropiate spot in the array
                    sr = File.OpenText(FileName)
                    Do While sr.Peek() <> -1
                        TmpText = sr.ReadLine()
                        If Not TmpText Is Nothing Then
                            INIFile.GlobalValues.TrainedExp(FileLineNum) = CSng(TmpText)
                            FileLineNum += 1
                        End If
                    Loop

                    'Calculates the Net experience values
                    INIFile.GlobalValues.NetTrainedExp(0) = 0
                    For I = 1 To Cnt - 1
                        INIFile.GlobalValues.NetTrainedExp(I) = INIFile.GlobalValues.NetTrainedExp(I - 1) + _
                                                                INIFile.GlobalValues.TrainedExp(I)
                    Next I

                    ' MaxTrained is the last valid index, and it is assigned only after parsing
                    ' and the totals succeed.
                    INIFile.GlobalValues.RulesValues.MaxTrained = Cnt - 1
                End If

                '************************************************************************************
                'Reload Experience Files TAB: Here in case the exp files are load after OK is pressed
                'Shows the trained skill experience values
                ExpFilesListBoxDataTab.SelectedIndex = -1
                ExpFilesListBoxDataTab.SelectedIndex = 3
                '************************************************************************************

                '************************************************************************************
                'Keeps track of the current experience file directory
                INIFile.DefaultPath = ACCalcSharedClass.GetPath(FileName)
                '************************************************************************************

                MsgBox("The Trained Skill Experience file: " & ACCalcSharedClass.GetFileName(FileName) & " has been loaded.")
            Catch
                'Clears the Experience array
                INIFile.GlobalValues.TrainedExp = Nothing
                'Sets the Exp array size
                ReDim INIFile.GlobalValues.TrainedExp(INIFile.GlobalValues.RulesValues.MaxTrained)
                MsgBox("The file: " & ACCalcSharedClass.GetFileName(FileName) & " was not loaded properly.")

            Finally
                If Not sr Is Nothing Then
                    sr.Close()
                End If

            End Try

        End If

        LoadFile.Dispose()

    End Sub

    ''' <summary>
    ''' Same two-pass load as LoadPrimaryExpFile, applied to SpecdExp and NetSpecdExp.
    ''' </summary>
    Private Sub LoadSpecdExpFile()
        Dim LoadFile As New OpenFileDialog()

        'Define the dialog's title
        LoadFile.Title = "Open - Specialized Skill Experience File"
        LoadFile.CheckFileExists = True
        LoadFile.CheckPathExists = True
        LoadFile.AddExtension = True
        LoadFile.DefaultExt = ".txt"
        LoadFile.InitialDirectory = INIFile.DefaultPath
        'Defines the file dialog filter
        LoadFile.Filter = "Experience Files (*.txt)|*.txt"
        LoadFile.ValidateNames = True

        If LoadFile.ShowDialog() = DialogResult.OK Then

            Dim FileName As String = LoadFile.FileName
            Dim sr As StreamReader
            Dim FileLineNum As Integer
            Dim Cnt As Integer = 0
            Dim TmpText As String
            Dim I As Integer

            Try
                ' Create an instance of StreamReader to read from a file.
                sr = File.OpenText(FileName)

                ' Count the number of lines in the file
                While sr.Peek <> -1
                    TmpText = sr.ReadLine()
                    If Not TmpText Is Nothing Then
                        Cnt += 1
                    End If
                End While
                sr.Close()

                If Cnt <> 0 Then
                    'Clears the Experience array
                    INIFile.GlobalValues.SpecdExp = Nothing
                    'Sets the Experience array size
                    ReDim INIFile.GlobalValues.SpecdExp(Cnt - 1)
                    FileLineNum = 0
                    'Loads the file data to the appropiate spot in the array
                    sr = File.OpenText(FileName)
                    Do While sr.Peek() <> -1
                        TmpText = sr.ReadLine()
                        If Not TmpText Is Nothing Then
                            INIFile.GlobalValues.SpecdExp(FileLineNum) = CSng(TmpText)
                            FileLineNum += 1
                        End If
                    Loop

                    'Calculates the Net experience values
                    INIFile.GlobalValues.NetSpecdExp(0) = 0
                    For I = 1 To Cnt - 1
                        INIFile.GlobalValues.NetSpecdExp(I) = INIFile.GlobalValues.NetSpecdExp(I - 1) + _
                                                                INIFile.GlobalValues.SpecdExp(I)
                    Next I

                    ' MaxSpecd is the last valid index, and it is assigned only after parsing and
                    ' the totals succeed.
                    INIFile.GlobalValues.RulesValues.MaxSpecd = Cnt - 1
                End If

                '************************************************************************************
                'Reload Experience Files TAB: Here in case the exp files are load after OK is pressed
                'Shows the specialized experience values
                ExpFilesListBoxDataTab.SelectedIndex = -1
                ExpFilesListBoxDataTab.SelectedIndex = 4
                '************************************************************************************

                '************************************************************************************
                'Keeps track of the current experience file directory
                INIFile.DefaultPath = ACCalcSharedClass.GetPath(FileName)
                '************************************************************************************

                MsgBox("The Specialized Skill Experience file: " & ACCalcSharedClass.GetFileName(FileName) & " has been loaded.")
            Catch
                'Clears the Experience array
                INIFile.GlobalValues.SpecdExp = Nothing
                'Sets the Exp array size
                ReDim INIFile.GlobalValues.SpecdExp(INIFile.GlobalValues.RulesValues.MaxSpecd)
                MsgBox("The file: " & ACCalcSharedClass.GetFileName(FileName) & " was not loaded properly.")

            Finally
                If Not sr Is Nothing Then
                    sr.Close()
                End If

            End Try

        End If

        LoadFile.Dispose()

    End Sub

#End Region

#Region "    Load the Skill Point and Salvage files"
    Private Sub LoadSkillLevelsFile()
        LoadDataFile("Skill Point Levels", AddressOf SetSkillLevels, 5)
    End Sub

    Private Sub LoadBonusSkillLevelsFile()
        LoadDataFile("Bonus Skill Point Levels", AddressOf SetBonusSkillLevels, 6)
    End Sub

    Private Sub LoadSalvageFile()
        LoadDataFile("Salvage", AddressOf SetSalvage, -1)
    End Sub

    ''' <summary>
    ''' Asks for a Data menu file, hands its lines to setTable and shows the table on the Data tab
    ''' (listIndex -1: none), the way the experience loaders do.
    ''' </summary>
    Private Sub LoadDataFile(ByVal description As String, ByVal setTable As Action(Of String()), ByVal listIndex As Integer)
        Dim LoadFile As New OpenFileDialog()

        LoadFile.Title = "Open - " & description & " File"
        LoadFile.CheckFileExists = True
        LoadFile.CheckPathExists = True
        LoadFile.AddExtension = True
        LoadFile.DefaultExt = ".txt"
        LoadFile.InitialDirectory = INIFile.DefaultPath
        LoadFile.Filter = "Data Files (*.txt)|*.txt"
        LoadFile.ValidateNames = True

        If LoadFile.ShowDialog() = DialogResult.OK Then
            Dim FileName As String = LoadFile.FileName
            Try
                setTable(File.ReadAllLines(FileName))
                If listIndex <> -1 Then
                    ExpFilesListBoxDataTab.SelectedIndex = -1
                    ExpFilesListBoxDataTab.SelectedIndex = listIndex
                End If
                INIFile.DefaultPath = ACCalcSharedClass.GetPath(FileName)
                MsgBox("The " & description & " file: " & ACCalcSharedClass.GetFileName(FileName) & " has been loaded.")
            Catch
                MsgBox("The file: " & ACCalcSharedClass.GetFileName(FileName) & " was not loaded properly.")
            End Try
        End If

        LoadFile.Dispose()
    End Sub

    ''' <summary>
    ''' Each line holds the level at which one more skill point is earned. The points of every
    ''' level are worked out before any table is replaced, so a line that is not a number leaves
    ''' the old tables in place.
    ''' </summary>
    Public Sub SetSkillLevels(ByVal Lines() As String)
        Dim Levels(Lines.Length - 1) As Integer
        Dim NetPoints(UBound(INIFile.GlobalValues.NetLevelSkillPoints)) As Integer
        Dim I, J As Integer

        For I = 0 To Lines.Length - 1
            Levels(I) = CInt(Lines(I))
        Next I
        For I = 0 To UBound(NetPoints)
            NetPoints(I) = INIFile.GlobalValues.RulesValues.InitialSkillPoints
            For J = 0 To Lines.Length - 1
                If Levels(J) <= I + 1 Then NetPoints(I) += 1
            Next J
        Next I

        INIFile.GlobalValues.SkillLevels = Levels
        INIFile.GlobalValues.NetLevelSkillPoints = NetPoints
        INIFile.GlobalValues.RulesValues.MaxLevelSkillPoints = Lines.Length
    End Sub

    ''' <summary>
    ''' Each line holds the level at which one more bonus skill point can be had.
    ''' </summary>
    Public Sub SetBonusSkillLevels(ByVal Lines() As String)
        Dim Levels(Lines.Length - 1) As Integer
        Dim I As Integer

        For I = 0 To Lines.Length - 1
            Levels(I) = CInt(Lines(I))
        Next I

        INIFile.GlobalValues.BonusSkillLevels = Levels
        INIFile.GlobalValues.RulesValues.MaxBonusSkillPoints = Lines.Length
    End Sub

    ''' <summary>
    ''' Each line holds one salvage: name, difficulty, imbue (True or False) and description,
    ''' separated by commas. The description may hold commas of its own.
    ''' </summary>
    Public Sub SetSalvage(ByVal Lines() As String)
        Dim NewSalvage(Lines.Length - 1) As ACCalcSalvageClass
        Dim Fields() As String
        Dim I As Integer

        For I = 0 To Lines.Length - 1
            Fields = Lines(I).Split(New Char() {","c}, 4)
            NewSalvage(I) = New ACCalcSalvageClass
            NewSalvage(I).Name = Fields(0).Trim()
            NewSalvage(I).Diff = CInt(Fields(1))
            NewSalvage(I).Imbue = CBool(Fields(2).Trim())
            NewSalvage(I).Description = Fields(3).Trim()
        Next I

        INIFile.GlobalValues.Salvage = NewSalvage
        INIFile.GlobalValues.RulesValues.NSalvage = Lines.Length
        LoadSalvageNames()
    End Sub

#End Region

End Class

