' Computes percentage rates from up to four trainer rows for the selected training rarity and
' level, and finds how many of each trainer are needed to reach 100. The row handlers react to any
' change of a row's inputs or of the shared training inputs. They show per-copy and per-row rates
' through CalcAblLvUp, keep the rounded numbers in the labels' Tag, and re-sum all four rows into
' the totals. The button search instead scores candidate counts with TotalCalcAblLvUp, which reads
' the same controls itself and takes only the four counts, widening to more rows until the score
' reaches 100. The chosen counts are written back to the count controls, and two more buttons add
' those counts to running totals or clear them.
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Returns the combined score of four trainer rows for the counts in Num, one per row in row
    ''' order, reading every other input straight from the form. Per row the value is
    ''' Ceiling(specialty × level rate × 100 / level divisor), then multiplied by the type factor,
    ''' ceiled again and multiplied by the count. Example: training SSR at level 2, trainer "トレ(限定)"
    ''' at level 1, type checked: 0.5 × 1 × 100 / 15 = 3.33 → 4, then 4 × 1.2 = 4.8 → 5, so 3 copies
    ''' add 15.
    ''' </summary>
    Public Function TotalCalcAblLvUp(ByVal Num() As Integer) As Decimal
        TotalCalcAblLvUp = 0
        Dim CalcAblLvUp(3) As Decimal
        ' Indexed by TrainingLv.Value, so that value must lie in 0–9; level 0 divides by 1 instead
        ' of 10.
        Dim UpTable() As Decimal = {1, 10, 15, 20, 25, 30, 35, 40, 45, 50}
        ' Indexed by each trainer level, which must lie in 0–10; level 0 gives 0, so that row adds
        ' nothing whatever its count.
        Dim NumRate() As Decimal = {0, 1, 1.5, 2, 2.5, 3, 3.5, 4, 4.5, 5, 5.5}
        Dim TrainerLv(3) As Decimal
        TrainerLv(0) = Trainer1Lv.Value
        TrainerLv(1) = Trainer2Lv.Value
        TrainerLv(2) = Trainer3Lv.Value
        TrainerLv(3) = Trainer4Lv.Value
        ' These labels are matched as exact strings below, so a label that matches no Case leaves
        ' that row's specialty at 0.
        Dim TrainerRarity() As String = {Trainer1Rarity.Text, Trainer2Rarity.Text, Trainer3Rarity.Text, Trainer4Rarity.Text}
        ' Holds 1.2 when the row's type box is checked, otherwise 1; it is applied after the first
        ' ceiling, so the row rounds up a second time.
        Dim TrainerType(3) As Decimal
        If Trainer1Type.Checked = True Then
            TrainerType(0) = 1.2
        Else
            TrainerType(0) = 1
        End If
        If Trainer2Type.Checked = True Then
            TrainerType(1) = 1.2
        Else
            TrainerType(1) = 1
        End If
        If Trainer3Type.Checked = True Then
            TrainerType(2) = 1.2
        Else
            TrainerType(2) = 1
        End If
        If Trainer4Type.Checked = True Then
            TrainerType(3) = 1.2
        Else
            TrainerType(3) = 1
        End If
        ' Holds the specialty per row, chosen by the pair of training rarity and trainer label; it
        ' stays 0 when the training rarity is none of R, SR or SSR.
        Dim TrainerSpecialtyPtn(3) As Decimal
        ' This Decimal counter serves as the array index and advances once per label, so slot t
        ' lines up with trainer row t+1.
        Dim t As Decimal = 0
        For Each tntype As String In TrainerRarity
            ' Select Case True takes the first branch whose condition holds, so the outer test
            ' picks the training rarity and the inner Select picks each trainer label. Most labels
            ' give less as training rarity rises, e.g. "SSR" gives 12, 8 and 5 for R, SR and SSR
            ' training, while "スペトレ" stays 50 throughout and "マストレ(限定)" drops to 25 only for SSR.
            Select Case True
                Case TrainingRarity.Text = "R"
                    Select Case tntype
                        Case "R/ベテトレ"
                            TrainerSpecialtyPtn(t) = 5
                        Case "SR/マストレ"
                            TrainerSpecialtyPtn(t) = 8
                        Case "SSR"
                            TrainerSpecialtyPtn(t) = 12
                        Case "スペトレ"
                            TrainerSpecialtyPtn(t) = 50
                        Case "ルキトレ(限定)"
                            TrainerSpecialtyPtn(t) = 2.5
                        Case "トレ(限定)"
                            TrainerSpecialtyPtn(t) = 4
                        Case "ベテトレ(限定)"
                            TrainerSpecialtyPtn(t) = 7
                        Case "マストレ(限定)"
                            TrainerSpecialtyPtn(t) = 50
                    End Select
                Case TrainingRarity.Text = "SR"
                    Select Case tntype
                        Case "R/ベテトレ"
                            TrainerSpecialtyPtn(t) = 3
                        Case "SR/マストレ"
                            TrainerSpecialtyPtn(t) = 5
                        Case "SSR"
                            TrainerSpecialtyPtn(t) = 8
                        Case "スペトレ"
                            TrainerSpecialtyPtn(t) = 50
                        Case "ルキトレ(限定)"
                            TrainerSpecialtyPtn(t) = 1
                        Case "トレ(限定)"
                            TrainerSpecialtyPtn(t) = 2.5
                        Case "ベテトレ(限定)"
                            TrainerSpecialtyPtn(t) = 4
                        Case "マストレ(限定)"
                            TrainerSpecialtyPtn(t) = 50
                    End Select
                Case TrainingRarity.Text = "SSR"
                    Select Case tntype
                        Case "R/ベテトレ"
                            TrainerSpecialtyPtn(t) = 1
                        Case "SR/マストレ"
                            TrainerSpecialtyPtn(t) = 3
                        Case "SSR"
                            TrainerSpecialtyPtn(t) = 5
                        Case "スペトレ"
                            TrainerSpecialtyPtn(t) = 50
                        Case "ルキトレ(限定)"
                            TrainerSpecialtyPtn(t) = 0.1
                        Case "トレ(限定)"
                            TrainerSpecialtyPtn(t) = 0.5
                        Case "ベテトレ(限定)"
                            TrainerSpecialtyPtn(t) = 2.5
                        Case "マストレ(限定)"
                            TrainerSpecialtyPtn(t) = 25
                    End Select
            End Select
            t += 1
        Next
        ' Each row is ceiled before the type factor and again after it, and the sum is not rounded
        ' again.
        For i = 0 To 3
            CalcAblLvUp(i) = Math.Ceiling((TrainerSpecialtyPtn(i) * NumRate(TrainerLv(i)) * 100) / UpTable(TrainingLv.Value))
            TotalCalcAblLvUp += Math.Ceiling(CalcAblLvUp(i) * TrainerType(i)) * Num(i)
        Next
    End Function
