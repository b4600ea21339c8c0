' Ranks combinations of the checked items from two lists by replaying each combination over a
' timeline of ticks, each one tenth of the entered time. Each item name gives three parameters: a
' repeat interval from its digits, a per-tick probability from a strength keyword, and an active
' duration from a length keyword. The click handler visits every multiset of the chosen size and
' simulates every item's countdown timer tick by tick. It then averages two things over the
' timeline: the chance that at least one active item succeeds, and the share of ticks where any
' item is active. At most 1000 results are kept, each newcomer replacing the weakest once full,
' and the survivors go to the grid sorted by probability.
Imports System.Text.RegularExpressions

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Everything is local to the handler, so each click recomputes from the current checks and
    ''' inputs; only the grid is cleared and refilled.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Counts become last indices, so a list with nothing checked gives -1 and its fill loop
        ' below runs zero times.
        Dim skillNUM As Integer = CInt(CheckedListBox1.CheckedItems.Count - 1)
        Dim wepNUM As Integer = CInt(CheckedListBox2.CheckedItems.Count - 1)
        ' Last index of the merged item array: 3 checked skills and 2 weapons give 2 + 1 + 1 = 4,
        ' i.e. five slots.
        Dim ARRcomNUM As Integer = skillNUM + wepNUM + 1
        ' Items per combination; the branches below handle 1 to 4 explicitly and run the five-item
        ' level for any other value.
        Dim COMNUM As Integer = CInt(NumericUpDown10.Value)
        ' Timeline length in ticks, matching the 0.1 subtracted from each timer per tick, so an
        ' entered 60 becomes 600 ticks.
        Dim TIMEcount As Integer = CInt(NumericUpDown11.Value * 10)

        Dim COMname(ARRcomNUM) As String
        For i = 0 To skillNUM
            COMname(i) = CheckedListBox1.CheckedItems.Item(i)
        Next
        For i = 0 To wepNUM

            ' Offset by skillNUM + 1 so the second list follows the first; with the first list
            ' empty the offset is 0 and it fills from index 0.
            COMname(skillNUM + 1 + i) = CheckedListBox2.CheckedItems.Item(i)
        Next

        ' Per-item parameters kept parallel to COMname by index: repeat interval, per-tick
        ' probability and active duration.
        Dim COMcount(ARRcomNUM) As Double
        Dim COMprob(ARRcomNUM) As Double
        Dim COMhit(ARRcomNUM) As Double

        For i = 0 To ARRcomNUM
            ' Keeps only the digits as the repeat interval; digits anywhere in the name are
            ' joined, so "A1x5" gives 15, and the string result is converted implicitly to Double.
            COMcount(i) = Regex.Replace(COMname(i), "[^0-9]", "")
            ' IndexOf >= 1 needs the keyword at position 1 or later, so a keyword at the very
            ' start of the name is not recognised.
            If 1 <= COMname(i).IndexOf("高") Then
                ' "超高" contains "高", so it has to be tested inside that branch; testing it as a
                ' sibling after "高" would never reach this value.
                If 1 <= COMname(i).IndexOf("超高") Then
                    COMprob(i) = 0.8772075
                Else
                    COMprob(i) = 0.77974
                End If
            ElseIf 1 <= COMname(i).IndexOf("中") Then
                COMprob(i) = 0.6822725000000001
            ElseIf 1 <= COMname(i).IndexOf("低") Then
                ' Same nesting as above: "超低" contains "低", so the longer keyword is tested within
                ' the shorter one's branch.
                If 1 <= COMname(i).IndexOf("超低") Then
                    COMprob(i) = 0.584805
                Else
                    COMprob(i) = 0.48733750000000003
                End If
            Else
                ' No strength keyword gives probability 0, so the item never raises the combined
                ' chance even while active.
                COMprob(i) = 0
            End If
            ' Duration is a base plus Int(...) / 100 * 9; Int truncates, so 11.1 gives 11 and the
            ' duration is 2 + 0.99 = 2.99.
            If 1 <= COMname(i).IndexOf("一瞬") Then
                COMhit(i) = 2 + Int(11.1) / 100 * 9
            ElseIf 1 <= COMname(i).IndexOf("わずか") Then
                COMhit(i) = 3 + Int(16.65) / 100 * 9
            ElseIf 1 <= COMname(i).IndexOf("少し") Then
                COMhit(i) = 4 + Int(22.2) / 100 * 9
            ElseIf 1 <= COMname(i).IndexOf("しばらく") Then
                ' Int(27.75) is 27, giving 5 + 2.43 = 7.43; the five durations rise as 2.99, 4.44,
                ' 5.98, 7.43, 8.97.
                COMhit(i) = 5 + Int(27.75) / 100 * 9
            ElseIf 1 <= COMname(i).IndexOf("かなり") Then
                COMhit(i) = 6 + Int(33.3) / 100 * 9
            Else
                ' No duration keyword gives 0, so the timer is set to 0 on each trigger and the
                ' item is never counted as active.
                COMhit(i) = 0
            End If
        Next

        ' One countdown per slot of a combination, up to five; ReDim zeroes them before every
        ' combination.
        Dim REMAINtime(4) As Double
        Dim COMBO(4) As Integer
        Dim COMBOname(4) As String
        ' Number of results stored so far, which is also the next free index until the 1000-entry
        ' cap is reached.
        Dim COMBOpos As Integer = 0

        ' Sized n^COMNUM for n items, which covers every visited combination: the loops visit only
        ' non-decreasing index tuples, C(n + COMNUM - 1, COMNUM) of them, e.g. 10 of 16 slots for
        ' 4 items taken two at a time.
        Dim COMBOprob((ARRcomNUM + 1) ^ COMNUM - 1) As Double
        ' Names per stored result: first index is the slot within the combination, second is the
        ' result index.
        Dim COMBOcom(COMNUM - 1, (ARRcomNUM + 1) ^ COMNUM - 1) As String
        Dim COMBOhit((ARRcomNUM + 1) ^ COMNUM - 1) As Double


        ' Shared across all combinations; COMBOhitSUM is accumulated with += and must be zeroed
        ' after each store.
        Dim COMBOpSUM As Double
        Dim COMBOhitSUM As Double

        ' Lowest stored probability found by the replacement scan; set back to 1 before each scan.
        Dim TOPprob As Double = 1
        ' Each inner loop starts at the enclosing index, so every multiset is visited once and an
        ' item may repeat, e.g. (0,0), (0,1), (1,1) for two items taken two at a time.
        For i = 0 To ARRcomNUM
            If COMNUM = 1 Then
                ' Tick columns run 1 to TIMEcount within a bound of 1600, so the timeline can be
                ' at most 1600 ticks; column 0 is unused.
                Dim PROBSUM0(4, 1600) As Double
                ReDim REMAINtime(4)
                ' The trigger test runs before the activity test within the same tick, so the
                ' trigger tick itself already counts as active.
                For j = 1 To TIMEcount
                    ' Fires when the tick is a multiple of the interval in ticks, so an interval
                    ' of 30 fires at ticks 300 and 600. This loop starts at tick 1, so a single
                    ' item first activates after one full interval.
                    If j Mod (COMcount(i) * 10) = 0 Then
                        ' Assigning rather than adding means a trigger during an active window
                        ' restarts it instead of extending it; an interval shorter than the
                        ' duration keeps the item active without gaps.
                        REMAINtime(0) = COMhit(i)
                    End If
                    If REMAINtime(0) > 0 Then
                        ' The timer stays positive for about duration / 0.1 ticks: 2.99 gives 30
                        ' active ticks, because the 30th subtraction starts from roughly 0.09.
                        REMAINtime(0) -= 0.1
                        PROBSUM0(0, j) = COMprob(i)
                        ' A single item counts hits directly; the multi-item branches use BINmark
                        ' so that overlapping items count a tick once.
                        COMBOhitSUM += 1
                    End If
                Next j
                COMBOpSUM = 0
                For j = 1 To TIMEcount
                    COMBOpSUM += PROBSUM0(0, j)
                Next
                ' Averages over every tick, active or not. Interval 30, duration 2.99 and 600
                ' ticks fire at 300 and 600; ticks 300-329 plus 600 give 31 active, so hit share
                ' 31/600 ≈ 0.052 and probability 31 × 0.77974 / 600 ≈ 0.040.
                COMBOpSUM /= TIMEcount
                COMBOhitSUM /= TIMEcount

                ' Rounding to three decimals means close combinations can tie in the final
                ' ranking.
                COMBOpSUM = Math.Round(COMBOpSUM, 3)
                COMBOhitSUM = Math.Round(COMBOhitSUM, 3)

                ' Single-item results sit at the item's own index, with no 1000-entry cap, since
                ' there are only n of them.
                COMBOprob(i) = COMBOpSUM
                COMBOhit(i) = COMBOhitSUM

                COMBOcom(0, i) = COMname(i)

                ' The grid loop reads only indices below COMBOpos, so it must advance for these
                ' rows to appear.
                COMBOpos += 1
                COMBOhitSUM = 0
                Erase PROBSUM0
            Else
                ' j starts at i, so an item may be paired with itself.
                For j = i To ARRcomNUM
                    If COMNUM = 2 Then
                        Dim PROBSUM0(4, 1600) As Double
                        ' Set to 1 on any tick where at least one slot is active; repeated
                        ' assignment keeps it at 1, so overlaps count once.
                        Dim BINmark(1600) As Double
                        ReDim REMAINtime(4)
                        For k = 1 To TIMEcount
                            ' An interval of 0 makes the Double Mod return NaN, which never equals
                            ' 0, so such a slot never triggers.
                            If k Mod (COMcount(i) * 10) = 0 Then
                                REMAINtime(0) = COMhit(i)
                            End If
                            If REMAINtime(0) > 0 Then
                                REMAINtime(0) -= 0.1
                                PROBSUM0(0, k) = COMprob(i)
                                BINmark(k) = 1
                            End If
                            If k Mod (COMcount(j) * 10) = 0 Then
                                REMAINtime(1) = COMhit(j)
                            End If
                            If REMAINtime(1) > 0 Then
                                REMAINtime(1) -= 0.1
                                PROBSUM0(1, k) = COMprob(j)
                                BINmark(k) = 1
                            End If
                        Next k

                        ' 1 - { ( 1 - a1) * ( 1 - a2) }
                        COMBOpSUM = 0
                        For k = 1 To TIMEcount
                            ' Chance that at least one slot succeeds in the tick, treating slots
                            ' as independent; an inactive slot adds a factor of 1. An item paired
                            ' with itself at 0.4873375 gives 1 - 0.5126625² ≈ 0.737 on its active
                            ' ticks.
                            COMBOpSUM += 1 - (1 - PROBSUM0(0, k)) * (1 - PROBSUM0(1, k))
                            COMBOhitSUM += BINmark(k)
                        Next

                        COMBOpSUM /= TIMEcount
                        COMBOhitSUM /= TIMEcount
                        COMBOpSUM = Math.Round(COMBOpSUM, 3)
                        COMBOhitSUM = Math.Round(COMBOhitSUM, 3)
                        ' After 1000 stored results, a new result enters only by displacing the
                        ' lowest stored probability.
                        If COMBOpos >= 1000 Then
                            TOPprob = 1
                            ' TOPpos stays -1 only when every stored value is 1; then TOPprob
                            ' stays 1, and the test below fails because a combined probability
                            ' cannot exceed 1.
                            Dim TOPpos As Double = -1
                            For x = 0 To COMBOpos - 1
                                ' Strict > keeps the first of several equal minima as the one to
                                ' replace.
                                If TOPprob > COMBOprob(x) Then
                                    TOPprob = COMBOprob(x)
                                    TOPpos = x
                                End If
                            Next
                            ' Strictly greater is required, so a result equal to the current
                            ' minimum does not displace it.
                            If TOPprob < COMBOpSUM Then

                                ' The replaced entry keeps its index; only the grid sort at the
                                ' end puts rows in rank order.
                                COMBOprob(TOPpos) = COMBOpSUM
                                COMBOhit(TOPpos) = COMBOhitSUM
                                COMBOcom(0, TOPpos) = COMname(i)
                                COMBOcom(1, TOPpos) = COMname(j)
                            End If
                        Else
                            COMBOprob(COMBOpos) = COMBOpSUM 'SortにKeyをつけることもできる
                            COMBOhit(COMBOpos) = COMBOhitSUM
                            COMBOcom(0, COMBOpos) = COMname(i)
                            COMBOcom(1, COMBOpos) = COMname(j)
                            COMBOpos += 1
                        End If
                        ' Cleared before the next pair because the tick loop adds into it.
                        COMBOhitSUM = 0
                        Erase BINmark
                        Erase PROBSUM0
                    Else
                        ' The third index starts at j, continuing the non-decreasing order that
                        ' prevents visiting permutations of one multiset.
                        For k = j To ARRcomNUM
                            If COMNUM = 3 Then
                                Dim PROBSUM0(4, 1600) As Double
                                Dim BINmark(1600) As Double
                                ' Fresh tick arrays and zeroed timers for each triple, so nothing
                                ' carries over from the previous combination.
                                ReDim REMAINtime(4)
                                For x = 1 To TIMEcount
                                    If x Mod (COMcount(i) * 10) = 0 Then
                                        REMAINtime(0) = COMhit(i)
                                    End If
                                    If REMAINtime(0) > 0 Then
                                        REMAINtime(0) -= 0.1
                                        PROBSUM0(0, x) = COMprob(i)
                                        BINmark(x) = 1
                                    End If
                                    If x Mod (COMcount(j) * 10) = 0 Then
                                        REMAINtime(1) = COMhit(j)
                                    End If
                                    If REMAINtime(1) > 0 Then
                                        REMAINtime(1) -= 0.1
                                        PROBSUM0(1, x) = COMprob(j)
                                        BINmark(x) = 1
                                    End If
                                    If x Mod (COMcount(k) * 10) = 0 Then
                                        REMAINtime(2) = COMhit(k)
                                    End If
                                    If REMAINtime(2) > 0 Then
                                        REMAINtime(2) -= 0.1
                                        PROBSUM0(2, x) = COMprob(k)
                                        BINmark(x) = 1
                                    End If
                                Next x

                                ' 1 - { ( 1 - a1) * ( 1 - a2) }
                                COMBOpSUM = 0
                                For x = 1 To TIMEcount
                                    ' Three-way form of the complement product; each factor is 1
                                    ' while its slot is inactive.
                                    COMBOpSUM += 1 - (1 - PROBSUM0(0, x)) * (1 - PROBSUM0(1, x)) * (1 - PROBSUM0(2, x))
                                    COMBOhitSUM += BINmark(x)
                                Next

                                COMBOpSUM /= TIMEcount
                                COMBOhitSUM /= TIMEcount
                                COMBOpSUM = Math.Round(COMBOpSUM, 3)
                                COMBOhitSUM = Math.Round(COMBOhitSUM, 3)
                                ' Same cap-and-replace rule as for pairs, now writing three names.
                                If COMBOpos >= 1000 Then
                                    TOPprob = 1
                                    Dim TOPpos As Double = -1
                                    For x = 0 To COMBOpos - 1
                                        If TOPprob > COMBOprob(x) Then
                                            TOPprob = COMBOprob(x)
                                            TOPpos = x
                                        End If
                                    Next
                                    If TOPprob < COMBOpSUM Then
                                        COMBOprob(TOPpos) = COMBOpSUM
                                        COMBOhit(TOPpos) = COMBOhitSUM
                                        COMBOcom(0, TOPpos) = COMname(i)
                                        COMBOcom(1, TOPpos) = COMname(j)
                                        COMBOcom(2, TOPpos) = COMname(k)
                                    End If
                                Else
                                    COMBOprob(COMBOpos) = COMBOpSUM 'SortにKeyをつけることもできる
                                    COMBOhit(COMBOpos) = COMBOhitSUM
                                    COMBOcom(0, COMBOpos) = COMname(i)
                                    COMBOcom(1, COMBOpos) = COMname(j)
                                    COMBOcom(2, COMBOpos) = COMname(k)
                                    COMBOpos += 1
                                End If
                                COMBOhitSUM = 0
                                Erase BINmark
                                Erase PROBSUM0
                            Else
                                ' The fourth index starts at k.
                                For x = k To ARRcomNUM
                                    If COMNUM = 4 Then
                                        Dim PROBSUM0(4, 1600) As Double
                                        Dim BINmark(1600) As Double
                                        ReDim REMAINtime(4)
                                        For y = 1 To TIMEcount
                                            If y Mod (COMcount(i) * 10) = 0 Then
                                                REMAINtime(0) = COMhit(i)
                                            End If
                                            If REMAINtime(0) > 0 Then
                                                REMAINtime(0) -= 0.1
                                                PROBSUM0(0, y) = COMprob(i)
                                                BINmark(y) = 1
                                            End If
                                            If y Mod (COMcount(j) * 10) = 0 Then
                                                REMAINtime(1) = COMhit(j)
                                            End If
                                            If REMAINtime(1) > 0 Then
                                                REMAINtime(1) -= 0.1
                                                PROBSUM0(1, y) = COMprob(j)
                                                BINmark(y) = 1
                                            End If
                                            If y Mod (COMcount(k) * 10) = 0 Then
                                                REMAINtime(2) = COMhit(k)
                                            End If
                                            If REMAINtime(2) > 0 Then
                                                REMAINtime(2) -= 0.1
                                                PROBSUM0(2, y) = COMprob(k)
                                                BINmark(y) = 1
                                            End If
                                            If y Mod (COMcount(x) * 10) = 0 Then
                                                REMAINtime(3) = COMhit(x)
                                            End If
                                            If REMAINtime(3) > 0 Then
                                                REMAINtime(3) -= 0.1
                                                PROBSUM0(3, y) = COMprob(x)
                                                BINmark(y) = 1
                                            End If
                                        Next y

                                        ' 1 - { ( 1 - a1) * ( 1 - a2) }
                                        COMBOpSUM = 0
                                        For y = 1 To TIMEcount
                                            ' Four-way complement product averaged below exactly
                                            ' like the smaller cases.
                                            COMBOpSUM += 1 - (1 - PROBSUM0(0, y)) * (1 - PROBSUM0(1, y)) * (1 - PROBSUM0(2, y)) * (1 - PROBSUM0(3, y))
                                            COMBOhitSUM += BINmark(y)
                                        Next

                                        COMBOpSUM /= TIMEcount
                                        COMBOhitSUM /= TIMEcount
                                        COMBOpSUM = Math.Round(COMBOpSUM, 3)
                                        COMBOhitSUM = Math.Round(COMBOhitSUM, 3)
                                        ' Same cap-and-replace rule, four names per result.
                                        If COMBOpos >= 1000 Then
                                            TOPprob = 1
                                            Dim TOPpos As Double = -1
                                            For y = 0 To COMBOpos - 1
                                                If TOPprob > COMBOprob(y) Then
                                                    TOPprob = COMBOprob(y)
                                                    TOPpos = y
                                                End If
                                            Next
                                            If TOPprob < COMBOpSUM Then
                                                COMBOprob(TOPpos) = COMBOpSUM
                                                COMBOhit(TOPpos) = COMBOhitSUM
                                                COMBOcom(0, TOPpos) = COMname(i)
                                                COMBOcom(1, TOPpos) = COMname(j)
                                                COMBOcom(2, TOPpos) = COMname(k)
                                                COMBOcom(3, TOPpos) = COMname(x)
                                            End If
                                        Else
                                            COMBOprob(COMBOpos) = COMBOpSUM 'SortにKeyをつけることもできる
                                            COMBOhit(COMBOpos) = COMBOhitSUM
                                            COMBOcom(0, COMBOpos) = COMname(i)
                                            COMBOcom(1, COMBOpos) = COMname(j)
                                            COMBOcom(2, COMBOpos) = COMname(k)
                                            COMBOcom(3, COMBOpos) = COMname(x)
                                            COMBOpos += 1
                                        End If
                                        COMBOhitSUM = 0
                                        Erase BINmark
                                        Erase PROBSUM0
                                    Else
                                        ' The fifth level runs for any item count other than 1 to
                                        ' 4; y starts at x.
                                        For y = x To ARRcomNUM
                                            Dim PROBSUM0(4, 1600) As Double
                                            Dim BINmark(1600) As Double
                                            ReDim REMAINtime(4)
                                            For z = 1 To TIMEcount
                                                If z Mod (COMcount(i) * 10) = 0 Then
                                                    REMAINtime(0) = COMhit(i)
                                                End If
                                                If REMAINtime(0) > 0 Then
                                                    REMAINtime(0) -= 0.1
                                                    PROBSUM0(0, z) = COMprob(i)
                                                    BINmark(z) = 1
                                                End If
                                                If z Mod (COMcount(j) * 10) = 0 Then
                                                    REMAINtime(1) = COMhit(j)
                                                End If
                                                If REMAINtime(1) > 0 Then
                                                    REMAINtime(1) -= 0.1
                                                    PROBSUM0(1, z) = COMprob(j)
                                                    BINmark(z) = 1
                                                End If
                                                If z Mod (COMcount(k) * 10) = 0 Then
                                                    REMAINtime(2) = COMhit(k)
                                                End If
                                                If REMAINtime(2) > 0 Then
                                                    REMAINtime(2) -= 0.1
                                                    PROBSUM0(2, z) = COMprob(k)
                                                    BINmark(z) = 1
                                                End If
                                                If z Mod (COMcount(x) * 10) = 0 Then
                                                    REMAINtime(3) = COMhit(x)
                                                End If
                                                If REMAINtime(3) > 0 Then
                                                    REMAINtime(3) -= 0.1
                                                    PROBSUM0(3, z) = COMprob(x)
                                                    BINmark(z) = 1
                                                End If
                                                If z Mod (COMcount(y) * 10) = 0 Then
                                                    REMAINtime(4) = COMhit(y)
                                                End If
                                                If REMAINtime(4) > 0 Then
                                                    REMAINtime(4) -= 0.1
                                                    PROBSUM0(4, z) = COMprob(y)
                                                    BINmark(z) = 1
                                                End If
                                            Next z

                                            ' 1 - { ( 1 - a1) * ( 1 - a2) }
                                            COMBOpSUM = 0
                                            For z = 1 To TIMEcount
                                                ' Five-way complement product; only active slots
                                                ' lower the product and so raise the combined
                                                ' chance.
                                                COMBOpSUM += 1 - (1 - PROBSUM0(0, z)) * (1 - PROBSUM0(1, z)) * (1 - PROBSUM0(2, z)) * (1 - PROBSUM0(3, z)) * (1 - PROBSUM0(4, z))
                                                COMBOhitSUM += BINmark(z)
                                            Next

                                            COMBOpSUM /= TIMEcount
                                            COMBOhitSUM /= TIMEcount
                                            COMBOpSUM = Math.Round(COMBOpSUM, 3)
                                            COMBOhitSUM = Math.Round(COMBOhitSUM, 3)
                                            ' Same cap-and-replace rule, five names per result.
                                            If COMBOpos >= 1000 Then
                                                TOPprob = 1
                                                Dim TOPpos As Double = -1
                                                For z = 0 To COMBOpos - 1
                                                    If TOPprob > COMBOprob(z) Then
                                                        TOPprob = COMBOprob(z)
                                                        TOPpos = z
                                                    End If
                                                Next
                                                If TOPprob < COMBOpSUM Then
                                                    COMBOprob(TOPpos) = COMBOpSUM
                                                    COMBOhit(TOPpos) = COMBOhitSUM
                                                    COMBOcom(0, TOPpos) = COMname(i)
                                                    COMBOcom(1, TOPpos) = COMname(j)
                                                    COMBOcom(2, TOPpos) = COMname(k)
                                                    COMBOcom(3, TOPpos) = COMname(x)
                                                    COMBOcom(4, TOPpos) = COMname(y)
                                                End If
                                            Else
                                                COMBOprob(COMBOpos) = COMBOpSUM 'SortにKeyをつけることもできる
                                                COMBOhit(COMBOpos) = COMBOhitSUM
                                                COMBOcom(0, COMBOpos) = COMname(i)
                                                COMBOcom(1, COMBOpos) = COMname(j)
                                                COMBOcom(2, COMBOpos) = COMname(k)
                                                COMBOcom(3, COMBOpos) = COMname(x)
                                                COMBOcom(4, COMBOpos) = COMname(y)
                                                COMBOpos += 1
                                            End If
                                            COMBOhitSUM = 0
                                            Erase BINmark
                                            Erase PROBSUM0
                                        Next
                                    End If
                                Next
                            End If
                        Next
                    End If
                Next
            End If
        Next

        ' Removes the previous run's rows before writing this run's results.
        DataGridView1.Rows.Clear()
        ' Rows are written in storage order: visit order for the first 1000, with replacements in
        ' place, so the first column is a storage number, not a rank.
        For i = 0 To COMBOpos - 1
            If COMNUM = 1 Then
                ' Columns are storage number, probability, hit share, then one name per slot, so
                ' the row width follows COMNUM.
                DataGridView1.Rows.Add(i + 1, COMBOprob(i), COMBOhit(i), COMBOcom(0, i))
            Else
                If COMNUM = 2 Then
                    DataGridView1.Rows.Add(i + 1, COMBOprob(i), COMBOhit(i), COMBOcom(0, i), COMBOcom(1, i))
                Else
                    If COMNUM = 3 Then
                        DataGridView1.Rows.Add(i + 1, COMBOprob(i), COMBOhit(i), COMBOcom(0, i), COMBOcom(1, i), COMBOcom(2, i))
                    Else
                        If COMNUM = 4 Then
                            DataGridView1.Rows.Add(i + 1, COMBOprob(i), COMBOhit(i), COMBOcom(0, i), COMBOcom(1, i), COMBOcom(2, i), COMBOcom(3, i))
                        Else
                            ' Counts above 5 add no rows even though the five-item level ran for
                            ' them.
                            If COMNUM = 5 Then
                                DataGridView1.Rows.Add(i + 1, COMBOprob(i), COMBOhit(i), COMBOcom(0, i), COMBOcom(1, i), COMBOcom(2, i), COMBOcom(3, i), COMBOcom(4, i))
                            End If
                        End If
                    End If
                End If
            End If
        Next

        ' Switches to the results tab before sorting.
        TabControl1.SelectedTab = TabPage3
        ' Ranks by the probability column, highest first; this sort is the only ordering applied
        ' to the results.
        DataGridView1.Sort(DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        ' Leaves no cell current after the sort.
        DataGridView1.CurrentCell = Nothing
    End Sub
End Class
