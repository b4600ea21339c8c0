' Runs a greedy search for a stronger unit: it saves the current unit's appeal, average and
' maximum scores from the labels, and builds a candidate pool from IdolDBDataSet.IdolList with a
' DataTable filter. It then tries every pool card in every unlocked slot and keeps the swap that
' raises UnitEVA's element 7 the most, restarting after each accepted swap. BaseIdol is the
' working unit (grid rows 0–4 in indexes 0–4, row 5 in index 6, index 5 unused), and TempIdol is
' the untouched original. The result is written back with AppointMemberFromDB and rescored with
' AppealCalcFlow and CalcScore. It is then reported, or rolled back to TempIdol when the gain is
' 0.1 or less.
Option Strict On
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    '簡易編成関数
    Private Sub EasyEvaSys(sender As Object, e As EventArgs) Handles EasyEvaButton.Click
        ' The Comparison* variables hold either the best candidate found so far (unit value, card,
        ' slot) or the unit's figures before the search, which the final report uses.
        Dim ComparisonIdol As IdolDBDataSet.IdolListRow
        Dim ComparisonUnitEVA As Double
        Dim ComparisonTotalAPL, ComparisonAverageScore, ComparisonMaxScore As Integer
        Dim PreAppealTotalApl, PreAppealAverageScore, PreAppealMaxScore As Integer
        Dim BaseUnitEVA As Double
        ' BaseIdol is the unit that candidates are swapped into; TempIdol keeps the starting
        ' members so the unit can be restored when no real gain is found.
        Dim BaseIdol() As IdolDBDataSet.IdolListRow, TempIdol() As IdolDBDataSet.IdolListRow

        Dim NowTotalApl, NowAverageScore, NowMaxScore As Integer
        Dim CalcedNowUnitEva As Double

        Dim UnitElement() As Double, NowUnitEva As Double

        ' RemindSwitchChk becomes 1 only when index 0 or index 6 has the tricolor skill type, and
        ' that turns on the type-balance checks in the search.
        Dim SwitchChk, RemindSwitchChk As Integer
        Dim TrichoEvaPreUnitEva As Double
        Dim HighEvaIdolNameArray() As String
        ' LogDenomi sets the slot order of each pass (even: 4 down to 1, odd: 1 up to 4) and also
        ' limits how many passes run.
        Dim LogDenomi As Integer
        ' Counters for Overload members (First) and for life-recovery or all-round members
        ' (Second), used to keep Overload paired with a healer.
        Dim OverloadCount, LimitOverCount, FirstHurtCount, SecondHurtCount As Integer
        Dim HurtListCount, ComparisonCbxNum As Integer

        Dim TempBaseIdol As IdolDBDataSet.IdolListRow
        Dim TempBaseIdolNum As Integer

        Dim IgnoreOLIdolArray() As IdolDBDataSet.IdolListRow
        Dim SelectTxt As String

        ' Counts every candidate tried across all passes and restarts; it is reported only in
        ' AutoF mode.
        Dim SwitchTestCount As Integer
        Dim TotalAplSignOf, AverageScoreSignOf, MaxScoreSignOf, CalcedNowUnitEvaSignOf As String

        Dim processWatch As New Stopwatch
        processWatch.Start()

        ' From here any runtime error continues with the next statement instead of leaving the
        ' handler, so a failed conversion or lookup skips that assignment and the search goes on.
        On Error Resume Next

        Dim CoolCount, CuteCount, PassionCount As Integer
        Dim TrichoIdolType As String

        ' Rescore the current unit first so the three labels read below describe the members
        ' before any swap.
        AppealCalcFlow(New Integer() {0, 1, 1, 1, 1, 1, 1, 1}, 0)
        TempBaseIdolNum = 0
        ' CalcScore gets 1 instead of 0 when EvaAbl10CheckBox is checked; the same value is reused
        ' for every later rescoring, so the before and after figures are comparable.
        If EvaAbl10CheckBox.Checked = True Then
            TempBaseIdolNum = 1
        End If
        CalcScore(TempBaseIdolNum)

        ComparisonTotalAPL = CInt(AppealTotalLabel.Text)
        ComparisonAverageScore = CInt(AverageScoreLabel.Text)
        ComparisonMaxScore = CInt(MaxScoreLabel.Text)

        ReDim TempIdol(6)
        ReDim UnitElement(7)

        'IgnoreOLIdolArrayで最終評価をするときのStatPatternを選択
        If EvaIgnoreOLCheckBox.Checked = True Then
            ' The four filters differ only in whether Overload (dropped when EvaIgnoreOLCheckBox
            ' is checked) and Concentration (dropped when EvaIgnoreConceCheckBox is checked) are
            ' allowed skill targets; all of them require IdolNum >= 1 and SSR rarity.
            If EvaIgnoreConceCheckBox.Checked = True Then
                SelectTxt = "IdolNum >= 1 AND Rarity = 'SSR' AND " & _
                    "(AblTgt = 'スコアアップ' OR AblTgt = 'コンボボーナス' OR AblTgt = 'オールラウンド' OR " & _
                    "AblTgt = 'キュートフォーカス' OR AblTgt = 'クールフォーカス' OR AblTgt = 'パッションフォーカス' OR " & _
                    "AblTgt = 'スキルブースト')"
            Else
                SelectTxt = "IdolNum >= 1 AND Rarity = 'SSR' AND " & _
                    "(AblTgt = 'スコアアップ' OR AblTgt = 'コンボボーナス' OR AblTgt = 'オールラウンド' OR " & _
                    "AblTgt = 'キュートフォーカス' OR AblTgt = 'クールフォーカス' OR AblTgt = 'パッションフォーカス' OR " & _
                    "AblTgt = 'コンセントレーション' OR AblTgt = 'スキルブースト')"
            End If
        Else
            If EvaIgnoreConceCheckBox.Checked = True Then
                SelectTxt = "IdolNum >= 1 AND Rarity = 'SSR' AND " & _
                    "(AblTgt = 'スコアアップ' OR AblTgt = 'コンボボーナス' OR AblTgt = 'オーバーロード' OR AblTgt = 'オールラウンド' OR " & _
                    "AblTgt = 'キュートフォーカス' OR AblTgt = 'クールフォーカス' OR AblTgt = 'パッションフォーカス' OR " & _
                    "AblTgt = 'スキルブースト')"
            Else
                SelectTxt = "IdolNum >= 1 AND Rarity = 'SSR' AND " & _
                    "(AblTgt = 'スコアアップ' OR AblTgt = 'コンボボーナス' OR AblTgt = 'オーバーロード' OR AblTgt = 'オールラウンド' OR " & _
                    "AblTgt = 'キュートフォーカス' OR AblTgt = 'クールフォーカス' OR AblTgt = 'パッションフォーカス' OR " & _
                    "AblTgt = 'コンセントレーション' OR AblTgt = 'スキルブースト')"
            End If
        End If
        ' DataTable.Select returns the matching rows as DataRow(), and the cast gives typed rows;
        ' this array is the candidate pool for every slot and every pass.
        IgnoreOLIdolArray = CType(IdolDBDataSet.IdolList.Select(SelectTxt), IdolDBDataSet.IdolListRow())
        ' When fewer than 20 SSR rows match, the same filter is rerun with SR allowed too; for
        ' example, 12 SSR matches trigger the wider query.
        If IgnoreOLIdolArray.Length < 20 Then
            If EvaIgnoreOLCheckBox.Checked = True Then
                If EvaIgnoreConceCheckBox.Checked = True Then
                    SelectTxt = "IdolNum >= 1 AND (Rarity = 'SSR' OR Rarity = 'SR') AND " & _
                        "(AblTgt = 'スコアアップ' OR AblTgt = 'コンボボーナス' OR AblTgt = 'オールラウンド' OR " & _
                        "AblTgt = 'キュートフォーカス' OR AblTgt = 'クールフォーカス' OR AblTgt = 'パッションフォーカス' OR " & _
                        "AblTgt = 'スキルブースト')"
                Else
                    SelectTxt = "IdolNum >= 1 AND (Rarity = 'SSR' OR Rarity = 'SR') AND " & _
                        "(AblTgt = 'スコアアップ' OR AblTgt = 'コンボボーナス' OR AblTgt = 'オールラウンド' OR " & _
                        "AblTgt = 'キュートフォーカス' OR AblTgt = 'クールフォーカス' OR AblTgt = 'パッションフォーカス' OR " & _
                        "AblTgt = 'コンセントレーション' OR AblTgt = 'スキルブースト')"
                End If
            Else
                If EvaIgnoreConceCheckBox.Checked = True Then
                    SelectTxt = "IdolNum >= 1 AND (Rarity = 'SSR' OR Rarity = 'SR') AND " & _
                        "(AblTgt = 'スコアアップ' OR AblTgt = 'コンボボーナス' OR AblTgt = 'オーバーロード' OR AblTgt = 'オールラウンド' OR " & _
                        "AblTgt = 'キュートフォーカス' OR AblTgt = 'クールフォーカス' OR AblTgt = 'パッションフォーカス' OR " & _
                        "AblTgt = 'スキルブースト')"
                Else
                    SelectTxt = "IdolNum >= 1 AND (Rarity = 'SSR' OR Rarity = 'SR') AND " & _
                        "(AblTgt = 'スコアアップ' OR AblTgt = 'コンボボーナス' OR AblTgt = 'オーバーロード' OR AblTgt = 'オールラウンド' OR " & _
                        "AblTgt = 'キュートフォーカス' OR AblTgt = 'クールフォーカス' OR AblTgt = 'パッションフォーカス' OR " & _
                        "AblTgt = 'コンセントレーション' OR AblTgt = 'スキルブースト')"
                End If
            End If
            IgnoreOLIdolArray = CType(IdolDBDataSet.IdolList.Select(SelectTxt), IdolDBDataSet.IdolListRow())
        End If

        ' Grid rows 0–4 go to indexes 0–4 and row 5 goes to index 6, so index 5 stays Nothing; the
        ' type-counting loops below skip index 5 to match.
        ReDim BaseIdol(6)
        BaseIdol(0) = IdolDBDataSet.IdolList.FindBySearchName(CStr(MemberDataGridView.Rows(0).Cells(MemberSearchName.Name).Value))
        TempIdol(0) = IdolDBDataSet.IdolList.FindBySearchName(CStr(MemberDataGridView.Rows(0).Cells(MemberSearchName.Name).Value))
        For BoxItemCount = 1 To 4
            BaseIdol(BoxItemCount) = IdolDBDataSet.IdolList.FindBySearchName(CStr(MemberDataGridView.Rows(BoxItemCount).Cells(MemberSearchName.Name).Value))
            TempIdol(BoxItemCount) = IdolDBDataSet.IdolList.FindBySearchName(CStr(MemberDataGridView.Rows(BoxItemCount).Cells(MemberSearchName.Name).Value))
        Next
        BaseIdol(6) = IdolDBDataSet.IdolList.FindBySearchName(CStr(MemberDataGridView.Rows(5).Cells(MemberSearchName.Name).Value))
        TempIdol(6) = IdolDBDataSet.IdolList.FindBySearchName(CStr(MemberDataGridView.Rows(5).Cells(MemberSearchName.Name).Value))

        'ベースユニット情報取得
        UnitElement = UnitEVA(BaseIdol, 0)
        ' The evaluation of the full starting unit, rounded to 3 places, is the reference for the
        ' final gain.
        BaseUnitEVA = Math.Round(UnitElement(7), 3)

        '検証用アイドル情報取得
        For BoxItemCount = 1 To 4
            ' Checked entries keep their member; unchecked slots are emptied so the search refills
            ' them from the pool, and only these unchecked slots are tried below.
            If EvaLockCheckedListBox.GetItemChecked(BoxItemCount - 1) = True Then
                BaseIdol(BoxItemCount) = IdolDBDataSet.IdolList.FindBySearchName(CStr(MemberDataGridView.Rows(BoxItemCount).Cells(MemberSearchName.Name).Value))
            Else
                BaseIdol(BoxItemCount) = Nothing
            End If
        Next
        ' The evaluation of this partial unit is the first value a candidate must beat.
        UnitElement = UnitEVA(BaseIdol, 0)

        ' A tricolor skill in index 0 or index 6 enables the type checks; AppealCalc(0, 1) is
        ' called once for each such member.
        If BaseIdol(0) IsNot Nothing Then
            If BaseIdol(0).SklType = "トリコロール" Then
                RemindSwitchChk = 1
                AppealCalc(0, 1)
            End If
        End If
        If BaseIdol(6) IsNot Nothing Then
            If BaseIdol(6).SklType = "トリコロール" Then
                RemindSwitchChk = 1
                AppealCalc(0, 1)
            End If
        End If

        ComparisonUnitEVA = UnitElement(7)
        SwitchChk = 0
        TrichoEvaPreUnitEva = 99999999
        ComparisonCbxNum = 0
        HighEvaIdolNameArray = New String(4) {}
        ' Starting at 30 allows at most 30 passes that test candidates: each pass decrements it,
        ' and the pass that brings it to -1 exits before testing anything.
        LogDenomi = 30
        Dim CbxList As New ArrayList()
        For CannotSwitchBoxCount = 1 To 4
            If EvaLockCheckedListBox.GetItemChecked(CannotSwitchBoxCount - 1) = False Then
                CbxList.Add(CannotSwitchBoxCount)
            End If
        Next
        SwitchTestCount = 0
