' Builds a Windows Forms tab that estimates average damage from skill, variance, armor,
' vulnerability and critical inputs, and picks the best way to spend penalty points. Each
' Validating, CheckedChanged and SelectedIndexChanged handler first corrects or fills in its own
' box. It then calls UpdateIGTab, which reads every box again and rebuilds both result grids, so
' no state is kept between runs except the control texts. All numbers pass through
' ACCalcMethodsClass.NetDamage, and IGValuesArray and IGAvgArray are filled in place. The boxes
' convert to numbers by implicit conversion, so a non-numeric text throws InvalidCastException
' while the grids are being rebuilt.
Imports System.Windows

Partial Public Class ACCalcMainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Recomputes every output box and both grids from the current inputs. The method reads only
    ''' control texts, so it can be called from any handler and in any order.
    ''' </summary>
    Private Sub UpdateIGTab()
        ' Cap on base skill, applied below. For example, a base of 550 is treated as 400 in every
        ' ladder and link formula.
        Dim CurrentSkillRank As Integer = 400

        ' Text is converted implicitly to Double. The min-hit columns use this unbuffed value,
        ' while damage uses CurrentMaxSkill.
        Dim CurrentBaseTest As Double = MaxBoxIGTab.Text
        ' Max hit plus the two bonus boxes. For example, 26 + 22 + 0 gives 48.
        Dim CurrentMaxSkill As Double = CurrentBaseTest + BDBoxIGTab.Text + BTBoxIGTab.Text
        If SFCheckBoxIGTab.Checked Then
            CurrentMaxSkill += 1
        End If
        Dim CurrentVariance As Double = VarianceBoxIGTab.Text
        If RabbitCheckBoxIGTab.Checked Then
            ' Cuts variance by a fifth. For example, 0.5 becomes 0.4.
            CurrentVariance *= 0.8
        End If

        Dim BaseSkillRank As Integer = BaseSkillBoxIGTab.Text
        Dim BuffedSkillRank As Integer = BuffedSkillBoxIGTab.Text

        Dim baseVulnPercent As Double = VulnBoxIGTab.Text
        ' CInt rounds each box half-to-even before subtracting. For example, AL 500 and Imp 225
        ' give an effective armor level of 275.
        Dim CurrentAL As Double = CInt(ALBoxIGTab.Text) - CInt(ImpBoxIGTab.Text)

        BaseSkillRank = Math.Min(BaseSkillRank, CurrentSkillRank)

        If UACheckBoxIGTab.Checked Then
            ' Uses / so the bonus may be fractional: 510 gives 25.5.
            ' UACheckBoxIGTab_CheckedChanged rounds the same quantity with Math.Round.
            CurrentMaxSkill += BuffedSkillRank / 20  'This is for UA.
        End If

        Dim CurrentMinLink As Double 'CoreCon applies to Min links
        Dim CurrentBaseLink As Double
        Dim CurrentMaxLink As Double
        Dim CurrentBottomLink As Double
        Dim CurrentCBMult As Integer

        ' The floor of (base - 40) / 60 picks the ladder step. Base 300 gives 4 and a floor of
        ' 1.75. Base 400 gives 6, which falls to Case Else and 2.5. Base below 160 gives 1 or
        ' less, which takes the lowest floor, 1.1.
        Dim CurrentRRVuln As Integer = Math.Floor((BaseSkillRank - 40) / 60)
        Dim CurrentRRMin As Double
        Select Case CurrentRRVuln
            Case Is <= 1 'So high base skills bleed into min RR vuln.
                CurrentRRMin = 1.1
            Case 2
                CurrentRRMin = 1.25
            Case 3
                CurrentRRMin = 1.5
            Case 4
                CurrentRRMin = 1.75
            Case 5
                CurrentRRMin = 2.0
            Case Else
                CurrentRRMin = 2.5
        End Select

        Dim baseCritPercent As Double = 0.1 'CoreCon does not apply to base links.
        ' Crit chance for the min-link case, never below 0.1. For example, base 400 gives 300/600
        ' = 0.5, and base 160 gives 0.1.
        CurrentMinLink = Math.Max(((BaseSkillRank - 100) / 600), baseCritPercent)

        Dim baseCritMult As Double = 2
        ' Assigning the Double to an Integer rounds half-to-even, and the result is floored at 2.
        ' For example, base 400 gives 6, base 300 gives 4.33 and so 4, and base 100 gives 1 and so
        ' 2.
        CurrentCBMult = Math.Max(((BaseSkillRank - 40) / 60), baseCritMult)

        If CurrentAL > 0 Then
            ' Positive armor divides damage down. For example, AL 275 gives 1/(1 + 4.125), about
            ' 0.195.
            CurrentBottomLink = 1 / (1 + (CurrentAL / 66.66666666666667))
            ' The skill factor 1 - (base - 160)/400 scales the armor. Base 400 gives 0.4, so AL
            ' 275 gives 1/(1 + 1.65), about 0.377. Max keeps the result no lower than the bottom
            ' link.
            CurrentBaseLink = Math.Max(1 / (1 + ((1 - ((BaseSkillRank - 160) / 400)) * CurrentAL / 66.66666666666667)), CurrentBottomLink)
        Else
            ' Zero or negative armor makes the multiplier 1 or more. For example, AL -100 gives
            ' 2.5.
            CurrentBottomLink = 1 - (CurrentAL / 66.66666666666667)
            ' With AL -100 and base 400 this gives 1.6, so Max returns the bottom value of 2.5.
            CurrentBaseLink = Math.Max(1 - ((BaseSkillRank - 160) / 400) * CurrentAL / 66.66666666666667, CurrentBottomLink)
        End If
        ' With base 400 and AL 275 this is 0.4 * 275 = 110.
        CurrentMaxLink = (1 - ((BaseSkillRank - 160) / 400)) * CurrentAL

        ' Baseline with no point spending: plain crit chance, multiplier and vulnerability against
        ' the bottom link.
        AvgDamUntinkedBoxIGTab.Text = ACCalcMethodsClass.NetDamage(CurrentMaxSkill, CurrentVariance, baseCritPercent, baseCritMult, baseVulnPercent, CurrentBottomLink)

        ARALBoxIGTab.Text = CurrentMaxLink
        RRVulnBoxIGTab.Text = CurrentRRVuln
        CritPercBoxIGTab.Text = (baseCritPercent * 100) & "%"
        CSCritPercBoxIGTab.Text = (CurrentMinLink * 100) & "%"
        CritMultBoxIGTab.Text = baseCritMult
        CBCritMultBoxIGTab.Text = CurrentCBMult
        CritDamBoxIGTab.Text = CurrentMaxSkill * baseCritMult
        CBCritDamBoxIGTab.Text = CurrentMaxSkill * CurrentCBMult

        Dim CurrentBDPoints As Integer
        Dim CurrentBDLink As Double
        Dim CurrentTestedDamage As Double

        ' For each penalty size from 1 to 10, every split between skill points (BDCount) and
        ' variance points is tried, and the best is kept. Each group writes five columns: damage,
        ' rounded min hit, max hit, skill points, variance points.
        For BDPenaltyValue As Integer = 1 To 10
            CurrentBDLink = 0
            CurrentBDPoints = 0

            ' Adding a skill point raises max skill by 1. Each penalty point left unspent on skill
            ' multiplies variance by 0.8. For example, penalty 3 with variance 0.5 gives, at
            ' BDCount 0, variance 0.5 * 0.512 = 0.256 at unchanged skill, and at BDCount 3, skill
            ' + 3 at variance 0.5.
            For BDCount As Integer = 0 To BDPenaltyValue
                CurrentTestedDamage = ACCalcMethodsClass.NetDamage(CurrentMaxSkill + BDCount, CurrentVariance * (0.8 ^ (BDPenaltyValue - BDCount)), baseCritPercent, baseCritMult, baseVulnPercent, CurrentBottomLink)
                ' The comparison is strict, so on a tie the split with fewer skill points is kept.
                ' The best starts at 0, so if every result is 0 or less the choice stays at
                ' BDCount 0.
                If CurrentTestedDamage > CurrentBDLink Then
                    CurrentBDLink = CurrentTestedDamage
                    CurrentBDPoints = BDCount
                End If
                ' Only penalty 10 fills the plain rows of IGAvgArray: one column per BDCount 0 to
                ' 10, holding max hit, min hit and damage.
                If BDPenaltyValue = 10 Then
                    ' Assigning Nothing gives Color.Empty, which clears the previous highlight so
                    ' the control falls back to its default color.
                    IGAvgArray(6, BDCount).BackColor = Nothing
                    IGAvgArray(0, BDCount).Text = CurrentBaseTest + BDCount
                    ' Min hit equals max hit times (1 - variance). For example, base 26, BDCount
                    ' 0, variance 0.5 gives variance 0.5 * 0.8^10, about 0.0537, so 26 * 0.946
                    ' rounds to 24.6.
                    IGAvgArray(1, BDCount).Text = Math.Round((CurrentBaseTest + BDCount) * (1 - (CurrentVariance * (0.8 ^ (BDPenaltyValue - BDCount)))), 2)
                    IGAvgArray(6, BDCount).Text = CurrentTestedDamage
                End If
            Next BDCount
            If BDPenaltyValue = 10 Then IGAvgArray(6, CurrentBDPoints).BackColor = Drawing.Color.FromArgb(255, 128, 128)

            ' The plain group goes in row BDPenaltyValue - 1, columns 20 to 24, so row 9 holds
            ' penalty 10. The damage is evaluated again for the chosen split.
            IGValuesArray(BDPenaltyValue - 1, 20).Text = ACCalcMethodsClass.NetDamage( _
            CurrentMaxSkill + CurrentBDPoints, CurrentVariance * (0.8 ^ (BDPenaltyValue - CurrentBDPoints)), baseCritPercent, baseCritMult, baseVulnPercent, CurrentBottomLink)
            IGValuesArray(BDPenaltyValue - 1, 21).Text = Math.Round((CurrentBaseTest + CurrentBDPoints) * _
            (1 - (CurrentVariance * (0.8 ^ (BDPenaltyValue - CurrentBDPoints)))), 2)
            IGValuesArray(BDPenaltyValue - 1, 22).Text = CurrentBaseTest + CurrentBDPoints
            IGValuesArray(BDPenaltyValue - 1, 23).Text = CurrentBDPoints
            ' Points not put into skill went to variance.
            IGValuesArray(BDPenaltyValue - 1, 24).Text = BDPenaltyValue - CurrentBDPoints

            ' The four linked groups are written to row BDPenaltyValue, columns 0 to 19, so they
            ' stop at penalty 9 and row 0 of those columns is not written here.
            If BDPenaltyValue < 10 Then

                'Check normal links
                CurrentBDLink = 0
                CurrentBDPoints = 0

                For BDCount As Integer = 0 To BDPenaltyValue
                    ' Vulnerability is raised to at least the ladder's CurrentRRMin. For example,
                    ' base 400 gives Case Else, so a vulnerability of 2.5 replaces any lower
                    ' input.
                    CurrentTestedDamage = ACCalcMethodsClass.NetDamage(CurrentMaxSkill + BDCount, CurrentVariance * (0.8 ^ (BDPenaltyValue - BDCount)), baseCritPercent, baseCritMult, Math.Max(baseVulnPercent, CurrentRRMin), CurrentBottomLink)
                    If CurrentTestedDamage > CurrentBDLink Then
                        CurrentBDLink = CurrentTestedDamage
                        CurrentBDPoints = BDCount
                    End If
                    ' Penalty 9 fills IGAvgArray rows 2 to 5, one row per linked group, for
                    ' BDCount 0 to 9.
                    If BDPenaltyValue = 9 Then
                        IGAvgArray(2, BDCount).BackColor = Nothing
                        IGAvgArray(2, BDCount).Text = CurrentTestedDamage
                    End If
                Next BDCount
                If BDPenaltyValue = 9 Then IGAvgArray(2, CurrentBDPoints).BackColor = Drawing.Color.FromArgb(255, 128, 128)

                IGValuesArray(BDPenaltyValue, 0).Text = ACCalcMethodsClass.NetDamage( _
                CurrentMaxSkill + CurrentBDPoints, CurrentVariance * (0.8 ^ (BDPenaltyValue - CurrentBDPoints)), baseCritPercent, baseCritMult, Math.Max(baseVulnPercent, CurrentRRMin), CurrentBottomLink)
                IGValuesArray(BDPenaltyValue, 1).Text = Math.Round((CurrentBaseTest + CurrentBDPoints) * _
                (1 - (CurrentVariance * (0.8 ^ (BDPenaltyValue - CurrentBDPoints)))), 2)
                IGValuesArray(BDPenaltyValue, 2).Text = CurrentBaseTest + CurrentBDPoints
                IGValuesArray(BDPenaltyValue, 3).Text = CurrentBDPoints
                IGValuesArray(BDPenaltyValue, 4).Text = BDPenaltyValue - CurrentBDPoints

                'Check Base links
                CurrentBDLink = 0
                CurrentBDPoints = 0

                For BDCount As Integer = 0 To BDPenaltyValue
                    ' Only the armor multiplier changes here: the skill-scaled CurrentBaseLink
                    ' replaces the bottom link.
                    CurrentTestedDamage = ACCalcMethodsClass.NetDamage(CurrentMaxSkill + BDCount, CurrentVariance * (0.8 ^ (BDPenaltyValue - BDCount)), baseCritPercent, baseCritMult, baseVulnPercent, CurrentBaseLink)
                    If CurrentTestedDamage > CurrentBDLink Then
                        CurrentBDLink = CurrentTestedDamage
                        CurrentBDPoints = BDCount
                    End If
                    If BDPenaltyValue = 9 Then
                        IGAvgArray(3, BDCount).BackColor = Nothing
                        IGAvgArray(3, BDCount).Text = CurrentTestedDamage
                    End If
                Next BDCount
                If BDPenaltyValue = 9 Then IGAvgArray(3, CurrentBDPoints).BackColor = Drawing.Color.FromArgb(255, 128, 128)

                IGValuesArray(BDPenaltyValue, 5).Text = ACCalcMethodsClass.NetDamage( _
                CurrentMaxSkill + CurrentBDPoints, CurrentVariance * (0.8 ^ (BDPenaltyValue - CurrentBDPoints)), baseCritPercent, baseCritMult, baseVulnPercent, CurrentBaseLink)
                IGValuesArray(BDPenaltyValue, 6).Text = Math.Round((CurrentBaseTest + CurrentBDPoints) * _
                (1 - (CurrentVariance * (0.8 ^ (BDPenaltyValue - CurrentBDPoints)))), 2)
                IGValuesArray(BDPenaltyValue, 7).Text = CurrentBaseTest + CurrentBDPoints
                IGValuesArray(BDPenaltyValue, 8).Text = CurrentBDPoints
                IGValuesArray(BDPenaltyValue, 9).Text = BDPenaltyValue - CurrentBDPoints

                'Check Min links
                CurrentBDLink = 0
                CurrentBDPoints = 0

                For BDCount As Integer = 0 To BDPenaltyValue
                    ' Only crit chance changes here, raised to at least CurrentMinLink.
                    CurrentTestedDamage = ACCalcMethodsClass.NetDamage(CurrentMaxSkill + BDCount, CurrentVariance * (0.8 ^ (BDPenaltyValue - BDCount)), Math.Max(baseCritPercent, CurrentMinLink), baseCritMult, baseVulnPercent, CurrentBottomLink)
                    If CurrentTestedDamage > CurrentBDLink Then
                        CurrentBDLink = CurrentTestedDamage
                        CurrentBDPoints = BDCount
                    End If
                    If BDPenaltyValue = 9 Then
                        IGAvgArray(4, BDCount).BackColor = Nothing
                        IGAvgArray(4, BDCount).Text = CurrentTestedDamage
                    End If
                Next BDCount
                If BDPenaltyValue = 9 Then IGAvgArray(4, CurrentBDPoints).BackColor = Drawing.Color.FromArgb(255, 128, 128)

                IGValuesArray(BDPenaltyValue, 10).Text = ACCalcMethodsClass.NetDamage( _
                CurrentMaxSkill + CurrentBDPoints, CurrentVariance * (0.8 ^ (BDPenaltyValue - CurrentBDPoints)), Math.Max(baseCritPercent, CurrentMinLink), baseCritMult, baseVulnPercent, CurrentBottomLink)
                IGValuesArray(BDPenaltyValue, 11).Text = Math.Round((CurrentBaseTest + CurrentBDPoints) * _
                (1 - (CurrentVariance * (0.8 ^ (BDPenaltyValue - CurrentBDPoints)))), 2)
                IGValuesArray(BDPenaltyValue, 12).Text = CurrentBaseTest + CurrentBDPoints
                IGValuesArray(BDPenaltyValue, 13).Text = CurrentBDPoints
                IGValuesArray(BDPenaltyValue, 14).Text = BDPenaltyValue - CurrentBDPoints

                'Check CB normal links
                CurrentBDLink = 0
                CurrentBDPoints = 0

                For BDCount As Integer = 0 To BDPenaltyValue
                    ' Only the crit multiplier changes here, raised to at least CurrentCBMult.
                    CurrentTestedDamage = ACCalcMethodsClass.NetDamage(CurrentMaxSkill + BDCount, CurrentVariance * (0.8 ^ (BDPenaltyValue - BDCount)), baseCritPercent, Math.Max(baseCritMult, CurrentCBMult), baseVulnPercent, CurrentBottomLink)
                    If CurrentTestedDamage > CurrentBDLink Then
                        CurrentBDLink = CurrentTestedDamage
                        CurrentBDPoints = BDCount
                    End If
                    If BDPenaltyValue = 9 Then
                        IGAvgArray(5, BDCount).BackColor = Nothing
                        IGAvgArray(5, BDCount).Text = CurrentTestedDamage
                    End If
                Next BDCount
                If BDPenaltyValue = 9 Then IGAvgArray(5, CurrentBDPoints).BackColor = Drawing.Color.FromArgb(255, 128, 128)

                IGValuesArray(BDPenaltyValue, 15).Text = ACCalcMethodsClass.NetDamage( _
                CurrentMaxSkill + CurrentBDPoints, CurrentVariance * (0.8 ^ (BDPenaltyValue - CurrentBDPoints)), baseCritPercent, Math.Max(baseCritMult, CurrentCBMult), baseVulnPercent, CurrentBottomLink)
                IGValuesArray(BDPenaltyValue, 16).Text = Math.Round((CurrentBaseTest + CurrentBDPoints) * _
                (1 - (CurrentVariance * (0.8 ^ (BDPenaltyValue - CurrentBDPoints)))), 2)
                IGValuesArray(BDPenaltyValue, 17).Text = CurrentBaseTest + CurrentBDPoints
                IGValuesArray(BDPenaltyValue, 18).Text = CurrentBDPoints
                IGValuesArray(BDPenaltyValue, 19).Text = BDPenaltyValue - CurrentBDPoints
            End If
        Next BDPenaltyValue

        ' Row 9 compares the five groups. The plain group there is at penalty 10 and the others
        ' are at penalty 9. The whole row is first painted pink, then the winner's five columns
        ' are repainted green.
        Dim ColumnIndex As Integer
        For ColumnIndex = 0 To 24
            IGValuesArray(9, ColumnIndex).BackColor = Drawing.Color.FromArgb(255, 128, 128)
        Next
        Dim BestDam As Double = IGValuesArray(9, 0).Text
        Dim BestNum As Integer = 0
        ' Text is compared with a Double, so the string is converted to a number and the
        ' comparison is numeric, not alphabetical. The comparison is strict, so on a tie the
        ' earlier group keeps the win.
        If IGValuesArray(9, 5).Text > BestDam Then
            BestDam = IGValuesArray(9, 5).Text
            BestNum = 5
        End If
        If IGValuesArray(9, 10).Text > BestDam Then
            BestDam = IGValuesArray(9, 10).Text
            BestNum = 10
        End If
        If IGValuesArray(9, 15).Text > BestDam Then
            BestDam = IGValuesArray(9, 15).Text
            BestNum = 15
        End If
        If IGValuesArray(9, 20).Text > BestDam Then
            BestDam = IGValuesArray(9, 20).Text
            BestNum = 20
        End If
        ' BestNum is always 0, 5, 10, 15 or 20, so BestNum + 4 stays within the 25 columns.
        IGValuesArray(9, BestNum).BackColor = Drawing.Color.LightGreen
        IGValuesArray(9, BestNum + 1).BackColor = Drawing.Color.LightGreen
        IGValuesArray(9, BestNum + 2).BackColor = Drawing.Color.LightGreen
        IGValuesArray(9, BestNum + 3).BackColor = Drawing.Color.LightGreen
        IGValuesArray(9, BestNum + 4).BackColor = Drawing.Color.LightGreen
    End Sub

    ''' <summary>
    ''' An entry that fails the check is reset to 26. Variance is then recalculated as (max - min) /
    ''' max, for example (26 - 13) / 26 = 0.5.
    ''' </summary>
    Private Sub MaxBoxIGTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MaxBoxIGTab.Validating
        If ACCalcSharedClass.CheckValidDecimal(MaxBoxIGTab.Text, 0.5, 500, True) = False Then MaxBoxIGTab.Text = 26
        Try
            VarianceBoxIGTab.Text = (MaxBoxIGTab.Text - MinBoxIGTab.Text) / MaxBoxIGTab.Text
        Catch
            VarianceBoxIGTab.Text = ""
        End Try
        UpdateIGTab()
    End Sub

    Private Sub MinBoxIGTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MinBoxIGTab.Validating
        ' An entry that fails the check falls back to 13. Variance is derived from min and max the
        ' same way as in the max handler.
        If ACCalcSharedClass.CheckValidDecimal(MinBoxIGTab.Text, 0, 500, True) = False Then MinBoxIGTab.Text = 13
        Try
            VarianceBoxIGTab.Text = (MaxBoxIGTab.Text - MinBoxIGTab.Text) / MaxBoxIGTab.Text
        Catch
            VarianceBoxIGTab.Text = ""
        End Try
        UpdateIGTab()
    End Sub

    Private Sub VarianceBoxIGTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles VarianceBoxIGTab.Validating
        ' An entry that fails the check falls back to 0.5. Here the direction is reversed and min
        ' is derived from variance: 26 * (1 - 0.5) = 13.
        If ACCalcSharedClass.CheckValidDecimal(VarianceBoxIGTab.Text, 0, 1, True) = False Then VarianceBoxIGTab.Text = 0.5
        Try
            MinBoxIGTab.Text = MaxBoxIGTab.Text * (1 - VarianceBoxIGTab.Text)
        Catch
            MinBoxIGTab.Text = ""
        End Try
        UpdateIGTab()
    End Sub

    Private Sub BaseSkillBoxIGTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles BaseSkillBoxIGTab.Validating
        ' An entry that fails the check falls back to 400. UpdateIGTab later caps any larger base
        ' at 400.
        If ACCalcSharedClass.CheckValidInteger(BaseSkillBoxIGTab.Text, 0, 700, True) = False Then BaseSkillBoxIGTab.Text = 400
        UpdateIGTab()
    End Sub

    Private Sub BuffedSkillBoxIGTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles BuffedSkillBoxIGTab.Validating
        If ACCalcSharedClass.CheckValidInteger(BuffedSkillBoxIGTab.Text, 0, 700, True) = False Then BuffedSkillBoxIGTab.Text = 500
        ' Refreshes the AL test box before the tab is rebuilt.
        UpdateALTestBox()
        UpdateIGTab()
    End Sub

    Private Sub ALBoxIGTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ALBoxIGTab.Validating
        ' An entry that fails the check falls back to 500. Negative armor is allowed and takes the
        ' other branch of the link formulas.
        If ACCalcSharedClass.CheckValidInteger(ALBoxIGTab.Text, -2000, 2000, True) = False Then ALBoxIGTab.Text = 500
        UpdateIGTab()
    End Sub

    Private Sub BDBoxIGTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles BDBoxIGTab.Validating
        ' An entry that fails the check falls back to 22, the same value as the MBD preset of
        ' BDComboBoxIGTab.
        If ACCalcSharedClass.CheckValidInteger(BDBoxIGTab.Text, 0, 30, True) = False Then BDBoxIGTab.Text = 22
        UpdateIGTab()
    End Sub

    Private Sub BTBoxIGTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles BTBoxIGTab.Validating
        If ACCalcSharedClass.CheckValidInteger(BTBoxIGTab.Text, 0, 10, True) = False Then BTBoxIGTab.Text = 0
        UpdateIGTab()
    End Sub

    Private Sub VulnBoxIGTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles VulnBoxIGTab.Validating
        ' An entry that fails the check falls back to 2.85, the same value as the MBD preset of
        ' VulnComboBoxIGTab.
        If ACCalcSharedClass.CheckValidDecimal(VulnBoxIGTab.Text, 1, 4, True) = False Then VulnBoxIGTab.Text = 2.85
        UpdateIGTab()
    End Sub

    Private Sub ImpBoxIGTab_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ImpBoxIGTab.Validating
        If ACCalcSharedClass.CheckValidInteger(ImpBoxIGTab.Text, 0, 300, True) = False Then ImpBoxIGTab.Text = 225
        UpdateIGTab()
    End Sub

    ''' <summary>
    ''' Only one of variance or min is editable at a time. The editable one drives the other through
    ''' its Validating handler.
    ''' </summary>
    Private Sub ManVarCheckBoxIGTab_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ManVarCheckBoxIGTab.CheckedChanged
        If ManVarCheckBoxIGTab.Checked = True Then
            VarianceBoxIGTab.ReadOnly = False
            MinBoxIGTab.ReadOnly = True
        Else
            VarianceBoxIGTab.ReadOnly = True
            MinBoxIGTab.ReadOnly = False
        End If
    End Sub

    Private Sub UACheckBoxIGTab_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UACheckBoxIGTab.CheckedChanged
        ' Defaults to 0 when the box is unchecked, so the test uses the plain max hit.
        Dim currentUA As Double

        If UACheckBoxIGTab.Checked = True Then
            ' Rounded half-to-even. For example, 500/20 gives 25, and 530/20 gives 26.5, which
            ' rounds to 26.
            currentUA = Math.Round(CInt(BuffedSkillBoxIGTab.Text) / 20)
        End If
        ' The AL test uses whole-number inputs, converted with CInt.
        ALTestBoxIGTab.Text = ACCalcMethodsClass.TestAL(CInt(MaxTestBoxIGTab.Text) + currentUA, CInt(CritTestBoxIGTab.Text))
        UpdateIGTab()
    End Sub

    Private Sub RabbitCheckBoxIGTab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RabbitCheckBoxIGTab.CheckedChanged
        UpdateIGTab()
    End Sub

    Private Sub SFCheckIGTab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SFCheckBoxIGTab.CheckedChanged
        UpdateIGTab()
    End Sub

    Private Sub BDComboBoxIGTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BDComboBoxIGTab.SelectedIndexChanged
        ' Each preset writes a fixed value and locks the box. Custom unlocks the box and resets it
        ' to 0. Setting Text from code does not raise Validating, so UpdateIGTab is called
        ' directly.
        Select Case BDComboBoxIGTab.SelectedIndex
            Case 0 'None
                BDBoxIGTab.ReadOnly = True
                BDBoxIGTab.Text = 0
            Case 1 'Weak
                BDBoxIGTab.ReadOnly = True
                BDBoxIGTab.Text = 2
            Case 2 'Moderate
                BDBoxIGTab.ReadOnly = True
                BDBoxIGTab.Text = 4
            Case 3 'Strong
                BDBoxIGTab.ReadOnly = True
                BDBoxIGTab.Text = 8
            Case 4 'Very Strong
                BDBoxIGTab.ReadOnly = True
                BDBoxIGTab.Text = 12
            Case 5 'Extremely Strong
                BDBoxIGTab.ReadOnly = True
                BDBoxIGTab.Text = 16
            Case 6 'Legendary
                BDBoxIGTab.ReadOnly = True
                BDBoxIGTab.Text = 20
            Case 7 'MBD
                BDBoxIGTab.ReadOnly = True
                BDBoxIGTab.Text = 22
            Case 8 'Custom
                BDBoxIGTab.ReadOnly = False
                BDBoxIGTab.Text = 0
        End Select
        UpdateIGTab()
    End Sub

    Private Sub BTComboBoxIGTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTComboBoxIGTab.SelectedIndexChanged
        ' Same pattern as the BD combo: presets of 0, 2 and 4 are locked, and Custom unlocks the
        ' box at 0.
        Select Case BTComboBoxIGTab.SelectedIndex
            Case 0  'None
                BTBoxIGTab.ReadOnly = True
                BTBoxIGTab.Text = 0
            Case 1  'Minor
                BTBoxIGTab.ReadOnly = True
                BTBoxIGTab.Text = 2
            Case 2  'Greater
                BTBoxIGTab.ReadOnly = True
                BTBoxIGTab.Text = 4
            Case 3  'Custom
                BTBoxIGTab.ReadOnly = False
                BTBoxIGTab.Text = 0
        End Select
        UpdateIGTab()
    End Sub

    Private Sub VulnComboBoxIGTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VulnComboBoxIGTab.SelectedIndexChanged
        ' Presets range from 1 to 2.85 and are locked. Custom unlocks the box and resets it to 1.
        ' Any index outside 0 to 8 leaves the box unchanged but still triggers a rebuild.
        Select Case VulnComboBoxIGTab.SelectedIndex
            Case 0 'None
                VulnBoxIGTab.ReadOnly = True
                VulnBoxIGTab.Text = 1
            Case 1 'Weak
                VulnBoxIGTab.ReadOnly = True
                VulnBoxIGTab.Text = 1.1
            Case 2 'Moderate
                VulnBoxIGTab.ReadOnly = True
                VulnBoxIGTab.Text = 1.25
            Case 3 'Strong
                VulnBoxIGTab.ReadOnly = True
                VulnBoxIGTab.Text = 1.5
            Case 4 'Very Strong
                VulnBoxIGTab.ReadOnly = True
                VulnBoxIGTab.Text = 1.75
            Case 5 'Extremely Strong
                VulnBoxIGTab.ReadOnly = True
                VulnBoxIGTab.Text = 2
            Case 6 'Legendary
                VulnBoxIGTab.ReadOnly = True
                VulnBoxIGTab.Text = 2.5
            Case 7 'MBD
                VulnBoxIGTab.ReadOnly = True
                VulnBoxIGTab.Text = 2.85
            Case 8 'Custom
                VulnBoxIGTab.ReadOnly = False
                VulnBoxIGTab.Text = 1
        End Select
        UpdateIGTab()
    End Sub

End Class
