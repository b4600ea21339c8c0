' Turns each row of DataGridView3 into event-point, final-race and skill-point figures, then
' totals the checked rows onto labels. For every row, the count in column 2, the multiplier text
' in column 3 and the rank letter in column 4 pick values from a per-scenario table keyed by the
' column 1 text. Each row's figures, scaled by its count, go into columns 6 to 8. For normal
' scenarios, a multiplier of x4 is written back into the grid as x2. Rows ticked in column 0 add
' to four running sums shown in Label21, Label16, Label18 and Label19, the middle two offset by
' NumericUpDown12 and NumericUpDown13.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' アタポン狩りに特化したコード群
    ''' </summary>

#Region "イベントポイントクリア"

    ''' <summary>
    ''' Recomputes everything from the grid on each call, so the sums start at zero and nothing is
    ''' kept between calls. Rank is set for every row, but powerrate keeps the previous row's value
    ''' (0 on the first row) when column 3 matches none of x1, x2 or x4.
    ''' </summary>
    Public Sub EventPointCalcAtapon()
        '各シナリオの最大ポイント
        '最終レースのポイント
        '必要スキルPt
        Dim pointArray(4) As Long
        Dim maxPoint As Long
        Dim finalrace As Long
        Dim needSkill As Long

        ' Play count for the current row. TryParse leaves it 0 when column 2 is blank or not a
        ' number, which zeroes that row's outputs and adds nothing to the sums.
        Dim needSkill_ As Long

        Dim powerrate As Long

        '集計用変数
        Dim maxPoint_sum As Long
        Dim finalrace_sum As Long
        Dim needSkill_sum As Long
        Dim cnum_sum As Long

        For Each Row As DataGridViewRow In Me.DataGridView3.Rows
            ' The uncommitted new row is the grid's last row, so leaving the loop there only skips
            ' it.
            If Row.IsNewRow Then Exit For

            '必要スキルPtの読込
            Integer.TryParse(CStr(Row.Cells(2).Value), needSkill_)

            'X値の処理
            Select Case Row.Cells(3).EditedFormattedValue
                Case Is = "x1"
                    powerrate = 1
                Case Is = "x2"
                    powerrate = 2
                Case Is = "x4"
                    powerrate = 4
            End Select
            'S,A,B,C判定
            Dim rank As Long
            Select Case Row.Cells(4).EditedFormattedValue
                Case Is = "S"
                    rank = 0
                Case Is = "A"
                    rank = 1
                Case Is = "B"
                    rank = 2
                Case Is = "C"
                    rank = 3
                Case Else
                    ' Index 4 holds 0 in every table below, so an unknown or empty rank earns no
                    ' points, while a normal scenario's skill cost still applies.
                    rank = 4
            End Select

            Select Case Row.Cells(1).EditedFormattedValue
                ' In normal scenarios the table gives the per-play points, and the final race
                ' earns those points again, at most doubled. The skill cost equals the number in
                ' the label. x4 is not accepted here, so it is rewritten to x2 in both the cell
                ' and powerrate before the cost is scaled below. For example, Pro(15) at rank A
                ' and x4 gives 38 points, 76 final-race points and a cost of 30 per play.
                Case Is = "Debut(10)"
                    pointArray = {25, 24, 23, 22, 0}
                    maxPoint = pointArray(rank)
                    finalrace = pointArray(rank) * Math.Min(powerrate, 2)
                    needSkill = 10
                    If powerrate = 4 Then
                        Row.Cells(3).Value = "x2"
                        powerrate = 2
                    End If
                Case Is = "Debut(11)"
                    pointArray = {28, 27, 26, 25, 0}
                    maxPoint = pointArray(rank)
                    finalrace = pointArray(rank) * Math.Min(powerrate, 2)
                    needSkill = 11
                    If powerrate = 4 Then
                        Row.Cells(3).Value = "x2"
                        powerrate = 2
                    End If
                Case Is = "Regular(12)"
                    'Debutとは出走距離が異なる
                    pointArray = {31, 30, 28, 27, 0}
                    maxPoint = pointArray(rank)
                    finalrace = pointArray(rank) * Math.Min(powerrate, 2)
                    needSkill = 12
                    If powerrate = 4 Then
                        Row.Cells(3).Value = "x2"
                        powerrate = 2
                    End If
                Case Is = "Regular(13)"
                    pointArray = {34, 33, 31, 30, 0}
                    maxPoint = pointArray(rank)
                    finalrace = pointArray(rank) * Math.Min(powerrate, 2)
                    needSkill = 13
                    If powerrate = 4 Then
                        Row.Cells(3).Value = "x2"
                        powerrate = 2
                    End If
                Case Is = "Regular(14)"
                    pointArray = {37, 36, 35, 34, 0}
                    maxPoint = pointArray(rank)
                    finalrace = pointArray(rank) * Math.Min(powerrate, 2)
                    needSkill = 14
                    If powerrate = 4 Then
                        Row.Cells(3).Value = "x2"
                        powerrate = 2
                    End If
                Case Is = "Pro(15)"
                    pointArray = {40, 38, 36, 34, 0}
                    maxPoint = pointArray(rank)
                    finalrace = pointArray(rank) * Math.Min(powerrate, 2)
                    needSkill = 15
                    If powerrate = 4 Then
                        Row.Cells(3).Value = "x2"
                        powerrate = 2
                    End If
                Case Is = "Pro(16)"
                    pointArray = {44, 42, 40, 37, 0}
                    maxPoint = pointArray(rank)
                    finalrace = pointArray(rank) * Math.Min(powerrate, 2)
                    needSkill = 16
                    If powerrate = 4 Then
                        Row.Cells(3).Value = "x2"
                        powerrate = 2
                    End If
                Case Is = "Pro(17)"
                    pointArray = {47, 45, 43, 40, 0}
                    maxPoint = pointArray(rank)
                    finalrace = pointArray(rank) * Math.Min(powerrate, 2)
                    needSkill = 17
                    If powerrate = 4 Then
                        Row.Cells(3).Value = "x2"
                        powerrate = 2
                    End If
                Case Is = "Master(18)"
                    pointArray = {50, 48, 45, 43, 0}
                    maxPoint = pointArray(rank)
                    finalrace = pointArray(rank) * Math.Min(powerrate, 2)
                    needSkill = 18
                    If powerrate = 4 Then
                        Row.Cells(3).Value = "x2"
                        powerrate = 2
                    End If
                Case Is = "Master(19)"
                    pointArray = {53, 51, 48, 46, 0}
                    maxPoint = pointArray(rank)
                    finalrace = pointArray(rank) * Math.Min(powerrate, 2)
                    needSkill = 19
                    If powerrate = 4 Then
                        Row.Cells(3).Value = "x2"
                        powerrate = 2
                    End If

                ' Event scenarios scale the table value by the full multiplier, x4 included. They
                ' record the final race as a negative amount of 75, 90, 120 or 150 times the
                ' multiplier and have no skill cost. For example, Event/Reg(90) at rank S and x2
                ' gives 340 and -180.
                Case Is = "Event/Deb(75)"
                    pointArray = {130, 124, 117, 111, 0}
                    maxPoint = pointArray(rank) * powerrate
                    finalrace = (-75) * powerrate
                    needSkill = 0

                Case Is = "Event/Reg(90)"
                    pointArray = {170, 162, 153, 145, 0}
                    maxPoint = pointArray(rank) * powerrate
                    finalrace = (-90) * powerrate
                    needSkill = 0

                Case Is = "Event/Pro(120)"
                    pointArray = {240, 228, 216, 204, 0}
                    maxPoint = pointArray(rank) * powerrate
                    finalrace = (-120) * powerrate
                    needSkill = 0

                Case Is = "Event/Mas/Mas+(150)"
                    pointArray = {320, 304, 288, 272, 0}
                    maxPoint = pointArray(rank) * powerrate
                    finalrace = (-150) * powerrate
                    needSkill = 0

                ' Unrecognized scenario text yields zero for all three figures.
                Case Else
                    maxPoint = 0
                    finalrace = 0
                    needSkill = 0
            End Select

            ' Only normal scenarios have a nonzero cost to scale here. With a count of 3, the
            ' Pro(15) example puts 114, 228 and 90 into columns 6, 7 and 8.
            needSkill = needSkill * powerrate
            Row.Cells(6).Value = maxPoint * needSkill_
            Row.Cells(7).Value = finalrace * needSkill_
            Row.Cells(8).Value = needSkill * needSkill_

            ' Column 0 is a checkbox. Unchecked rows still get columns 6 to 8 filled but stay out
            ' of the totals.
            If Row.Cells(0).EditedFormattedValue = True Then
                cnum_sum += needSkill_
                maxPoint_sum += maxPoint * needSkill_
                finalrace_sum += finalrace * needSkill_
                needSkill_sum += needSkill * needSkill_
            End If
        Next

        ' The #,0 format adds thousands separators and shows no decimals.
        Label21.Text = cnum_sum.ToString("#,0")
        ' Label16 and Label18 add the starting values held in NumericUpDown12 and NumericUpDown13.
        ' Because event final races are negative, they reduce the Label18 figure.
        Label16.Text = (NumericUpDown12.Value + maxPoint_sum).ToString("#,0")
        Label18.Text = (NumericUpDown13.Value + finalrace_sum).ToString("#,0")
        Label19.Text = needSkill_sum.ToString("#,0")
    End Sub

#End Region

End Class