#Region "能力レベルアップ計算"
    ''' <summary>
    ''' Recomputes row 1 on any change to its own inputs or to the shared training inputs; the other
    ''' three handlers share those training events, so a training change refreshes all four rows.
    ''' CalcAblLvUp runs twice, with count 1 for the per-copy rate and with the row's count for the
    ''' row total, and both results are divided by 100 and rounded up.
    ''' </summary>
    Private Sub AblLvUpCalcRow1(sender As Object, e As EventArgs) Handles Trainer1Rarity.SelectedIndexChanged, Trainer1Lv.ValueChanged, Trainer1Num.ValueChanged, Trainer1Type.CheckedChanged, TrainingRarity.SelectedIndexChanged, TrainingLv.ValueChanged
        ' Passed to CalcAblLvUp as a 0/1 flag, unlike the 1.2 factor that TotalCalcAblLvUp builds
        ' for the same checkbox.
        Dim TrainerType1 As Integer = 0
        Dim CalcValue As Decimal = 0
        Dim CalcAblLvUpTotal As Decimal = 0
        If Trainer1Type.Checked = True Then
            TrainerType1 = 1
        End If
        CalcValue = CalcAblLvUp(TrainingRarity.Text, Trainer1Rarity.Text, TrainingLv.Value, Trainer1Lv.Value, TrainerType1, 1)
        Trainer1Rate.Text = Format(Math.Ceiling(CalcValue / 100), "0.00") + "％"
        ' The Tag keeps the numeric value, so the total below can add rows without parsing the
        ' formatted text.
        Trainer1Rate.Tag = Math.Ceiling(CalcValue / 100)
        CalcValue = CalcAblLvUp(TrainingRarity.Text, Trainer1Rarity.Text, TrainingLv.Value, Trainer1Lv.Value, TrainerType1, Trainer1Num.Value)
        Trainer1TotalRate.Text = Format(Math.Ceiling(CalcValue / 100), "0.00") + "％"
        Trainer1TotalRate.Tag = Math.Ceiling(CalcValue / 100)
        CalcAblLvUpTotal = 0
        ' Sums all four rows' Tags, so each handler's total reflects whatever the other rows last
        ' stored; when a training input fires all four handlers, the last one to run sees every
        ' updated Tag. Scaling by 100, rounding and dividing back keeps two decimals in the shown
        ' total.
        CalcAblLvUpTotal = (Trainer1TotalRate.Tag + Trainer2TotalRate.Tag + Trainer3TotalRate.Tag + Trainer4TotalRate.Tag) * 100
        TrainingTotalNum.Text = Trainer1Num.Value + Trainer2Num.Value + Trainer3Num.Value + Trainer4Num.Value
        TrainingTotalRate.Text = Format(Math.Round(CalcAblLvUpTotal) / 100, "0.00") + "％"
    End Sub
    ''' <summary>
    ''' Same steps as row 1, applied to row 2's controls.
    ''' </summary>
    Private Sub AblLvUpCalcRow2(sender As Object, e As EventArgs) Handles TrainingRarity.SelectedIndexChanged, TrainingLv.ValueChanged, Trainer2Rarity.SelectedIndexChanged, Trainer2Type.CheckedChanged, Trainer2Lv.ValueChanged, Trainer2Num.ValueChanged
        Dim TrainerType2 As Integer = 0
        Dim CalcValue As Decimal = 0
        Dim CalcAblLvUpTotal As Decimal = 0
        If Trainer2Type.Checked = True Then
            TrainerType2 = 1
        End If
        CalcValue = CalcAblLvUp(TrainingRarity.Text, Trainer2Rarity.Text, TrainingLv.Value, Trainer2Lv.Value, TrainerType2, 1)
        Trainer2Rate.Text = Format(Math.Ceiling(CalcValue / 100), "0.00") + "％"
        Trainer2Rate.Tag = Math.Ceiling(CalcValue / 100)
        CalcValue = CalcAblLvUp(TrainingRarity.Text, Trainer2Rarity.Text, TrainingLv.Value, Trainer2Lv.Value, TrainerType2, Trainer2Num.Value)
        Trainer2TotalRate.Text = Format(Math.Ceiling(CalcValue / 100), "0.00") + "％"
        Trainer2TotalRate.Tag = Math.Ceiling(CalcValue / 100)
        CalcAblLvUpTotal = 0
        CalcAblLvUpTotal = (Trainer1TotalRate.Tag + Trainer2TotalRate.Tag + Trainer3TotalRate.Tag + Trainer4TotalRate.Tag) * 100
        TrainingTotalNum.Text = Trainer1Num.Value + Trainer2Num.Value + Trainer3Num.Value + Trainer4Num.Value
        TrainingTotalRate.Text = Format(Math.Round(CalcAblLvUpTotal) / 100, "0.00") + "％"
    End Sub
    ''' <summary>
    ''' Same steps as row 1, applied to row 3's controls.
    ''' </summary>
    Private Sub AblLvUpCalcRow3(sender As Object, e As EventArgs) Handles TrainingRarity.SelectedIndexChanged, TrainingLv.ValueChanged, Trainer3Rarity.SelectedIndexChanged, Trainer3Type.CheckedChanged, Trainer3Lv.ValueChanged, Trainer3Num.ValueChanged
        Dim TrainerType3 As Integer = 0
        Dim CalcValue As Decimal = 0
        Dim CalcAblLvUpTotal As Decimal = 0
        If Trainer3Type.Checked = True Then
            TrainerType3 = 1
        End If
        CalcValue = CalcAblLvUp(TrainingRarity.Text, Trainer3Rarity.Text, TrainingLv.Value, Trainer3Lv.Value, TrainerType3, 1)
        Trainer3Rate.Text = Format(Math.Ceiling(CalcValue / 100), "0.00") + "％"
        Trainer3Rate.Tag = Math.Ceiling(CalcValue / 100)
        CalcValue = CalcAblLvUp(TrainingRarity.Text, Trainer3Rarity.Text, TrainingLv.Value, Trainer3Lv.Value, TrainerType3, Trainer3Num.Value)
        Trainer3TotalRate.Text = Format(Math.Ceiling(CalcValue / 100), "0.00") + "％"
        Trainer3TotalRate.Tag = Math.Ceiling(CalcValue / 100)
        CalcAblLvUpTotal = 0
        CalcAblLvUpTotal = (Trainer1TotalRate.Tag + Trainer2TotalRate.Tag + Trainer3TotalRate.Tag + Trainer4TotalRate.Tag) * 100
        TrainingTotalNum.Text = Trainer1Num.Value + Trainer2Num.Value + Trainer3Num.Value + Trainer4Num.Value
        TrainingTotalRate.Text = Format(Math.Round(CalcAblLvUpTotal) / 100, "0.00") + "％"
    End Sub
    ''' <summary>
    ''' Same steps as row 1, applied to row 4's controls.
    ''' </summary>
    Private Sub AblLvUpCalcRow4(sender As Object, e As EventArgs) Handles TrainingRarity.SelectedIndexChanged, TrainingLv.ValueChanged, Trainer4Rarity.SelectedIndexChanged, Trainer4Type.CheckedChanged, Trainer4Lv.ValueChanged, Trainer4Num.ValueChanged
        Dim TrainerType4 As Integer = 0
        Dim CalcValue As Decimal = 0
        Dim CalcAblLvUpTotal As Decimal = 0
        If Trainer4Type.Checked = True Then
            TrainerType4 = 1
        End If
        CalcValue = CalcAblLvUp(TrainingRarity.Text, Trainer4Rarity.Text, TrainingLv.Value, Trainer4Lv.Value, TrainerType4, 1)
        Trainer4Rate.Text = Format(Math.Ceiling(CalcValue / 100), "0.00") + "％"
        Trainer4Rate.Tag = Math.Ceiling(CalcValue / 100)
        CalcValue = CalcAblLvUp(TrainingRarity.Text, Trainer4Rarity.Text, TrainingLv.Value, Trainer4Lv.Value, TrainerType4, Trainer4Num.Value)
        Trainer4TotalRate.Text = Format(Math.Ceiling(CalcValue / 100), "0.00") + "％"
        Trainer4TotalRate.Tag = Math.Ceiling(CalcValue / 100)
        CalcAblLvUpTotal = 0
        CalcAblLvUpTotal = (Trainer1TotalRate.Tag + Trainer2TotalRate.Tag + Trainer3TotalRate.Tag + Trainer4TotalRate.Tag) * 100
        TrainingTotalNum.Text = Trainer1Num.Value + Trainer2Num.Value + Trainer3Num.Value + Trainer4Num.Value
        TrainingTotalRate.Text = Format(Math.Round(CalcAblLvUpTotal) / 100, "0.00") + "％"
    End Sub
    ''' <summary>
    ''' Searches for counts that bring the TotalCalcAblLvUp score to 100 while using as few rows as
    ''' possible: row 1 alone, then rows 1–2, rows 1–3, and finally all four. Each later stage runs
    ''' only if the earlier one found nothing, so a row is added only when fewer rows cannot reach
    ''' 100. From the second stage on, the counts together are capped at 20.
    ''' </summary>
    Private Sub AblLvUpCalc100(sender As Object, e As EventArgs) Handles Button2.Click
        Dim OkCnt As Decimal = 0
        Dim ResultRow1 As Decimal = 0
        Dim ResultRow2 As Decimal = 0
        Dim ResultRow3 As Decimal = 0
        Dim ResultRow4 As Decimal = 0
        Dim Row1 As Decimal = 0
        Dim Row2 As Decimal = 0
        Dim Row3 As Decimal = 0
        Dim Row4 As Decimal = 0
        ' Tracks the smallest overshoot above 100 seen so far; it starts far above any reachable
        ' score, so the first hit always replaces it.
        Dim LimitTotal As Decimal = 1000000
        Dim Num(3) As Integer
        Dim CalcTotal As Decimal

        Num(0) = Row1
        Num(1) = Row2
        Num(2) = Row3
        Num(3) = Row4
        ' Tries row 1 alone, counting up, so the first count reaching 100 is the smallest one; it
        ' jumps straight to the result without comparing overshoots.
        For Row1 = 0 To 20 Step 1
            Num(0) = Row1
            Num(1) = Row2
            Num(2) = Row3
            Num(3) = Row4
            CalcTotal = TotalCalcAblLvUp(Num)
            If CalcTotal >= 100 Then GoTo SetResult
        Next Row1

        ' Tries rows 1–2 with Row1 + Row2 ≤ 20, which is 231 combinations. The overshoot test is
        ' strict, so on a tie the first combination found wins, and because Row1 counts down that
        ' is the one with more of row 1. Row3 and Row4 are still 0 here.
        For Row1 = 20 To 0 Step -1
            For Row2 = 0 To 20 - Row1 Step 1
                Num(0) = Row1
                Num(1) = Row2
                Num(2) = Row3
                Num(3) = Row4
                CalcTotal = TotalCalcAblLvUp(Num)
                If CalcTotal >= 100 Then
                    ' Marks that some combination reached 100, so the later stages are skipped.
                    OkCnt = 1
                    If LimitTotal > (CalcTotal - 100) Then
                        LimitTotal = (CalcTotal - 100)
                        ResultRow1 = Row1
                        ResultRow2 = Row2
                        ResultRow3 = Row3
                        ResultRow4 = Row4
                    End If
                End If
            Next Row2
        Next Row1
        If OkCnt >= 1 Then
            Row1 = ResultRow1
            Row2 = ResultRow2
            Row3 = ResultRow3
            Row4 = ResultRow4
        Else
            ' Tries rows 1–3 with a total of at most 20, which is 1771 combinations; Row4 stays 0
            ' and LimitTotal starts again from its sentinel.
            LimitTotal = 1000000
            For Row1 = 20 To 0 Step -1
                For Row2 = 20 - Row1 To 0 Step -1
                    For Row3 = 0 To (20 - Row1) - Row2 Step 1
                        Num(0) = Row1
                        Num(1) = Row2
                        Num(2) = Row3
                        Num(3) = Row4
                        CalcTotal = TotalCalcAblLvUp(Num)
                        If CalcTotal >= 100 Then
                            OkCnt = 1
                            If LimitTotal > (CalcTotal - 100) Then
                                LimitTotal = (CalcTotal - 100)
                                ResultRow1 = Row1
                                ResultRow2 = Row2
                                ResultRow3 = Row3
                                ResultRow4 = Row4
                            End If
                        End If
                    Next Row3
                Next Row2
            Next Row1
            If OkCnt >= 1 Then
                Row1 = ResultRow1
                Row2 = ResultRow2
                Row3 = ResultRow3
                Row4 = ResultRow4
            Else
                LimitTotal = 1000000
                ' Tries all four rows with a total of at most 20, which is 10626 combinations;
                ' this is the slowest stage, since each call reads every control again.
                For Row1 = 20 To 0 Step -1
                    For Row2 = 20 - Row1 To 0 Step -1
                        For Row3 = (20 - Row1) - Row2 To 0 Step -1
                            For Row4 = 0 To ((20 - Row1) - Row2) - Row3 Step 1
                                Num(0) = Row1
                                Num(1) = Row2
                                Num(2) = Row3
                                Num(3) = Row4
                                CalcTotal = TotalCalcAblLvUp(Num)
                                If CalcTotal >= 100 Then
                                    OkCnt = 1
                                    If LimitTotal > (CalcTotal - 100) Then
                                        LimitTotal = (CalcTotal - 100)
                                        ResultRow1 = Row1
                                        ResultRow2 = Row2
                                        ResultRow3 = Row3
                                        ResultRow4 = Row4
                                    End If
                                End If
                            Next Row4
                        Next Row3
                    Next Row2
                Next Row1
                If OkCnt >= 1 Then
                    Row1 = ResultRow1
                    Row2 = ResultRow2
                    Row3 = ResultRow3
                    Row4 = ResultRow4
                Else
                    ' No combination within 20 copies reaches 100, so every count is reset to 0.
                    MessageBox.Show("100％にできる組み合わせが見つかりませんでした。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Row1 = 0
                    Row2 = 0
                    Row3 = 0
                    Row4 = 0
                End If
            End If
        End If

' Reached either by the early jump from the row-1 loop or by falling through the stages. Writing a
' changed Value raises ValueChanged, which runs the row handlers and refreshes the shown rates.
SetResult:
        Trainer1Num.Value = Math.Ceiling(Row1)
        Trainer2Num.Value = Math.Ceiling(Row2)
        Trainer3Num.Value = Math.Ceiling(Row3)
        Trainer4Num.Value = Math.Ceiling(Row4)
    End Sub
    ''' <summary>
    ''' Adds the current counts to running totals kept in label text. With + on a String and a
    ''' number, VB adds numerically, so these labels must hold numbers.
    ''' </summary>
    Private Sub AblLvUpCalcAdd(sender As Object, e As EventArgs) Handles Button5.Click
        Trainer1NumTotal.Text += Trainer1Num.Value
        Trainer2NumTotal.Text += Trainer2Num.Value
        Trainer3NumTotal.Text += Trainer3Num.Value
        Trainer4NumTotal.Text += Trainer4Num.Value
    End Sub
    ''' <summary>
    ''' Resets the running totals built by AblLvUpCalcAdd to 0.
    ''' </summary>
    Private Sub AblLvUpCalcDel(sender As Object, e As EventArgs) Handles Button4.Click
        Trainer1NumTotal.Text = 0
        Trainer2NumTotal.Text = 0
        Trainer3NumTotal.Text = 0
        Trainer4NumTotal.Text = 0
    End Sub
#End Region
End Class