' Every accepted swap and every type-driven restart comes back here; ComparisonUnitEVA is not
' reset, so each later swap must beat the best value seen so far.
SwitchRestart:
        OverloadCount = 0
        LimitOverCount = 0
        FirstHurtCount = 0
        SecondHurtCount = 0
        ' Recollect the names in indexes 0–4 so a card already in the unit is skipped, and recount
        ' Overload and healer members; index 6 is not part of either.
        For HighEvaIdolArrayCount = 0 To 4
            If BaseIdol(HighEvaIdolArrayCount) Is Nothing Then
                HighEvaIdolNameArray(HighEvaIdolArrayCount) = ""
            Else
                HighEvaIdolNameArray(HighEvaIdolArrayCount) = BaseIdol(HighEvaIdolArrayCount).SearchName
                If BaseIdol(HighEvaIdolArrayCount).AblTgt = "オーバーロード" Then
                    OverloadCount = OverloadCount + 1
                ElseIf BaseIdol(HighEvaIdolArrayCount).AblTgt = "ライフ回復" OrElse BaseIdol(HighEvaIdolArrayCount).AblTgt = "オールラウンド" Then
                    LimitOverCount = LimitOverCount + 1
                End If
            End If
        Next

        CbxList.Clear()
        '検証順の決定
        If LogDenomi Mod 2 = 1 Then
            For CbxCount = 1 To 4
                If EvaLockCheckedListBox.GetItemChecked(CbxCount - 1) = False Then
                    CbxList.Add(CbxCount)
                End If
            Next
        Else
            For CbxCount = 4 To 1 Step -1
                If EvaLockCheckedListBox.GetItemChecked(CbxCount - 1) = False Then
                    CbxList.Add(CbxCount)
                End If
            Next
        End If
        LogDenomi = LogDenomi - 1

        '置換候補の決定
        HurtListCount = 0
        ' One tick per slot-and-candidate pair, with one to spare, reset at the start of each
        ' pass.
        AutoFormationProgressBar.Maximum = CbxList.Count * IgnoreOLIdolArray.Count + 1
        AutoFormationProgressBar.Value = 0

        For Each CbxNum In CbxList
            If LogDenomi < 0 Then
                Exit For
            End If
            If BaseIdol(CInt(CbxNum)) IsNot Nothing Then
                ' TrichoIdolType is the type of the member about to be replaced (empty for an
                ' empty slot), and TempBaseIdol keeps that member so the slot can be restored
                ' after the pass.
                TrichoIdolType = BaseIdol(CInt(CbxNum)).IdolType
            Else
                TrichoIdolType = ""
            End If

            TempBaseIdol = BaseIdol(CInt(CbxNum))

            For Each TempTestIdol In IgnoreOLIdolArray
                AutoFormationProgressBar.Value += 1
                SwitchTestCount = SwitchTestCount + 1
                ' In AutoF mode pending window messages are processed, so the form keeps
                ' repainting during a long search.
                If sender.ToString = "AutoF" Then System.Windows.Forms.Application.DoEvents()

                '同じアイドルが居るかチェック
                For HighEvaConClassCount = 0 To 4
                    ' Skip candidates whose SearchName is already in indexes 0–4 of the unit.
                    If TempTestIdol.SearchName = HighEvaIdolNameArray(HighEvaConClassCount) Then GoTo PassStep2
                Next

                BaseIdol(CInt(CbxNum)) = TempTestIdol
                UnitElement = UnitEVA(BaseIdol, 0)

                ' Only a strict rise over the best evaluation so far is considered.
                If ComparisonUnitEVA < UnitElement(7) Then
                    If RemindSwitchChk = 1 Then
                        CuteCount = 0
                        CoolCount = 0
                        PassionCount = 0

                        ' If any member other than index 5 (skipped by the increment at index 4)
                        ' shares the replaced member's type, that type stays in the unit, and the
                        ' swap is accepted without the Overload checks.
                        For NowEvaSklCount = 0 To 6
                            If BaseIdol(NowEvaSklCount) Is Nothing Then
                            ElseIf TrichoIdolType = BaseIdol(NowEvaSklCount).IdolType Then
                                GoTo SwitchAccept
                            Else
                                Select Case BaseIdol(NowEvaSklCount).IdolType
                                    Case "キュート"
                                        CuteCount = CuteCount + 1
                                    Case "クール"
                                        CoolCount = CoolCount + 1
                                    Case "パッション"
                                        PassionCount = PassionCount + 1
                                End Select
                                If NowEvaSklCount = 4 Then
                                    NowEvaSklCount = NowEvaSklCount + 1
                                End If
                            End If
                        Next

                        ' Reaching this point means no counted member has TrichoIdolType, so that
                        ' type's count is zero and the <= 1 tests reject the swap; it falls
                        ' through only when TrichoIdolType is empty or none of the three types.
                        Select Case BaseIdol(CInt(CbxNum)).IdolType
                            Case "キュート"
                                If TrichoIdolType = "クール" Then
                                    If CoolCount <= 1 Then
                                        GoTo PassStep2
                                    End If
                                ElseIf TrichoIdolType = "パッション" Then
                                    If PassionCount <= 1 Then
                                        GoTo PassStep2
                                    End If
                                End If
                            Case "クール"
                                If TrichoIdolType = "キュート" Then
                                    If CuteCount <= 1 Then
                                        GoTo PassStep2
                                    End If
                                ElseIf TrichoIdolType = "パッション" Then
                                    If PassionCount <= 1 Then
                                        GoTo PassStep2
                                    End If
                                End If
                            Case "パッション"
                                If TrichoIdolType = "キュート" Then
                                    If CuteCount <= 1 Then
                                        GoTo PassStep2
                                    End If
                                ElseIf TrichoIdolType = "クール" Then
                                    If CoolCount <= 1 Then
                                        GoTo PassStep2
                                    End If
                                End If
                        End Select
                    End If

                    FirstHurtCount = 0
                    SecondHurtCount = 0
                    ' The Overload rules apply only if the unit held an Overload member at the
                    ' start of the pass; the counts are taken over indexes 0–4 with the candidate
                    ' in place.
                    If OverloadCount >= 1 Then
                        For NowEvaSklCount = 0 To 4
                            If BaseIdol(NowEvaSklCount) Is Nothing Then
                            Else
                                If BaseIdol(NowEvaSklCount).AblTgt = "オーバーロード" Then
                                    FirstHurtCount = FirstHurtCount + 1
                                ElseIf BaseIdol(NowEvaSklCount).AblTgt = "ライフ回復" OrElse BaseIdol(NowEvaSklCount).AblTgt = "オールラウンド" Then
                                    SecondHurtCount = SecondHurtCount + 1
                                End If
                            End If
                        Next
                        ' Two or more healers: no restriction. Two or more Overload with one
                        ' healer: a healer may not be replaced by a non-healer. One of each: a
                        ' healer may not be replaced by an Overload. Overload but no healer: an
                        ' Overload may be added only in place of another Overload.
                        If SecondHurtCount >= 2 Then
                        ElseIf FirstHurtCount >= 2 AndAlso SecondHurtCount = 1 Then
                            If TempBaseIdol IsNot Nothing AndAlso (TempBaseIdol.AblTgt = "ライフ回復" OrElse TempBaseIdol.AblTgt = "オールラウンド") Then
                                If Not (BaseIdol(CInt(CbxNum)).AblTgt = "ライフ回復" OrElse BaseIdol(CInt(CbxNum)).AblTgt = "オールラウンド") Then
                                    GoTo PassStep2
                                End If
                            End If
                        ElseIf FirstHurtCount = 1 AndAlso SecondHurtCount = 1 Then
                            If TempBaseIdol IsNot Nothing AndAlso (TempBaseIdol.AblTgt = "ライフ回復" OrElse TempBaseIdol.AblTgt = "オールラウンド") Then
                                If BaseIdol(CInt(CbxNum)).AblTgt = "オーバーロード" Then
                                    GoTo PassStep2
                                End If
                            End If
                        ElseIf FirstHurtCount >= 1 Then
                            If BaseIdol(CInt(CbxNum)).AblTgt = "オーバーロード" Then
                                If Not (TempBaseIdol IsNot Nothing AndAlso TempBaseIdol.AblTgt = "オーバーロード") Then
                                    GoTo PassStep2
                                End If
                            End If
                        End If
                    End If

