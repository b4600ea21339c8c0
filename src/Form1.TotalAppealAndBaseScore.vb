' Sums member and support card values from the two grids into the appeal labels, then derives a
' base score from the appeal total, music coefficient and note count labels. BaseScoreCalc reads
' AppealTotalLabel.Text rather than any shared variable, so TotalAppealCalc must run first for the
' score to reflect current grid data.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Const WM_SETREDRAW As Integer = 11

    Public Sub TotalAppealCalc()
        ' apptmp is reused for every parse; TryParse sets it to 0 on failure, so blank or
        ' non-numeric cells add nothing.
        Dim apptmp As Decimal = 0
        Dim tempAP1 As Decimal = 0
        Dim tempAP2 As Decimal = 0
        Dim tempAP3 As Decimal = 0
        Dim tempAP4 As Decimal = 0
        Dim tempDa As Decimal = 0
        Dim tempLi As Decimal = 0
        Dim tempVi As Decimal = 0
        Dim tempVo As Decimal = 0
        For Each prow As DataGridViewRow In MemberDataGridView.Rows
            If Not String.IsNullOrWhiteSpace(prow.Cells(MemberSearchName.Name).Value) Then
                ' Rows 0 to 4 feed the main appeal and row 5 the guest appeal; every named row,
                ' including later ones, still adds to life and the three attribute totals.
                If prow.Index <= 4 Then
                    Decimal.TryParse(prow.Cells(MemberRevTotalApl.Name).Value, apptmp)
                    tempAP2 = tempAP2 + apptmp
                ElseIf prow.Index = 5 Then
                    Decimal.TryParse(prow.Cells(MemberRevTotalApl.Name).Value, apptmp)
                    tempAP3 = tempAP3 + apptmp
                End If
                Decimal.TryParse(prow.Cells(MemberRevLife.Name).Value, apptmp)
                tempAP4 = tempAP4 + apptmp
                Decimal.TryParse(prow.Cells(MemberRevVo.Name).Value, apptmp)
                tempVo = tempVo + apptmp
                Decimal.TryParse(prow.Cells(MemberRevDa.Name).Value, apptmp)
                tempDa = tempDa + apptmp
                Decimal.TryParse(prow.Cells(MemberRevVi.Name).Value, apptmp)
                tempVi = tempVi + apptmp
            End If
        Next
        Dim si As Integer
        si = 0
        For Each srow As DataGridViewRow In SupportDataGridView.Rows
            si += 1
            ' si is incremented before this check, so only the first ten support rows are summed
            ' and the eleventh exits the loop.
            If si >= 11 Then Exit For
            If Not String.IsNullOrWhiteSpace(srow.Cells(SupportSearchName.Name).Value) Then
                Decimal.TryParse(srow.Cells(SupportTotal.Name).Value, apptmp)
                tempAP1 = tempAP1 + apptmp
                Decimal.TryParse(srow.Cells(SupportVocal.Name).Value, apptmp)
                tempVo = tempVo + apptmp
                Decimal.TryParse(srow.Cells(SupportDance.Name).Value, apptmp)
                tempDa = tempDa + apptmp
                Decimal.TryParse(srow.Cells(SupportVisual.Name).Value, apptmp)
                tempVi = tempVi + apptmp
            End If
        Next
        AppealMainLabel.Text = tempAP2
        AppealGuestLabel.Text = tempAP3
        ' When the override is checked, the manual value replaces the summed support appeal in
        ' both its label and the total.
        If OverSupportCheckBox.Checked = True Then
            AppealSupportLabel.Text = OverSupportNumericUpDown.Value
        Else
            AppealSupportLabel.Text = tempAP1
        End If
        ' The total reads the support label back, so it includes whichever support value was
        ' chosen above.
        AppealTotalLabel.Text = tempAP2 + tempAP3 + AppealSupportLabel.Text
        AppealLifeLabel.Text = tempAP4
        AppealVocalLabel.Text = tempVo
        AppealDanceLabel.Text = tempDa
        AppealVisualLabel.Text = tempVi

        ' Coop mode zeroes the support and guest displays and keeps only main-member appeal in the
        ' total, while the life and attribute labels keep their support and guest contributions.
        If CoopModeBox.Checked = True Then
            AppealSupportLabel.Text = 0
            AppealGuestLabel.Text = 0
            AppealTotalLabel.Text = tempAP2
        End If
    End Sub

    Public Sub BaseScoreCalc()
        Dim tempBS2 As Decimal = 0
        Dim tempBS3 As Decimal = 0
        Dim tempBS4 As Decimal = 0
        Decimal.TryParse(AppealTotalLabel.Text, tempBS2)
        Decimal.TryParse(MusicCoefficientLabel.Text, tempBS3)
        Decimal.TryParse(NotesLabel.Text, tempBS4)
        ' Any zero or unparsable input yields a score of 0, which also avoids dividing by a zero
        ' note count.
        If tempBS2 = 0 OrElse tempBS3 = 0 OrElse tempBS4 = 0 Then
            BaseScoreLabel.Text = 0
            BaseScoreLabel.Tag = 0
        Else
            ' Example: appeal 25000, coefficient 1.2 and 700 notes give 42.857…, shown as 42.9,
            ' while Tag keeps the unrounded quotient.
            BaseScoreLabel.Text = Math.Round((tempBS2 * tempBS3) / (tempBS4), 1)
            BaseScoreLabel.Tag = (tempBS2 * tempBS3) / (tempBS4)
        End If


    End Sub

End Class
