' Tallies the cards in the IdolList table by rarity and by a second grouping, shows each tally as
' an owned/total label in TableLayoutPanel5, and builds a one-line summary that can be shared.
' calcStatistics does all the work in one pass. It fills parallel counting arrays, formats them,
' writes them to child controls it looks up by name, and then composes StatisticsTextBox.Text.
' Button3.Tag picks the second grouping: 0 for the Special column and 1 for the IdolType column.
' The same tag later decides which summary format is written. StatisticsCopyButton_Click only
' copies that text, so the copy reflects whatever the last calcStatistics call produced.
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds every count from scratch on each call, since all arrays are local. A row counts as
    ''' owned when IdolNum is at least 1, and rows whose Rarity is not SSR, SR, R or N are skipped
    ''' entirely.
    ''' </summary>
    Sub calcStatistics()
        ' Statistics and StatisticsOwn share one slot layout. Slot 0 is all counted cards, and
        ' slots 1 to 3 are the three groups summed over rarities. Each rarity then has four slots,
        ' a rarity total followed by its three groups: 4 to 7 for SSR, 8 to 11 for SR, 12 to 15
        ' for R and 16 to 19 for N.
        Dim Statistics(19) As Integer
        Dim StatisticsOwn(19) As Integer
        Dim StatisticsString(19) As String
        Dim StatisticsOwnString(19) As String
        ' Counts copies rather than cards by summing IdolNum: index 0 over all rarities, and 1 to
        ' 4 for SSR, SR, R and N. For example, two owned SSR rows with IdolNum 1 and 3 add 4 to
        ' both total(0) and total(1).
        Dim total(4) As Integer
        ' Layout is held off while the 25 label texts change and is resumed at the end of the
        ' method.
        Me.TableLayoutPanel5.SuspendLayout()

        ' In this mode SSR and SR rows are split by the Special value into slots for "-", "限定" and
        ' "イベント". A row with any other Special value still counts toward its rarity total but
        ' toward no group.
        If Me.Button3.Tag = 0 Then
            For Each row As IdolDBDataSet.IdolListRow In IdolDBDataSet.IdolList
                Select Case row.Rarity
                    Case "SSR"
                        Statistics(0) += 1
                        Statistics(4) += 1
                        ' Each ownership check repeats the same IdolNum >= 1 test, so
                        ' StatisticsOwn mirrors Statistics slot for slot. This keeps
                        ' StatisticsOwn(i) at or below Statistics(i) for the ratios computed
                        ' below.
                        If row.IdolNum >= 1 Then
                            StatisticsOwn(0) += 1
                            StatisticsOwn(4) += 1
                            total(0) = total(0) + row.IdolNum
                            total(1) = total(1) + row.IdolNum
                        End If
                        Select Case row.Special
                            Case "-"
                                Statistics(1) += 1
                                Statistics(5) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(1) += 1
                                    StatisticsOwn(5) += 1
                                End If
                            Case "限定"
                                Statistics(2) += 1
                                Statistics(6) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(2) += 1
                                    StatisticsOwn(6) += 1
                                End If
                            Case "イベント"
                                Statistics(3) += 1
                                Statistics(7) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(3) += 1
                                    StatisticsOwn(7) += 1
                                End If
                        End Select
                    Case "SR"
                        Statistics(0) += 1
                        Statistics(8) += 1
                        If row.IdolNum >= 1 Then
                            StatisticsOwn(0) += 1
                            StatisticsOwn(8) += 1
                            total(0) = total(0) + row.IdolNum
                            total(2) = total(2) + row.IdolNum
                        End If
                        Select Case row.Special
                            Case "-"
                                Statistics(1) += 1
                                Statistics(9) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(1) += 1
                                    StatisticsOwn(9) += 1
                                End If
                            Case "限定"
                                Statistics(2) += 1
                                Statistics(10) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(2) += 1
                                    StatisticsOwn(10) += 1
                                End If
                            Case "イベント"
                                Statistics(3) += 1
                                Statistics(11) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(3) += 1
                                    StatisticsOwn(11) += 1
                                End If
                        End Select
                    Case "R"
                        Statistics(0) += 1
                        Statistics(12) += 1
                        If row.IdolNum >= 1 Then
                            StatisticsOwn(0) += 1
                            StatisticsOwn(12) += 1
                            total(0) = total(0) + row.IdolNum
                            total(3) = total(3) + row.IdolNum
                        End If
                        ' R rows here, and N rows below, are not checked against Special. Each one
                        ' goes into the first group (slots 1 and 13, or 1 and 17), so slots 14,
                        ' 15, 18 and 19 stay at zero in this mode.
                        Statistics(1) += 1
                        Statistics(13) += 1
                        If row.IdolNum >= 1 Then
                            StatisticsOwn(1) += 1
                            StatisticsOwn(13) += 1
                        End If
                    Case "N"
                        Statistics(0) += 1
                        Statistics(16) += 1
                        If row.IdolNum >= 1 Then
                            StatisticsOwn(0) += 1
                            StatisticsOwn(16) += 1
                            total(0) = total(0) + row.IdolNum
                            total(4) = total(4) + row.IdolNum
                        End If
                        Statistics(1) += 1
                        Statistics(17) += 1
                        If row.IdolNum >= 1 Then
                            StatisticsOwn(1) += 1
                            StatisticsOwn(17) += 1
                        End If
                End Select
            Next
        ElseIf Me.Button3.Tag = 1 Then
            ' Same tally, with the second grouping taken from IdolType, and here all four rarities
            ' are split into the three groups. A Tag value other than 0 or 1 skips counting
            ' altogether, so every label shows zeros.
            For Each row As IdolDBDataSet.IdolListRow In IdolDBDataSet.IdolList
                Select Case row.Rarity
                    Case "SSR"
                        Statistics(0) += 1
                        Statistics(4) += 1
                        If row.IdolNum >= 1 Then
                            StatisticsOwn(0) += 1
                            StatisticsOwn(4) += 1
                            total(0) = total(0) + row.IdolNum
                            total(1) = total(1) + row.IdolNum
                        End If
                        Select Case row.IdolType
                            Case "キュート"
                                Statistics(1) += 1
                                Statistics(5) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(1) += 1
                                    StatisticsOwn(5) += 1
                                End If
                            Case "クール"
                                Statistics(2) += 1
                                Statistics(6) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(2) += 1
                                    StatisticsOwn(6) += 1
                                End If
                            Case "パッション"
                                Statistics(3) += 1
                                Statistics(7) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(3) += 1
                                    StatisticsOwn(7) += 1
                                End If
                        End Select
                    Case "SR"
                        Statistics(0) += 1
                        Statistics(8) += 1
                        If row.IdolNum >= 1 Then
                            StatisticsOwn(0) += 1
                            StatisticsOwn(8) += 1
                            total(0) = total(0) + row.IdolNum
                            total(2) = total(2) + row.IdolNum
                        End If
                        Select Case row.IdolType
                            Case "キュート"
                                Statistics(1) += 1
                                Statistics(9) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(1) += 1
                                    StatisticsOwn(9) += 1
                                End If
                            Case "クール"
                                Statistics(2) += 1
                                Statistics(10) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(2) += 1
                                    StatisticsOwn(10) += 1
                                End If
                            Case "パッション"
                                Statistics(3) += 1
                                Statistics(11) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(3) += 1
                                    StatisticsOwn(11) += 1
                                End If
                        End Select
                    Case "R"
                        Statistics(0) += 1
                        Statistics(12) += 1
                        If row.IdolNum >= 1 Then
                            StatisticsOwn(0) += 1
                            StatisticsOwn(12) += 1
                            total(0) = total(0) + row.IdolNum
                            total(3) = total(3) + row.IdolNum
                        End If
                        Select Case row.IdolType
                            Case "キュート"
                                Statistics(1) += 1
                                Statistics(13) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(1) += 1
                                    StatisticsOwn(13) += 1
                                End If
                            Case "クール"
                                Statistics(2) += 1
                                Statistics(14) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(2) += 1
                                    StatisticsOwn(14) += 1
                                End If
                            Case "パッション"
                                Statistics(3) += 1
                                Statistics(15) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(3) += 1
                                    StatisticsOwn(15) += 1
                                End If
                        End Select
                    Case "N"
                        Statistics(0) += 1
                        Statistics(16) += 1
                        If row.IdolNum >= 1 Then
                            StatisticsOwn(0) += 1
                            StatisticsOwn(16) += 1
                            total(0) = total(0) + row.IdolNum
                            total(4) = total(4) + row.IdolNum
                        End If
                        Select Case row.IdolType
                            Case "キュート"
                                Statistics(1) += 1
                                Statistics(17) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(1) += 1
                                    StatisticsOwn(17) += 1
                                End If
                            Case "クール"
                                Statistics(2) += 1
                                Statistics(18) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(2) += 1
                                    StatisticsOwn(18) += 1
                                End If
                            Case "パッション"
                                Statistics(3) += 1
                                Statistics(19) += 1
                                If row.IdolNum >= 1 Then
                                    StatisticsOwn(3) += 1
                                    StatisticsOwn(19) += 1
                                End If
                        End Select
                End Select
            Next
        End If
        ' Formats each slot twice: once as label text with a percentage, and once in a shorter
        ' owned/total form used only by the summary text.
        For i = 0 To 19
            ' An empty slot gets fixed text instead of a ratio, which avoids dividing zero by
            ' zero.
            If Statistics(i) = 0 Then : StatisticsString(i) = "0/0 (0%)"
                StatisticsOwnString(i) = "0/0"
            Else : StatisticsString(i) = StatisticsOwn(i) & "/" & Statistics(i) & "(" & Round(StatisticsOwn(i) / Statistics(i) * 100, 1) & "%)"
                StatisticsOwnString(i) = StatisticsOwn(i) & "/" & Statistics(i)
            End If
            ' Requires child controls named Statistics0 through Statistics19 in the panel. The
            ' name lookup returns Nothing when no control matches, and setting Text on it then
            ' throws.
            Me.TableLayoutPanel5.Controls("Statistics" & i).Text = StatisticsString(i)
        Next
        For i = 0 To 4
            ' The Integer is converted implicitly to its decimal text for StatisticsTotal0 to
            ' StatisticsTotal4.
            Me.TableLayoutPanel5.Controls("StatisticsTotal" & i).Text = total(i)
        Next
        ' The Special-mode summary reports SSR overall and limited, plus SR overall, limited and
        ' event, using slots 4, 6, 8, 10 and 11 without percentages.
        If Me.Button3.Tag = 0 Then
            StatisticsTextBox.Text = "SSR所持率 " & StatisticsOwnString(4) & "[限定 " & StatisticsOwnString(6) & "] SR所持率 " & StatisticsOwnString(8) & "[限定 " & StatisticsOwnString(10) & ",イベント " & StatisticsOwnString(11) & "] byデレステ計算機"
        Else
            ' Any tag other than 0 lands here. This format lists SSR and SR, each split into the
            ' three IdolType groups (slots 5 to 7 and 9 to 11).
            StatisticsTextBox.Text = "SSR所持率 " & StatisticsOwnString(4) & "[Cu " & StatisticsOwnString(5) & ",Co " & StatisticsOwnString(6) & ",Pa " & StatisticsOwnString(7) & "] SR所持率 " & StatisticsOwnString(8) & "[Cu " & StatisticsOwnString(9) & ",Co " & StatisticsOwnString(10) & ",Pa " & StatisticsOwnString(11) & "] byデレステ計算機"
        End If
        Me.TableLayoutPanel5.ResumeLayout()
    End Sub

    Private Sub StatisticsCopyButton_Click(sender As Object, e As EventArgs) Handles StatisticsCopyButton.Click
        ' Copies the summary as last built by calcStatistics. Clipboard.SetText rejects an empty
        ' string, so the copy only succeeds once calcStatistics has filled the box.
        Clipboard.SetText(StatisticsTextBox.Text)
    End Sub


End Class