' Record the best swap found so far in this pass; HurtListCount = 1 marks that this slot must be
' committed after all candidates have been tried.
SwitchAccept:
                    ComparisonUnitEVA = UnitElement(7)
                    ComparisonIdol = TempTestIdol
                    ComparisonCbxNum = CInt(CbxNum)
                    HurtListCount = 1
                Else
                    ' For a candidate that does not improve the unit under tricolor, Overload
                    ' candidates are ignored; otherwise types are counted over the replaced member
                    ' plus the unit with the candidate in place.
                    If RemindSwitchChk = 1 Then
                        CuteCount = 0
                        CoolCount = 0
                        PassionCount = 0

                        If BaseIdol(CInt(CbxNum)).AblTgt = "オーバーロード" Then
                            GoTo PassStep2
                        End If
                        If TempBaseIdol IsNot Nothing Then
                            Select Case TempBaseIdol.IdolType
                                Case "キュート"
                                    CuteCount = CuteCount + 1
                                Case "クール"
                                    CoolCount = CoolCount + 1
                                Case "パッション"
                                    PassionCount = PassionCount + 1
                            End Select
                        End If
                        For NowEvaSklCount = 0 To 6
                            If BaseIdol(NowEvaSklCount) Is Nothing Then
                            Else
                                Select Case BaseIdol(NowEvaSklCount).IdolType
                                    Case "キュート"
                                        CuteCount = CuteCount + 1
                                    Case "クール"
                                        CoolCount = CoolCount + 1
                                    Case "パッション"
                                        PassionCount = PassionCount + 1
                                End Select
                                If NowEvaSklCount = 4 Then
                                    NowEvaSklCount = NowEvaSklCount + 1
                                End If
                            End If
                        Next

                        ' A count of 1 means the candidate brings a type no other counted member
                        ' has; the search then restarts with the candidate left in the slot,
                        ' because the restore after the loop is jumped over, and ComparisonUnitEVA
                        ' is not raised.
                        Select Case BaseIdol(CInt(CbxNum)).IdolType
                            Case "キュート"
                                If CuteCount = 1 Then
                                    GoTo SwitchRestart
                                End If
                            Case "クール"
                                If CoolCount = 1 Then
                                    GoTo SwitchRestart
                                End If
                            Case "パッション"
                                If PassionCount = 1 Then
                                    GoTo SwitchRestart
                                End If
                        End Select
                    End If
                End If
