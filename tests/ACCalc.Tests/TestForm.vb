<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the main window as a second start does: from a working folder that already holds
''' CACCalc.ini, so no message box appears.
''' </summary>
Public Module TestForm
    Public Function Open(Optional ByVal ini As ACCalcMainForm.ACCalcINIFileClass = Nothing) As ACCalcMainForm
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
        If ini Is Nothing Then ini = New ACCalcMainForm.ACCalcINIFileClass
        ACCalcSharedClass.SaveObjectFile(Path.Combine(folder, "CACCalc.ini"), ini)
        Return New ACCalcMainForm
    End Function

    ' Raises a box's Validating handler, as leaving the box does
    Public Sub Leave(ByVal form As ACCalcMainForm, ByVal handler As String, ByVal box As TextBox, ByVal text As String)
        box.Text = text
        form.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, New Object() {box, New ComponentModel.CancelEventArgs})
    End Sub

    ' Does what opens a modal dialog, and answers the dialog from a timer once it is open
    Public Sub Answer(ByVal open As Action, ByVal answer As Action(Of Form))
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                       If dialog IsNot Nothing Then timer.Stop() : answer(dialog)
                                   End Sub
            timer.Start()
            open()
        End Using
    End Sub
End Module

''' <summary>
''' Each test opens its own main window and closes it without the closing questions.
''' </summary>
Public MustInherit Class MainWindowTests
    Implements IDisposable

    Protected ReadOnly form As ACCalcMainForm = TestForm.Open()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub
End Class
