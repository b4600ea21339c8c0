' Adds and deletes idol rows in the form's IdolList table, and estimates adjusted appeal values
' for automatic formation. The add handler builds a row from the input controls. Its key is a
' search name made from rarity, nickname and name, and a row whose key already exists is rejected.
' After the row is added, the handler calls AppealCalcFlow. The stat-box handler keeps the total
' label equal to the three stats, and the add handler stores that text in the new row. TrueAppeal
' and ReSelectSuppportForAutoSelect only compute values, and the delete handler writes its removal
' back through the table adapter.
Option Explicit On

Imports System
Imports System.Data
Imports Microsoft.VisualBasic.FileIO
Imports System.Security.Permissions
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '2013/10/18~ アイドル追加・削除　衣装跡地

    '追加
    Private Sub AddIdolButton_Click(sender As Object, e As EventArgs) Handles AddIdolButton.Click
        ' Only rarity, type and name are required; kana, nickname and every numeric box may be
        ' left at whatever they hold.
        Dim Err As Boolean = AddIdol_RarityComboBox.Text = "" Or AddIdol_IdolTypeComboBox.Text = "" Or AddIdol_IdolNameTextBox.Text = ""

        '必須項目が入力されているか
        If Err = True Then
            MsgBox("必須項目が入力されていません", vbExclamation, "エラー")
            Exit Sub
        Else
            '行を追加する
            Dim Row As DataRow = IdolDBDataSet.IdolList.NewRow
            ' The key runs "User", rarity, nickname and name together with no separator, so rarity
            ' SR, an empty nickname and name X give "UserSRX". The duplicate check below compares
            ' only this key.
            Row.Item(SearchName.Name) = "User" & AddIdol_RarityComboBox.Text & AddIdol_NickNameTextBox.Text & AddIdol_IdolNameTextBox.Text
            Row.Item(Rarity.Name) = AddIdol_RarityComboBox.Text
            Row.Item(NickName.Name) = AddIdol_NickNameTextBox.Text
            Row.Item(IdolName.Name) = AddIdol_IdolNameTextBox.Text
            Row.Item(Backup3.Name) = AddIdol_KanaTextBox.Text

            Row.Item(IdolType.Name) = AddIdol_IdolTypeComboBox.Text
            ' The new row is still detached while the table is scanned, so leaving on a duplicate
            ' discards it without changing the table.
            For Each r As DataRow In IdolDBDataSet.IdolList.Rows
                If r.Item(SearchName.Name) = Row.Item(SearchName.Name) Then
                    MsgBox("すでに登録されています", vbExclamation, "エラー")
                    Exit Sub
                End If
            Next
            Row.Item(IdolNum.Name) = AddIdol_IdolNumNumericUpDown.Value
            Row.Item(Life.Name) = NumericUpDown2.Value

            Row.Item(Vo.Name) = NumericUpDown3.Value
            Row.Item(Da.Name) = NumericUpDown4.Value
            Row.Item(Vi.Name) = NumericUpDown5.Value
            ' This is the text that NumericUpDown3_ValueChanged keeps equal to Vo + Da + Vi.
            Row.Item(TotalApl.Name) = NewIdolAplLabel.Text
            ' Skill columns are filled only when a skill type is chosen, and ability columns only
            ' when the ability level is nonzero. Otherwise those columns stay as NewRow created
            ' them.
            If ComboBox3.Text <> "" Then
                Row.Item(SklType.Name) = ComboBox3.Text
                Row.Item(SklTgt.Name) = ComboBox4.Text
                Row.Item(SklEff.Name) = NumericUpDown6.Value
            End If
            If NumericUpDown7.Value <> 0 Then
                Row.Item(AblLv.Name) = NumericUpDown7.Value
                Row.Item(AblInt.Name) = NumericUpDown8.Value
                Row.Item(AblRate.Name) = ComboBox5.Text
                Row.Item(AblDur.Name) = ComboBox6.Text
                Row.Item(AblTgt.Name) = ComboBox7.Text
                Row.Item(Backup1.Name) = NumericUpDown1.Value
                Row.Item(AblEff.Name) = NumericUpDown9.Value
            End If
            Row.Item(Voice.Name) = ComboBox8.Text
            Row.Item(SoloVer.Name) = ComboBox9.Text
            Row.Item(Special.Name) = ComboBox10.Text
            '追加した行をデータセットに追加する
            IdolDBDataSet.IdolList.Rows.Add(Row)
            ' AppealCalcFlow runs only after Rows.Add, never on the validation or duplicate exits.
            AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
            MsgBox(Row.Item(Rarity.Name) & ":" & Row.Item(NickName.Name) & Row.Item(IdolName.Name) & "　を追加しました。", MsgBoxStyle.Information, "追加完了")
        End If
    End Sub

    '内部計算見直し+オートのハーフが時々2になるバグを調整



    Function TrueAppeal(BaseApl As Decimal, SkillLevel As Decimal, EffectValue As Decimal, AblPower As Decimal, AblRate As String, SameType As Integer, SameInterval As Integer, SameMusic As Integer) As Decimal
        ' AblPower is rescaled below to 200000 / BaseApl times the given power. The result
        ' therefore equals BaseApl + 2000 × table value × MusicBonus × IntervalBack × IntervalRate
        ' × AblPower, multiplied by EffectValue / 15 in the fallback case. The added amount does
        ' not depend on BaseApl.
        Dim FinalCalc(4, 9) As Decimal
        Dim HalfCalc(4, 9) As Decimal
        Dim QuarterCalc(4, 9) As Decimal
        Dim Interval(5) As Decimal
        Dim IntervalUp(5) As Decimal
        Dim IntervalBack As Decimal
        Dim IntervalRate As Decimal
        Dim AblPower1 As Decimal
        Dim TypeBonus(4) As Decimal
        Dim MusicBonus As Decimal

        AblPower1 = AblPower
        ' SameType and SkillLevel arrive one-based and become zero-based indices into the 5×10
        ' tables. Clamping holds them to 0–4 and 0–9, and holds SameInterval to 0–5 for the
        ' six-entry interval arrays. SkillLevel 10 and SkillLevel 12 both become index 9.
        SameType -= 1
        SkillLevel -= 1

        If SameType < 0 Then SameType = 0
        If SameType > 4 Then SameType = 4
        If SkillLevel < 0 Then SkillLevel = 0
        If SkillLevel > 9 Then SkillLevel = 9
        If SameInterval < 0 Then SameInterval = 0
        If SameInterval > 5 Then SameInterval = 5

        Interval = New Decimal() {1, 1, 0.7, 0.55, 0.45, 0.4}
        IntervalUp = New Decimal() {0, 0, 0.003, 0.005, 0.01, 0.015}

        ' IntervalBack starts from a base picked by SameInterval and grows with the level index.
        ' With SameInterval 3 and index 9 it is 0.55 + 0.005 × 9 = 0.595. It becomes 0.5355 when
        ' the type index is 2, or 0.357 when the index is 3 or 4.
        IntervalBack = Interval(SameInterval) + IntervalUp(SameInterval) * SkillLevel
        If SameType = 2 Then IntervalBack *= 0.9
        If SameType >= 3 Then IntervalBack *= 0.6

        IntervalRate = 1
        ' For 0 or 1 the rate stays 1, and it then shrinks faster than linearly. A value of 2
        ' gives 1 − 0.30103 / 8 × 2 ≈ 0.925, and 5 gives 1 − 0.69897 / 8 × 5 ≈ 0.563.
        If SameInterval >= 2 Then IntervalRate = 1 - Math.Log10(SameInterval) / 8 * SameInterval

        TypeBonus = New Decimal() {0, 0.004, 0.015, 0.018, 0.02}

        '同曲
        If SameMusic = 1 Then
            MusicBonus = 1
        Else
            ' Outside the same-music case the bonus starts at 0.7 and rises per level by a step
            ' that depends on type. Type index 2 at level index 9 gives 0.7 + 0.015 × 9 = 0.835,
            ' while type index 0 stays at 0.7.
            MusicBonus = 0.7 + TypeBonus(SameType) * SkillLevel
        End If

        ' When the box is ticked, AblPower is 0 and every branch returns exactly BaseApl. When it
        ' is unticked and BaseApl is 0, the Decimal division throws DivideByZeroException.
        If AutoFormationIgnoreSkillCheckBox.Checked Then
            AblPower = 0
        Else
            AblPower = (200000 / BaseApl) * AblPower1
        End If


        ' Rows of the three tables are the zero-based type index and columns the zero-based level
        ' index. Within each table the values fall down the rows and rise along the columns.
        FinalCalc(0, 0) = 3.97
        FinalCalc(0, 1) = 4.43
        FinalCalc(0, 2) = 4.89
        FinalCalc(0, 3) = 5.35
        FinalCalc(0, 4) = 5.81
        FinalCalc(0, 5) = 6.27
        FinalCalc(0, 6) = 6.73
        FinalCalc(0, 7) = 7.19
        FinalCalc(0, 8) = 7.65
        FinalCalc(0, 9) = 8.07
        FinalCalc(1, 0) = 3.51
        FinalCalc(1, 1) = 3.81
        FinalCalc(1, 2) = 4.11
        FinalCalc(1, 3) = 4.41
        FinalCalc(1, 4) = 4.71
        FinalCalc(1, 5) = 5.01
        FinalCalc(1, 6) = 5.31
        FinalCalc(1, 7) = 5.61
        FinalCalc(1, 8) = 5.91
        FinalCalc(1, 9) = 6.23

        FinalCalc(2, 0) = 3.29
        FinalCalc(2, 1) = 3.45
        FinalCalc(2, 2) = 3.61
        FinalCalc(2, 3) = 3.77
        FinalCalc(2, 4) = 3.93
        FinalCalc(2, 5) = 4.09
        FinalCalc(2, 6) = 4.25
        FinalCalc(2, 7) = 4.41
        FinalCalc(2, 8) = 4.57
        FinalCalc(2, 9) = 4.76
        FinalCalc(3, 0) = 2.95
        FinalCalc(3, 1) = 3.06
        FinalCalc(3, 2) = 3.17
        FinalCalc(3, 3) = 3.28
        FinalCalc(3, 4) = 3.39
        FinalCalc(3, 5) = 3.5
        FinalCalc(3, 6) = 3.61
        FinalCalc(3, 7) = 3.72
        FinalCalc(3, 8) = 3.83
        FinalCalc(3, 9) = 3.97
        FinalCalc(4, 0) = 2.61
        FinalCalc(4, 1) = 2.69
        FinalCalc(4, 2) = 2.77
        FinalCalc(4, 3) = 2.85
        FinalCalc(4, 4) = 2.93
        FinalCalc(4, 5) = 3.01
        FinalCalc(4, 6) = 3.09
        FinalCalc(4, 7) = 3.17
        FinalCalc(4, 8) = 3.25
        FinalCalc(4, 9) = 3.29

        HalfCalc(0, 0) = 3.5
        HalfCalc(0, 1) = 3.9
        HalfCalc(0, 2) = 4.31
        HalfCalc(0, 3) = 4.71
        HalfCalc(0, 4) = 5.11
        HalfCalc(0, 5) = 5.51
        HalfCalc(0, 6) = 5.92
        HalfCalc(0, 7) = 6.32
        HalfCalc(0, 8) = 6.72
        HalfCalc(0, 9) = 7.13
        HalfCalc(1, 0) = 3.1
        HalfCalc(1, 1) = 3.37
        HalfCalc(1, 2) = 3.63
        HalfCalc(1, 3) = 3.9
        HalfCalc(1, 4) = 4.17
        HalfCalc(1, 5) = 4.43
        HalfCalc(1, 6) = 4.7
        HalfCalc(1, 7) = 4.97
        HalfCalc(1, 8) = 5.23
        HalfCalc(1, 9) = 5.5

        HalfCalc(2, 0) = 2.9
        HalfCalc(2, 1) = 3.04
        HalfCalc(2, 2) = 3.19
        HalfCalc(2, 3) = 3.33
        HalfCalc(2, 4) = 3.48
        HalfCalc(2, 5) = 3.62
        HalfCalc(2, 6) = 3.77
        HalfCalc(2, 7) = 3.91
        HalfCalc(2, 8) = 4.06
        HalfCalc(2, 9) = 4.2
        HalfCalc(3, 0) = 2.6
        HalfCalc(3, 1) = 2.7
        HalfCalc(3, 2) = 2.8
        HalfCalc(3, 3) = 2.9
        HalfCalc(3, 4) = 3
        HalfCalc(3, 5) = 3.1
        HalfCalc(3, 6) = 3.2
        HalfCalc(3, 7) = 3.3
        HalfCalc(3, 8) = 3.4
        HalfCalc(3, 9) = 3.5
        HalfCalc(4, 0) = 2.3
        HalfCalc(4, 1) = 2.37
        HalfCalc(4, 2) = 2.43
        HalfCalc(4, 3) = 2.5
        HalfCalc(4, 4) = 2.57
        HalfCalc(4, 5) = 2.63
        HalfCalc(4, 6) = 2.7
        HalfCalc(4, 7) = 2.77
        HalfCalc(4, 8) = 2.83
        HalfCalc(4, 9) = 2.9
        QuarterCalc(0, 0) = 2.8
        QuarterCalc(0, 1) = 3.12
        QuarterCalc(0, 2) = 3.44
        QuarterCalc(0, 3) = 3.77
        QuarterCalc(0, 4) = 4.09
        QuarterCalc(0, 5) = 4.41
        QuarterCalc(0, 6) = 4.73
        QuarterCalc(0, 7) = 5.06
        QuarterCalc(0, 8) = 5.38
        QuarterCalc(0, 9) = 5.7
        QuarterCalc(1, 0) = 2.5
        QuarterCalc(1, 1) = 2.71
        QuarterCalc(1, 2) = 2.92
        QuarterCalc(1, 3) = 3.13
        QuarterCalc(1, 4) = 3.34
        QuarterCalc(1, 5) = 3.56
        QuarterCalc(1, 6) = 3.77
        QuarterCalc(1, 7) = 3.98
        QuarterCalc(1, 8) = 4.19
        QuarterCalc(1, 9) = 4.4
        QuarterCalc(2, 0) = 2.3
        QuarterCalc(2, 1) = 2.42
        QuarterCalc(2, 2) = 2.54
        QuarterCalc(2, 3) = 2.67
        QuarterCalc(2, 4) = 2.79
        QuarterCalc(2, 5) = 2.91
        QuarterCalc(2, 6) = 3.03
        QuarterCalc(2, 7) = 3.16
        QuarterCalc(2, 8) = 3.28
        QuarterCalc(2, 9) = 3.4
        QuarterCalc(3, 0) = 2
        QuarterCalc(3, 1) = 2.1
        QuarterCalc(3, 2) = 2.2
        QuarterCalc(3, 3) = 2.3
        QuarterCalc(3, 4) = 2.4
        QuarterCalc(3, 5) = 2.5
        QuarterCalc(3, 6) = 2.6
        QuarterCalc(3, 7) = 2.7
        QuarterCalc(3, 8) = 2.8
        QuarterCalc(3, 9) = 2.9
        QuarterCalc(4, 0) = 1.8
        QuarterCalc(4, 1) = 1.87
        QuarterCalc(4, 2) = 1.93
        QuarterCalc(4, 3) = 2
        QuarterCalc(4, 4) = 2.07
        QuarterCalc(4, 5) = 2.13
        QuarterCalc(4, 6) = 2.2
        QuarterCalc(4, 7) = 2.27
        QuarterCalc(4, 8) = 2.33
        QuarterCalc(4, 9) = 2.4
        ' EffectValue 17, 15 and 12 choose the Final, Half and Quarter tables. Any other value
        ' scales the Half result linearly, so 9 gives 0.6 of it and 0 returns BaseApl. Example:
        ' BaseApl 100000, type 1, level 10, SameInterval 0, SameMusic 1, AblPower 1 and
        ' EffectValue 17 give 100000 × (1 + 8.07 × 2 / 100) = 116140.
        Select Case EffectValue
            Case 17
                TrueAppeal = BaseApl * (1 + (FinalCalc(SameType, SkillLevel) * MusicBonus * IntervalBack * IntervalRate * AblPower / 100))
            Case 15
                TrueAppeal = BaseApl * (1 + (HalfCalc(SameType, SkillLevel) * MusicBonus * IntervalBack * IntervalRate * AblPower / 100))
            Case 12
                TrueAppeal = BaseApl * (1 + (QuarterCalc(SameType, SkillLevel) * MusicBonus * IntervalBack * IntervalRate * AblPower / 100))
            Case Else
                TrueAppeal = BaseApl * (1 + ((HalfCalc(SameType, SkillLevel) * MusicBonus * IntervalBack * IntervalRate * AblPower / 100) * (EffectValue / 15)))
        End Select
    End Function

    Function ReSelectSuppportForAutoSelect(Member() As String) As Decimal
        Dim Slot As Integer
        Dim tmp As String
        Dim num As Integer
        ' TopApl holds ten values in descending order, all starting at 0. TopApl_Member holds the
        ' matching search names in step with it, but the result uses only TopApl.
        Dim TopApl(9) As Decimal
        Dim TopApl_Member(9) As String
        Dim r As IdolDBDataSet.IdolListRow
        Dim i As Integer

        '上位点数のメンバーばれ集計
        With Me.IdolDBDataSet.IdolList
            For Each r In .Rows
                ' Each row contributes IdolNum copies, minus one for every Member entry equal to
                ' its SearchName. A null IdolNum counts as 0.
                If r.IsIdolNumNull Then
                    Slot = 0
                Else
                    Slot = r.IdolNum
                End If
                If Slot > 0 Then
                    For Each tmp In Member
                        If r.SearchName = tmp Then
                            Slot -= 1
                        End If
                    Next
                    If Slot > 0 Then
                        ' Each remaining copy goes in at the first position holding a lower value,
                        ' after the later entries shift down and the tenth is dropped. Equal
                        ' values do not displace, so ties land after existing entries. Starting
                        ' from all zeros, a row with 2 copies and "500" fills positions 0 and 1.
                        For i = 0 To 9
                            While Slot > 0
                                ' Once executed, this stays in effect for the rest of the
                                ' function, so a later run-time error moves on to the next
                                ' statement.
                                On Error Resume Next
                                ' Text that does not parse leaves num at 0. Values of 0 or below
                                ' are never inserted, since every slot starts at 0.
                                Integer.TryParse(r.SupTotalApl, num)
                                If TopApl(i) < num Then
                                    If i <> 9 Then
                                        Dim i2 As Integer
                                        For i2 = 9 To (i + 1) Step -1
                                            TopApl(i2) = TopApl(i2 - 1)
                                            TopApl_Member(i2) = TopApl_Member(i2 - 1)
                                        Next
                                    End If
                                    TopApl_Member(i) = r.SearchName
                                    TopApl(i) = num
                                    Slot -= 1
                                Else
                                    Exit While
                                End If
                            End While
                        Next
                    End If
                End If
            Next
        End With

        ' The result is the sum of the ten largest values, counting repeated copies, with unfilled
        ' slots adding 0.
        ReSelectSuppportForAutoSelect = 0
        For i = 0 To 9
            ReSelectSuppportForAutoSelect = ReSelectSuppportForAutoSelect + TopApl(i)
        Next

    End Function

    Private Sub NumericUpDown3_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown3.ValueChanged, NumericUpDown4.ValueChanged, NumericUpDown5.ValueChanged
        ' For example, 5000, 6000 and 7000 give "18000", which the add handler stores as TotalApl.
        NewIdolAplLabel.Text = CStr(NumericUpDown3.Value + NumericUpDown4.Value + NumericUpDown5.Value)
    End Sub


    '削除
    Private Sub DelIdolButton_Click(sender As Object, e As EventArgs) Handles DelIdolButton.Click
        ' Any run-time error in this handler continues at the next statement instead of being
        ' raised.
        On Error Resume Next
        ' Nothing happens unless exactly one grid row is selected.
        If IdolDataGridView.SelectedRows.Count = 1 Then
            Dim result As Integer = MsgBox("下のリストで選択中のアイドルデータを削除します。", vbOKCancel + MsgBoxStyle.Question, "削除")
            If result = vbOK Then
                ' SearchName identifies the table row because the add handler keeps that key
                ' unique.
                Dim target As String = IdolDataGridView.SelectedRows(0).Cells(SearchName.Name).Value

                For Each r As DataRow In IdolDBDataSet.IdolList.Rows
                    If r.Item(SearchName.Name) = target Then
                        ' Delete marks the row, and Update writes the change to the database. Exit
                        ' Sub right after means at most one row is removed and the loop never
                        ' resumes over a changed table.
                        r.Delete()
                        IdolListTableAdapter.Update(IdolDBDataSet.IdolList)
                        MsgBox("削除が完了しました。", vbOKCancel + MsgBoxStyle.Information, "削除")
                        Exit Sub
                    End If
                Next
            Else
                Exit Sub
            End If
        End If
    End Sub


End Class
