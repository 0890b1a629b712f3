' Keeps a serializable settings record and runs two tabs of the form. On the IG damage tab,
' picking an imp entry fills the imp box with a fixed value before UpdateIGTab recalculates, and
' the two test boxes feed an AL test result. On the reverse damage tab, the max and min damage,
' the tink count and two check boxes are read again on every change. UpdateReverseTink then
' rebuilds the IGRevDamArray grid from them.
Imports System.Math
Imports System.Xml.Serialization

Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds only public fields, the shape XmlSerializer writes. GlobalValues is created with each
    ''' instance, so it starts out non-Nothing.
    ''' </summary>
    <Serializable()> Public Class ACCalcINIFileClass
        Public DefaultPath As String
        Public UseXML As Boolean
        Public BaseSkill As Integer
        Public GlobalValues As New ACCalcGlobalsClass
    End Class

#Region "IG Damage Tab"

    Private Sub ImpComboBoxIGTab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpComboBoxIGTab.SelectedIndexChanged
        ' Indexes 1 to 7 set a fixed read-only value. Custom (8) unlocks the box and resets it to
        ' 0. Any other index leaves the box as it was but still recalculates.
        Select Case ImpComboBoxIGTab.SelectedIndex
            Case 0 'None
                ImpBoxIGTab.Text = 0
                ImpBoxIGTab.ReadOnly = True
            Case 1 'Bear Claw
                ImpBoxIGTab.ReadOnly = True
                ImpBoxIGTab.Text = 20
            Case 2 'Touch of Death
                ImpBoxIGTab.ReadOnly = True
                ImpBoxIGTab.Text = 50
            Case 3 'Minor Stahl
                ImpBoxIGTab.ReadOnly = True
                ImpBoxIGTab.Text = 75
            Case 4 'Popul Stahl
                ImpBoxIGTab.ReadOnly = True
                ImpBoxIGTab.Text = 100
            Case 5 'Katre Task
                ImpBoxIGTab.ReadOnly = True
                ImpBoxIGTab.Text = 150
            Case 6 'Tenfold Task
                ImpBoxIGTab.ReadOnly = True
                ImpBoxIGTab.Text = 200
            Case 7 'Shawdow Step
                ImpBoxIGTab.ReadOnly = True
                ImpBoxIGTab.Text = 225
            Case 8 'Custom
                ImpBoxIGTab.ReadOnly = False
                ImpBoxIGTab.Text = 0
        End Select
        UpdateIGTab() 'Calculations are IG not done up to this point
    End Sub

    Private Sub UpdateALTestBox()
        'AL Test
        Dim UAskill As Double = 0
        If UACheckBoxIGTab.Checked = True Then
            ' Math.Round rounds halves to even, so a buffed skill of 300 adds 15, and 250 (12.5)
            ' adds 12.
            UAskill = Round(CInt(BuffedSkillBoxIGTab.Text) / 20)
        End If

        ALTestBoxIGTab.Text = ACCalcMethodsClass.TestAL(CInt(CInt(MaxTestBoxIGTab.Text) + UAskill), CInt(CritTestBoxIGTab.Text))
    End Sub

    Private Sub MaxTestBoxIGTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaxTestBoxIGTab.Validating
        If ACCalcSharedClass.CheckValidInteger(MaxTestBoxIGTab.Text, 0, 200, True) = False Then
            ' Text that fails the range check falls back to 48, and the AL result is recomputed
            ' either way.
            MaxTestBoxIGTab.Text = 48
        End If
        UpdateALTestBox()
    End Sub

    Private Sub CritTestBoxIGTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CritTestBoxIGTab.Validating
        If ACCalcSharedClass.CheckValidInteger(CritTestBoxIGTab.Text, 0, 30000, True) = False Then
            ' Text that fails the range check falls back to 25.
            CritTestBoxIGTab.Text = 25
        End If
        UpdateALTestBox()
    End Sub

#End Region

#Region "Reverse Damage Tab"

    Private Sub UpdateReverseTink()
        Dim RevMaxdamage As Double = CDbl(RevMaxBoxIGTab.Text)
        Dim RevMindamage As Double = CDbl(RevMinBoxIGTab.Text)
        Dim index As Integer
        Dim singletinkAL, singletinkdamage, productAL, EVCoef As Double
        Dim nTinks As Integer
        nTinks = RevNTinksComboBoxIGTab.SelectedIndex + 1

        Try
            ' Gives the spread as a fraction of max: max 20 and min 10 give 0.5. A failed
            ' conversion falls back to 1.
            EVCoef = (CDbl(RevMaxBoxIGTab.Text) - CDbl(RevMinBoxIGTab.Text)) / CDbl(RevMaxBoxIGTab.Text)
        Catch
            EVCoef = 1
        End Try

        If RevSFCheckBoxIGTab.Checked = True Then
            RevMaxdamage -= 1
        End If

        'Rather Teleport rabbit (Ignore zingers for this calculation)
        If RevRabbitCheckBoxIGTab.Checked = True Then
            ' Raises the coefficient by a factor of 1.25.
            EVCoef /= 0.8
        End If

        'Zero damage
        For index = 0 To 10
            ' Clears all 11 rows first, so rows past the current tink count never keep stale
            ' values.
            IGRevDamArray(0, index).Text = "-"
            IGRevDamArray(1, index).Text = "-"
        Next

        ' Fills nTinks + 1 rows, since nTinks is the combo index plus one. With max 20, min 10 and
        ' one tink: row 0 gives AL 20, 0.5/0.8 = 0.625, damage 20 × 0.375 = 7.5. Row 1 gives AL
        ' 19, 0.5, damage 9.5.
        For index = 0 To nTinks
            singletinkAL = RevMaxdamage - index
            productAL = EVCoef / (0.8 ^ (nTinks - index))
            singletinkdamage = Round(singletinkAL * (1 - productAL), 2)
            ' With max 0, the division gives NaN or infinity instead of throwing. Every row then
            ' fails this test and shows "-".
            If singletinkdamage > 0 Then
                IGRevDamArray(0, index).Text = singletinkAL
                IGRevDamArray(1, index).Text = singletinkdamage
            Else
                IGRevDamArray(0, index).Text = "-"
                IGRevDamArray(1, index).Text = "-"
            End If
        Next

    End Sub

    Private Sub RevMaxBoxIGTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RevMaxBoxIGTab.Validating
        If ACCalcSharedClass.CheckValidDecimal(RevMaxBoxIGTab.Text, 0.5, 500, True) = False Then
            ' Values below 0.5 or unparseable text reset to 0, which blanks the whole table.
            RevMaxBoxIGTab.Text = 0
        End If
        UpdateReverseTink()
    End Sub

    Private Sub RevMinBoxIGTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RevMinBoxIGTab.Validating
        If ACCalcSharedClass.CheckValidDecimal(RevMinBoxIGTab.Text, 0, 500, True) = False Then
            RevMinBoxIGTab.Text = 0
        End If
        UpdateReverseTink()
    End Sub

    Private Sub RevRabbitCheckBoxIGTab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevRabbitCheckBoxIGTab.CheckedChanged
        UpdateReverseTink()
    End Sub

    Private Sub RevSFCheckBoxIGTab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevSFCheckBoxIGTab.CheckedChanged
        UpdateReverseTink()
    End Sub

    Private Sub RevNTinksComboBoxIGTab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevNTinksComboBoxIGTab.SelectedIndexChanged
        UpdateReverseTink()
    End Sub

#End Region

End Class