PassStep2:
            Next

            ' Commit the best candidate for this slot and restart, so the next pass sees the
            ' updated names, Overload counts and slot order.
            If HurtListCount = 1 Then
                HurtListCount = 0
                BaseIdol(CInt(CbxNum)) = ComparisonIdol
                GoTo SwitchRestart
            End If
            '比較用のIdolを破棄したのち、最初のBaseIdolに戻す
            BaseIdol(CInt(CbxNum)) = TempBaseIdol
        Next

        ' Write the searched members of slots 1–4 back to the grid; index 0 and index 6 are never
        ' changed by the search.
        For ReflectionCount = 1 To 4
            AppointMemberFromDB(BaseIdol(ReflectionCount).SearchName, ReflectionCount)
        Next

        AppealCalcFlow(New Integer() {0, 1, 1, 1, 1, 1, 1, 1}, 0)
        CalcScore(TempBaseIdolNum)

        UnitElement = UnitEVA(BaseIdol, 1)

        ' After the rescore the labels hold the new unit's figures.
        PreAppealTotalApl = CInt(AppealTotalLabel.Text)
        PreAppealAverageScore = CInt(AverageScoreLabel.Text)
        PreAppealMaxScore = CInt(MaxScoreLabel.Text)

        ' Differences from the baseline, e.g. 48000 before and 48350 after gives 350.
        NowTotalApl = PreAppealTotalApl - ComparisonTotalAPL
        NowAverageScore = PreAppealAverageScore - ComparisonAverageScore
        NowMaxScore = PreAppealMaxScore - ComparisonMaxScore

        NowUnitEva = Math.Round(UnitElement(7), 3)
        CalcedNowUnitEva = Math.Round(NowUnitEva - BaseUnitEVA, 3)

        ' Positive differences get an explicit plus sign, while zero and negative values print as
        ' they are: 350 gives "+350" and -20 gives "-20".
        If NowTotalApl > 0 Then
            TotalAplSignOf = "+" & CStr(NowTotalApl)
        Else
            TotalAplSignOf = CStr(NowTotalApl)
        End If
        If NowAverageScore > 0 Then
            AverageScoreSignOf = "+" & CStr(NowAverageScore)
        Else
            AverageScoreSignOf = CStr(NowAverageScore)
        End If
        If NowMaxScore > 0 Then
            MaxScoreSignOf = "+" & CStr(NowMaxScore)
        Else
            MaxScoreSignOf = CStr(NowMaxScore)
        End If
        If CalcedNowUnitEva > 0 Then
            CalcedNowUnitEvaSignOf = "+" & CStr(CalcedNowUnitEva)
        Else
            CalcedNowUnitEvaSignOf = CStr(CalcedNowUnitEva)
        End If

        ' A gain of 0.1 or less counts as no improvement.
        If CalcedNowUnitEva <= 0.1 Then
            ' When Overload was left out of the pool and an original member in slots 1–4 had it,
            ' the new unit is kept: setting the gain to 0.2 skips the rollback and shows the
            ' summary, whose sign string still holds the real difference.
            If EvaIgnoreOLCheckBox.Checked = True Then
                For IgnoreOLReplace = 1 To 4
                    If TempIdol(IgnoreOLReplace) Is Nothing Then
                    ElseIf TempIdol(IgnoreOLReplace).AblTgt = "オーバーロード" Then
                        CalcedNowUnitEva = 0.2
                        GoTo ExEasyEvaResult
                    End If
                Next
            End If
            ' Otherwise put the original slots 1–4 back in the grid and rescore, so the form again
            ' shows the starting unit.
            For ReflectionCount = 1 To 4
                AppointMemberFromDB(TempIdol(ReflectionCount).SearchName, ReflectionCount)
            Next

            UnitElement = UnitEVA(TempIdol, 1)

            AppealCalcFlow(New Integer() {0, 1, 1, 1, 1, 1, 1, 1}, 0)
            CalcScore(TempBaseIdolNum)
        End If

