' Recalculates the appeal and life values stored on every row of the idol list from its base
' stats, its potential points and the bonuses set on the form, then restores the grid selection.
' The form is read once up front: groove type, center and guest skills, room percentages and the
' event boost become multipliers, and center and guest skills that the current members cannot
' satisfy are zeroed and shown in red. Each idol row then gets its potential bonus from
' RankUptable or PtCourbe, indexed by points and rarity, added before its multipliers are applied.
' Three result sets are written: Rev values with the idol's own points, SupGr values with the
' guest-box points, and halved Sup values using only groove and boost.
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SetPtFlg = 1 takes every idol's points from the SetPt up-down controls instead of the guest
    ''' boxes and the potential table. TriFlg = 1 treats the unit as containing all three types with
    ''' tricolor satisfied; TriFlg = 2 marks all three types present but leaves the tricolor check
    ''' to the real members.
    ''' </summary>
    Private Sub AppealCalcOld(Optional ByVal SetPtFlg As Integer = 0, Optional ByVal TriFlg As Integer = 0)
        ' Times the whole recalculation; the elapsed time is written to the console at the end.
        Dim sw As System.Diagnostics.Stopwatch = New System.Diagnostics.Stopwatch()
        sw.Start()

        Dim selName As String = ""
        ' The selected idol's name is kept so the same row can be reselected after the values
        ' change, because the selection is cleared here.
        If IdolDataGridView.SelectedRows.Count > 0 Then selName = IdolDataGridView.SelectedRows(0).Cells(SearchName.Name).Value
        IdolDataGridView.ClearSelection()

        ' The array literals below replace these bounds, giving 11 rows (points 0 to 10) by 4
        ' columns (rarity N, R, SR, SSR), so lookups are table(points, rarity).
        Dim RankUptable(3, 10) As Decimal
        Dim PtCourbe(3, 10) As Decimal
        Dim InputPt As Decimal

        '##個別ランクアップ用テーブル
        RankUptable = {
            {0, 0, 0, 0},
            {80, 60, 60, 40},        '1
            {160, 120, 120, 80},        '2
            {250, 180, 180, 120},       '3
            {340, 255, 250, 170},       '4
            {440, 330, 320, 220},       '5
            {540, 405, 390, 270},       '6
            {650, 480, 460, 320},       '7
            {760, 570, 540, 380},       '8
            {880, 660, 620, 440},       '9
            {1000, 750, 700, 500}      '10
        }

        '##ポイント補正攻撃力計算係数テーブル
        PtCourbe = {
            {0, 0, 0, 0},  '0 ●
            {1, 1, 1, 1},  '1
            {2, 2, 2, 2},  '2
            {3, 3, 4, 4},  '3
            {4, 4, 6, 6},  '4
            {5, 5, 8, 8},  '5
            {6, 6, 10, 10},  '6
            {7, 8, 12, 13},  '7
            {9, 10, 14, 16},  '8
            {11, 12, 17, 19},  '9
            {13, 14, 20, 22}  '10
        }

        ' Guest-side points used only for the SupGr results, ordered Vo, Da, Vi, Life.
        Dim Pt(3) As Decimal
        If SetPtFlg = 1 Then
            Pt(0) = SetPtVoUpDown.Value
            Pt(1) = SetPtDaUpDown.Value
            Pt(2) = SetPtViUpDown.Value
            Pt(3) = SetPtLifeUpDown.Value
        Else
            ' When parsing fails, TryParse sets InputPt to 0, so blank or non-numeric boxes count
            ' as 0 points.
            Decimal.TryParse(GuestVoPtBox.Text, InputPt)
            Pt(0) = InputPt
            Decimal.TryParse(GuestDaPtBox.Text, InputPt)
            Pt(1) = InputPt
            Decimal.TryParse(GuestViPtBox.Text, InputPt)
            Pt(2) = InputPt
            Decimal.TryParse(GuestLifePtBox.Text, InputPt)
            Pt(3) = InputPt

            ' Points are clamped to 0..10 so they stay inside the table rows; for example, 12
            ' becomes 10 and -1 becomes 0.
            If Pt(0) < 0 Then
                Pt(0) = 0
            ElseIf Pt(0) > 10 Then
                Pt(0) = 10
            End If

            If Pt(1) < 0 Then
                Pt(1) = 0
            ElseIf Pt(1) > 10 Then
                Pt(1) = 10
            End If

            If Pt(2) < 0 Then
                Pt(2) = 0
            ElseIf Pt(2) > 10 Then
                Pt(2) = 10
            End If

            If Pt(3) < 0 Then
                Pt(3) = 0
            ElseIf Pt(3) > 10 Then
                Pt(3) = 10
            End If
        End If

        ' A non-empty event groove overrides the song type.
        Dim Groove As String = MusicTypeBox.Text
        If EventGrooveBox.Text <> "" Then
            Groove = EventGrooveBox.Text
        End If

        Dim BonusTarget As String = "全アピール"
        ' Fixed 0.3 added to every appeal multiplier (not life) of idols whose type matches the
        ' groove, or of every idol when the groove is 全タイプ.
        Dim BonusEff As Decimal = 0.3

        Dim TrioF As Integer = 0
        Dim CuF As Integer = 0
        Dim CoF As Integer = 0
        Dim PaF As Integer = 0

        Dim IdolTypeLine As DataGridViewRow
        ' Records which of the three types appear among the unit members; rows with any other
        ' value are ignored.
        For Each IdolTypeLine In MemberDataGridView.Rows
            If IdolTypeLine.Cells(MemberIdolType.Name).Value = "キュート" Then
                CuF = 1
            ElseIf IdolTypeLine.Cells(MemberIdolType.Name).Value = "クール" Then
                CoF = 1
            ElseIf IdolTypeLine.Cells(MemberIdolType.Name).Value = "パッション" Then
                PaF = 1
            End If
        Next

        ' Integer And on 0/1 flags is 1 only when all three are 1, so tricolor needs at least one
        ' member of each type.
        If CuF = 1 And CoF = 1 And PaF = 1 Then
            TrioF = 1
        End If

        ' Forced flags are applied after the member scan so they override what the members showed.
        If TriFlg = 1 Then
            TrioF = 1
            CuF = 1
            CoF = 1
            PaF = 1
        ElseIf TriFlg = 2 Then
            CuF = 1
            CoF = 1
            PaF = 1
        End If

        Dim CenterType As String = CenterTypeLabel.Text
        Dim CenterTarget As String = CenterTargetLabel.Text
        Decimal.TryParse(CenterEffectLabel.Text, InputPt)
        ' The label holds a percentage, so 50 becomes 0.5, which is added straight onto the
        ' multipliers below.
        Dim CenterEff As Decimal = InputPt / 100 '(0.xx)とする

        ' Colours are reset on every run so a red mark from an earlier failed condition does not
        ' stay once the condition holds.
        CenterTypeLabel.ForeColor = Color.Black
        CenterTargetLabel.ForeColor = Color.Black
        CenterEffectLabel.ForeColor = Color.Black

        ' A tricolor skill only works with all three types present; otherwise its effect is zeroed
        ' and marked red, and if it works it applies to every type through 全タイプ.
        If CenterTypeLabel.Text.Contains("トリコロール") Then
            If TrioF = 0 Then
                CenterEff = 0
                CenterTypeLabel.ForeColor = Color.Red
                CenterTargetLabel.ForeColor = Color.Red
                CenterEffectLabel.ForeColor = Color.Red
            Else
                CenterType = "全タイプ"
            End If
        ElseIf CenterTypeLabel.Text.Contains("プリンセス") Then
            ' A princess skill works only when no member of the other two types is present; a
            ' label text other than these three cases keeps its raw type text and effect.
            Select Case CenterTypeLabel.Text
                Case "Cuプリンセス"
                    If CoF = 1 Or PaF = 1 Then
                        CenterEff = 0
                        CenterTypeLabel.ForeColor = Color.Red
                        CenterTargetLabel.ForeColor = Color.Red
                        CenterEffectLabel.ForeColor = Color.Red
                    Else
                        CenterType = "キュート"
                    End If
                Case "Coプリンセス"
                    If CuF = 1 Or PaF = 1 Then
                        CenterEff = 0
                        CenterTypeLabel.ForeColor = Color.Red
                        CenterTargetLabel.ForeColor = Color.Red
                        CenterEffectLabel.ForeColor = Color.Red
                    Else
                        CenterType = "クール"
                    End If
                Case "Paプリンセス"
                    If CuF = 1 Or CoF = 1 Then
                        CenterEff = 0
                        CenterTypeLabel.ForeColor = Color.Red
                        CenterTargetLabel.ForeColor = Color.Red
                        CenterEffectLabel.ForeColor = Color.Red
                    Else
                        CenterType = "パッション"
                    End If
            End Select
        End If

        Dim GuestType As String = GuestTypeLabel.Text
        Dim GuestTarget As String = GuestTargetLabel.Text
        ' Guest skill handling mirrors the center skill exactly, with its own labels and flags.
        Decimal.TryParse(GuestEffectLabel.Text, InputPt)
        Dim GuestEff As Decimal = InputPt / 100 '(0.xx)とする

        GuestTypeLabel.ForeColor = Color.Black
        GuestTargetLabel.ForeColor = Color.Black
        GuestEffectLabel.ForeColor = Color.Black

        If GuestTypeLabel.Text.Contains("トリコロール") Then
            If TrioF = 0 Then
                GuestEff = 0
                GuestTypeLabel.ForeColor = Color.Red
                GuestTargetLabel.ForeColor = Color.Red
                GuestEffectLabel.ForeColor = Color.Red
            Else
                GuestType = "全タイプ"
            End If
        ElseIf GuestTypeLabel.Text.Contains("プリンセス") Then
            Select Case GuestTypeLabel.Text
                Case "Cuプリンセス"
                    If CoF = 1 Or PaF = 1 Then
                        GuestEff = 0
                        GuestTypeLabel.ForeColor = Color.Red
                        GuestTargetLabel.ForeColor = Color.Red
                        GuestEffectLabel.ForeColor = Color.Red
                    Else
                        GuestType = "キュート"
                    End If
                Case "Coプリンセス"
                    If CuF = 1 Or PaF = 1 Then
                        GuestEff = 0
                        GuestTypeLabel.ForeColor = Color.Red
                        GuestTargetLabel.ForeColor = Color.Red
                        GuestEffectLabel.ForeColor = Color.Red
                    Else
                        GuestType = "クール"
                    End If
                Case "Paプリンセス"
                    If CuF = 1 Or CoF = 1 Then
                        GuestEff = 0
                        GuestTypeLabel.ForeColor = Color.Red
                        GuestTargetLabel.ForeColor = Color.Red
                        GuestEffectLabel.ForeColor = Color.Red
                    Else
                        GuestType = "パッション"
                    End If
            End Select
        End If

        ' Room percentages per type, for example 10 becomes 0.1, added to all three appeals of
        ' idols of that type.
        Dim CuEff As Decimal = RoomCuUpDown.Value / 100  '(0.xx)とする
        Dim CoEff As Decimal = RoomCoUpDown.Value / 100  '(0.xx)とする
        Dim PaEff As Decimal = RoomPaUpDown.Value / 100  '(0.xx)とする

        Dim BoostType As String = EventTypeBox.Text '共通ブースト
        Dim BoostTarget As String = EventTargetBox.Text '共通ブースト
        ' The event boost is also a percentage and is applied only when type, target and a
        ' positive value are all set.
        Dim BoostEff As Decimal = EventEffectUpDown.Value / 100  '(0.xx)とする
        Dim ExBoostGroove As String = EventGrooveBox.Text '共通ブースト
        Dim pot As PotentialDBDataSet.IdolPotentialRow

        ' Each bonus is added onto a base of 1, so bonuses stack additively: groove 0.3 plus
        ' center 0.5 gives 1.8, not 1.3 times 1.5.
        For Each idol As IdolDBDataSet.IdolListRow In Me.IdolDBDataSet.IdolList.Rows
            Dim IdolType As String = idol.IdolType
            Dim IdolName As String = idol.IdolName
            ' Within each idol a runtime error skips to the next statement, so a row with bad data
            ' keeps whatever fields were already written; error handling is turned back off at the
            ' end of each pass.
            On Error Resume Next

            Dim BonusMulVo As Decimal = 1
            Dim BonusMulDa As Decimal = 1
            Dim BonusMulVi As Decimal = 1
            Dim BonusMulLife As Decimal = 1

            Dim BonusMulVoSupGr As Decimal = 1
            Dim BonusMulDaSupGr As Decimal = 1
            Dim BonusMulViSupGr As Decimal = 1

            Dim PtVo As Decimal = 0
            Dim PtDa As Decimal = 0
            Dim PtVi As Decimal = 0
            Dim PtLife As Decimal = 0
            Dim Rarity As Decimal = 0

            ' Rarity selects the table column; any other rarity text leaves it at 0, the N column.
            Select Case idol.Rarity
                Case "N"
                    Rarity = 0
                Case "R"
                    Rarity = 1
                Case "SR"
                    Rarity = 2
                Case "SSR"
                    Rarity = 3
            End Select

            ' Each idol's own points: the fixed up-down values, or the stored potential clamped to
            ' 0..10.
            If SetPtFlg = 1 Then
                PtVo = SetPtVoUpDown.Value
                PtDa = SetPtDaUpDown.Value
                PtVi = SetPtViUpDown.Value
                PtLife = SetPtLifeUpDown.Value
            Else
                pot = Me.PotentialDBDataSet.IdolPotential.FindByPtIdolName(IdolName)

                ' With no potential row for this name, all points stay 0, and row 0 of both tables
                ' adds nothing.
                If pot Is Nothing Then
                    'do nothing
                Else
                    PtVo = pot.PtVocal
                    PtDa = pot.PtDance
                    PtVi = pot.PtVisual
                    PtLife = pot.PtLife

                    If PtVo < 0 Then
                        PtVo = 0
                    ElseIf PtVo > 10 Then
                        PtVo = 10
                    End If

                    If PtDa < 0 Then
                        PtDa = 0
                    ElseIf PtDa > 10 Then
                        PtDa = 10
                    End If

                    If PtVi < 0 Then
                        PtVi = 0
                    ElseIf PtVi > 10 Then
                        PtVi = 10
                    End If

                    If PtLife < 0 Then
                        PtLife = 0
                    ElseIf PtLife > 10 Then
                        PtLife = 10
                    End If
                End If
            End If

            ' Groove is the only bonus besides the event boost that also feeds the SupGr
            ' multipliers used for the halved Sup values.
            If Groove = IdolType Or Groove = "全タイプ" Then
                BonusMulVo += BonusEff
                BonusMulDa += BonusEff
                BonusMulVi += BonusEff
                BonusMulVoSupGr += BonusEff
                BonusMulDaSupGr += BonusEff
                BonusMulViSupGr += BonusEff
            End If

            ' Center effects reach only the normal multipliers; the target selects which appeal or
            ' life gets them.
            If CenterType = IdolType Or CenterType = "全タイプ" Then
                Select Case CenterTarget
                    Case "ボーカル"
                        BonusMulVo += CenterEff
                    Case "ダンス"
                        BonusMulDa += CenterEff
                    Case "ビジュアル"
                        BonusMulVi += CenterEff
                    Case "全アピール"
                        BonusMulVo += CenterEff
                        BonusMulDa += CenterEff
                        BonusMulVi += CenterEff
                    Case "ライフ"
                        BonusMulLife += CenterEff
                End Select
            End If

            ' A guest effect adds to the center effect rather than replacing it when both match.
            If GuestType = IdolType Or GuestType = "全タイプ" Then
                Select Case GuestTarget
                    Case "ボーカル"
                        BonusMulVo += GuestEff
                    Case "ダンス"
                        BonusMulDa += GuestEff
                    Case "ビジュアル"
                        BonusMulVi += GuestEff
                    Case "全アピール"
                        BonusMulVo += GuestEff
                        BonusMulDa += GuestEff
                        BonusMulVi += GuestEff
                    Case "ライフ"
                        BonusMulLife += GuestEff
                End Select
            End If

            ' Room bonus by the idol's own type, always to all three appeals and never to life.
            Select Case IdolType
                Case "キュート"
                    BonusMulVo += CuEff
                    BonusMulDa += CuEff
                    BonusMulVi += CuEff
                Case "クール"
                    BonusMulVo += CoEff
                    BonusMulDa += CoEff
                    BonusMulVi += CoEff
                Case "パッション"
                    BonusMulVo += PaEff
                    BonusMulDa += PaEff
                    BonusMulVi += PaEff
            End Select

            ' Boost is the only bonus that feeds both multiplier sets for every target, life
            ' excepted.
            If BoostType <> "" And BoostTarget <> "" And BoostEff > 0 Then
                If BoostType = IdolType Or BoostType = "全タイプ" Then
                    Select Case BoostTarget
                        Case "ボーカル"
                            BonusMulVo += BoostEff
                            BonusMulVoSupGr += BoostEff
                        Case "ダンス"
                            BonusMulDa += BoostEff
                            BonusMulDaSupGr += BoostEff
                        Case "ビジュアル"
                            BonusMulVi += BoostEff
                            BonusMulViSupGr += BoostEff
                        Case "全アピール"
                            BonusMulVo += BoostEff
                            BonusMulDa += BoostEff
                            BonusMulVi += BoostEff
                            BonusMulVoSupGr += BoostEff
                            BonusMulDaSupGr += BoostEff
                            BonusMulViSupGr += BoostEff
                        Case "ライフ"
                            BonusMulLife += BoostEff
                    End Select
                End If
            End If

            ' Points are added before multiplying and the result rounds up, e.g. SSR Vo 5000 with
            ' 5 points adds 220, and at 1.8 gives Ceiling(5220 × 1.8) = 9396.
            idol.RevVo = Ceiling((idol.Vo + RankUptable(PtVo, Rarity)) * BonusMulVo)
            idol.RevDa = Ceiling((idol.Da + RankUptable(PtDa, Rarity)) * BonusMulDa)
            idol.RevVi = Ceiling((idol.Vi + RankUptable(PtVi, Rarity)) * BonusMulVi)
            ' Life uses the smaller PtCourbe table instead, e.g. 10 points on an SR adds 20.
            idol.RevLife = Ceiling((idol.Life + PtCourbe(PtLife, Rarity)) * BonusMulLife)
            idol.RevTotalApl = idol.RevVo + idol.RevDa + idol.RevVi

            'SupGrチェック前提
            idol.SupVoGr = Ceiling(idol.Vo * BonusMulVo)
            idol.SupDaGr = Ceiling(idol.Da * BonusMulDa)
            idol.SupViGr = Ceiling(idol.Vi * BonusMulVi)
            idol.Backup2 = Ceiling((idol.Life * BonusMulLife)) 'SupLifeGr

            'SupPtありSupGrの時の数値 かくす
            idol.SupVoGr = Ceiling((idol.Vo + RankUptable(Pt(0), Rarity)) * BonusMulVo)
            ' SupGr values use the guest-box points Pt() rather than the idol's own points, but
            ' the full normal multipliers; these assignments overwrite the pointless values
            ' written just above.
            idol.SupDaGr = Ceiling((idol.Da + RankUptable(Pt(1), Rarity)) * BonusMulDa)
            idol.SupViGr = Ceiling((idol.Vi + RankUptable(Pt(2), Rarity)) * BonusMulVi)
            idol.Backup2 = Ceiling((idol.Life + PtCourbe(Pt(3), Rarity)) * BonusMulLife) 'SupLifeGr
            idol.SupTotalGr = idol.SupVoGr + idol.SupDaGr + idol.SupViGr

            'Supみだし で SupGr×0.5倍
            idol.SupVo = Ceiling((idol.Vo + RankUptable(PtVo, Rarity)) * BonusMulVoSupGr * 0.5)
            ' Sup values use the idol's own points with the SupGr multipliers (groove and boost
            ' only), then halve, e.g. 5220 × 1.5 × 0.5 = 3915.
            idol.SupDa = Ceiling((idol.Da + RankUptable(PtDa, Rarity)) * BonusMulDaSupGr * 0.5)
            idol.SupVi = Ceiling((idol.Vi + RankUptable(PtVi, Rarity)) * BonusMulViSupGr * 0.5)
            idol.SupTotalApl = idol.SupVo + idol.SupDa + idol.SupVi

            '念のため更新（EndEditだと消える）
            IdolListBindingSource.EndEdit()

            On Error GoTo 0
        Next

        ' The saved selection is restored only when a name was saved and the grid currently shows
        ' at least one row.
        If selName <> "" AndAlso IdolDataGridView.Rows.GetRowCount(System.Windows.Forms.DataGridViewElementStates.Displayed) > 0 Then
            IdolDataGridView.ClearSelection()
            Dim selLine As DataGridViewRow
            For Each selLine In IdolDataGridView.Rows
                If selLine.Cells(SearchName.Name).Value = selName Then
                    selLine.Selected = True
                    ' Scrolls the grid so the reselected row is on screen when it had scrolled out
                    ' of view.
                    If selLine.Displayed = False Then IdolDataGridView.FirstDisplayedScrollingRowIndex = selLine.Index
                    Exit For
                End If
            Next
        End If

        sw.Stop()
        ' Elapsed time goes to the console only; nothing is shown on the form.
        System.Console.WriteLine("アピール再計算(旧 " & sw.Elapsed.ToString())


    End Sub

End Class
