Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread; without it, common dialogs
    ''' and clipboard use can fail at run time.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' This blocks on the message loop until this form closes. Closing it ends the loop and
        ' returns from Main.
        Application.Run(New ACCalcMainForm)
    End Sub

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        ' This runs after InitializeComponent, so any of the form's controls it touches have
        ' already been created.
        InitializeMainForm("")
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer may create no components container, so it can be Nothing here. When
        ' disposing is False the call comes from the finalizer, and managed objects must not be
        ' touched then.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This is always reached so the base form releases its window handle and child controls,
        ' even when there is no container to dispose.
        MyBase.Dispose(disposing)
    End Sub

#End Region

    ' Declare main form variables
    Public CurrentCharSet As New ACCalcCharSetClass                     ' Repreasents current state of character data
    ''' <summary>
    ''' This is kept apart from CurrentCharSet so edits to the current set can be compared against
    ''' what was loaded.
    ''' </summary>
    Public OriginalCharSet As New ACCalcCharSetClass                    ' Original character data, to track changes
    Public CurrentChar As New ACCalcCharClass                           ' Represents the current character
    ''' <summary>
    ''' This is held separately from CurrentChar so unsaved changes can be detected by comparing the
    ''' two.
    ''' </summary>
    Public OriginalChar As New ACCalcCharClass                          ' The original character, to track changes
    Public INIFile As New ACCalcINIFileClass                            ' INI file data
    ''' <summary>
    ''' VB array bounds are upper bounds, not counts, so (9, 6) gives 10 by 7 boxes indexed 0 to 9
    ''' and 0 to 6. Loops over these arrays must run to the bound inclusive.
    ''' </summary>
    Public ExpAttrArray(9, 6) As ACCalcSharedClass.IndexedTextBox       ' Experience Tab, attributes array.  Alows grouping of and automated manual
    Public ExpSkillsArray(34, 7) As ACCalcSharedClass.IndexedTextBox    ' Experience Tab, skills array
    Public ExpSkillsLabelArray(34) As ACCalcSharedClass.IndexedLabel    ' Experience Tab, skills label/delete key array
    Public CharAttrArray(9, 2) As ACCalcSharedClass.IndexedTextBox      ' Character Tab, attributes array
    Public CharSkillsArray(36, 5) As ACCalcSharedClass.IndexedTextBox   ' Character Tab, skills array
    Public CharSkillsCheckArray(36, 2) As ACCalcSharedClass.IndexedCheckBox     ' Character Tab, skills checkbox array
    Public AugsBoxArray(7, 2) As ACCalcSharedClass.IndexedTextBox       ' Shared augmentations textbox array
    Public AugsCheckArray(10, 2) As ACCalcSharedClass.IndexedCheckBox   ' Shared augmentations checkbox array
    Public SalvNeededTypeArray(10) As ACCalcSharedClass.IndexedComboBox     ' Salvaging Percent of Needed Value, type combobox array
    Public SalvNeededDiffArray(10) As ACCalcSharedClass.IndexedTextBox      ' Salvaging Percent of Needed Value, difficulty textbox array
    ''' <summary>
    ''' This holds 11 by 21, that is 231 boxes, since both bounds are inclusive.
    ''' </summary>
    Public SalvNeededWorkArray(10, 20) As ACCalcSharedClass.IndexedTextBox  ' Salvaging Percent of Needed Value, calculations textbox array
    Public SalvPercentTypeArray(10) As ACCalcSharedClass.IndexedComboBox    ' Salvaging Percentages Table, type combobox array
    Public SalvPercentDiffArray(10) As ACCalcSharedClass.IndexedTextBox     ' Salvaging Percentages Table, difficulty textbox array
    Public SalvPercentWorkArray(10) As ACCalcSharedClass.IndexedTextBox     ' Salvaging Percentages Table, skill needed textbox array
    Public SalvPercentChanceArray(10, 5) As ACCalcSharedClass.IndexedTextBox    ' Salvaging Percentages Table, percent chances textbox array
    Public IGValuesArray(10, 25) As ACCalcSharedClass.IndexedTextBox        ' Iron-Granite tab, Values array
    Public IGAvgArray(7, 11) As ACCalcSharedClass.IndexedTextBox        ' Iron-Granite tab, Averages array
    Public IGRevDamArray(2, 11) As ACCalcSharedClass.IndexedTextBox     ' Iron-Granite tab, Reverse Damage array


End Class