ExEasyEvaResult:

        processWatch.Stop()

        ' AutoF mode adds the number of tested candidates to TestCountLabel and shows element 7
        ' divided by 4000 to two places (19000 gives 4.75), with no dialog.
        If sender.ToString = "AutoF" Then
            TestCountLabel.Text = CStr(CDbl(TestCountLabel.Text) + SwitchTestCount)

            EvaluationValueLabel.Text = CStr(Math.Round(UnitElement(7) / 4000, 2))
        Else
            ' The same 0.1 threshold decides between the no-better-unit notice and the before ⇒
            ' after summary.
            If CalcedNowUnitEva <= 0.1 Then
                MessageBox.Show("現在より良い編成は発見できませんでした。", "簡易編成結果", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("編成結果" & Environment.NewLine & _
                     "アピール合計　" & ComparisonTotalAPL & "⇒" & PreAppealTotalApl & "(" & TotalAplSignOf & ")" & Environment.NewLine & _
                     "平均値　" & ComparisonAverageScore & "⇒" & PreAppealAverageScore & "(" & AverageScoreSignOf & ")" & Environment.NewLine & _
                     "理論値　" & ComparisonMaxScore & "⇒" & PreAppealMaxScore & "(" & MaxScoreSignOf & ")" & Environment.NewLine & _
                     Environment.NewLine & _
                     "ユニット評価値　" & BaseUnitEVA & "⇒" & NowUnitEva & "(" & CalcedNowUnitEvaSignOf & ")", _
                     "簡易編成結果", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub
End Class
