' Estimates two full-combo scores and writes them to labels on the form: a plain score and a score
' adjusted by the team's abilities. The plain score splits the note count into eight bands, gives
' each band a rounded per-note score, and sums band count × per-note score. The adjusted score
' reads up to five member rows from MemberDataGridView and works out each member's trigger chance,
' duration and activation count. It ranks overlapping effects and folds them into two multipliers,
' then recomputes the same band sum with those multipliers. All inputs come from form controls,
' and under On Error Resume Next any statement that raises an error is skipped and the calculation
' continues.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '   フルコンボ時のスコア計算

    Public Sub FullComboScoreCalc()
        On Error Resume Next

        '   フェス補正（個別倍率）の設定

        Dim _FesModValue(8) As Decimal
        _FesModValue(0) = 0
        _FesModValue(1) = 0.05
        _FesModValue(2) = 0.1
        _FesModValue(3) = 0.25
        _FesModValue(4) = 0.5
        _FesModValue(5) = 0.7
        _FesModValue(6) = 0.8
        _FesModValue(7) = 0.9
        _FesModValue(8) = 1

        '   ランク別の倍率

        Dim _RankRateValue(7) As Decimal
        ' Per-note multiplier for band I; the last band has twice the base score.
        _RankRateValue(0) = 1
        _RankRateValue(1) = 1.1
        _RankRateValue(2) = 1.2
        _RankRateValue(3) = 1.3
        _RankRateValue(4) = 1.4
        _RankRateValue(5) = 1.5
        _RankRateValue(6) = 1.7
        _RankRateValue(7) = 2

        '   未入力または0なら中止

        Dim _TmpResult As Decimal
        Dim _TmpResult2 As Decimal
        Dim _TmpTagResult As Decimal

        ' TryParse leaves 0 when parsing fails, so unparsable input also triggers the early exit
        ' below.
        Decimal.TryParse(NotesLabel.Text, _TmpResult)
        Decimal.TryParse(BaseScoreLabel.Tag, _TmpTagResult)
        Decimal.TryParse(TimeLabel.Text, _TmpResult2)

        ' A missing note count, base score or time would make every later product zero or divide
        ' by zero, so both result labels are set to 0 instead.
        If _TmpResult = 0 OrElse _TmpTagResult = 0 OrElse _TmpResult2 = 0 Then
            ScoreFullComboLabel.Text = 0
            ScoreModAbilityLabel.Text = 0
            Exit Sub
        End If

        '   譜面データの取り込み

        Dim _MusicNotes2(7) As Decimal
        Dim _MusicNotes3(7) As Decimal
        Dim _MusicNotes4(7) As Decimal
        Dim _TotalScore As Decimal

        For I = 0 To 7
            ' Band size is the floor difference of the boundary counts. With 100 notes the bands
            ' are 5,5,15,25,20,10,10,10, and shifting one note from the first band to the last
            ' gives 4,5,15,25,20,10,10,11, which still sums to 100.
            _MusicNotes2(I) = Math.Floor(_TmpResult * _FesModValue(I + 1)) - Math.Floor(_TmpResult * _FesModValue(I))
            If I = 0 Then
                _MusicNotes2(I) -= 1
            ElseIf I = 7 Then
                _MusicNotes2(I) += 1
            End If
            ' Per-note score for the band, rounded to an integer; a base of 300 gives 300 in band
            ' 0 and 600 in band 7.
            _MusicNotes3(I) = Math.Round(_TmpTagResult * _RankRateValue(I))
            _MusicNotes4(I) = _MusicNotes2(I) * _MusicNotes3(I)
            _TotalScore += _MusicNotes4(I)
        Next

        ScoreFullComboLabel.Text = _TotalScore

        '   各データグリッドの数値を設定
        Dim MemberTargetType(4), MemberInterval(4) As Decimal
        Dim MemberType(5), MemberDuration(4), MemberRate(4), MemberTarget(4), MemberAblEff2(4), MemberBackup(4) As String

        ' Row 5's type is stored before the loop exits, so MemberType covers six rows while the
        ' ability arrays cover five.
        For Each Row As DataGridViewRow In MemberDataGridView.Rows
            MemberType(Row.Index) = Row.Cells(MemberIdolType.Name).Value
            If Row.Index = 5 Then Exit For
            ' Rows with an empty search name keep default values, so they end up with a zero
            ' trigger chance and a zero interval and add nothing below.
            If Row.Cells(MemberSearchName.Name).Value = "" Then Continue For
            MemberTargetType(Row.Index) = Row.Cells(MemberAblLv.Name).Value
            MemberDuration(Row.Index) = Row.Cells(MemberAblDur.Name).Value
            MemberInterval(Row.Index) = Row.Cells(MemberAblInt.Name).Value
            MemberRate(Row.Index) = Row.Cells(MemberAblRate.Name).Value
            MemberTarget(Row.Index) = Row.Cells(MemberAblTgt.Name).Value
            MemberAblEff2(Row.Index) = Row.Cells(MemberAblEff.Name).Value
            ' Appending an empty string turns a Nothing cell into "" for the comparison.
            If (Row.Cells(MemberBackup1.Name).Value & "") <> "" Then MemberBackup(Row.Index) = Row.Cells(MemberBackup1.Name).Value
        Next

        '   楽曲のタイプ確認
        Dim SongType As String
        SongType = MusicTypeBox.Text
        ' A non-empty EventGrooveBox overrides the song type.
        If EventGrooveBox.Text <> "" Then SongType = EventGrooveBox.Text

        Dim _CuteCount, _CoolCount, _PassionCount As Integer
        Dim _TrycoAdj As Integer
        Dim _TypeCount(2) As Integer

        For I = 0 To 5
            Select Case MemberType(I)
                Case "キュート"
                    _CuteCount += 1
                Case "クール"
                    _CoolCount += 1
                Case "パッション"
                    _PassionCount += 1
            End Select
        Next

        ' The flag is set only when the six type entries contain at least one of each of the three
        ' types; it gates the トリコロール bonuses below.
        If _CuteCount >= 1 AndAlso _CoolCount >= 1 AndAlso _PassionCount >= 1 Then
            _TrycoAdj = 1
        End If

        '   特技発動回数の計算。レベルとスキルと持続に従う

        Dim MemberActDur(4) As Decimal

        '   イラスト倍率
        Dim MemberActImg, MemberActImgBase, MemberActImgEff, MemberPartyImg(4) As Decimal

        For I = 0 To 4
            ' The chance scales by 0.0555 per level above 1; at level 10 the factor is 1.4995.
            MemberActImgBase = 1 + Decimal.Subtract(MemberTargetType(I), 1) * 0.0555
            MemberActImgEff = 1

            ' Matching the song type, or a song of type 全タイプ, adds 0.3 to the chance multiplier.
            If SongType = MemberType(I) OrElse SongType = "全タイプ" Then
                MemberActImgEff += 0.3
            End If

            If (CenterTypeLabel.Text = MemberType(I) OrElse CenterTypeLabel.Text = "全タイプ") AndAlso CenterTargetLabel.Text = "特技発動率" Then
                MemberActImgEff += CenterEffectLabel.Text / 100
            End If

            If (GuestTypeLabel.Text = MemberType(I) OrElse GuestTypeLabel.Text = "全タイプ") AndAlso GuestTargetLabel.Text = "特技発動率" Then
                MemberActImgEff += GuestEffectLabel.Text / 100
            End If

            If CenterTypeLabel.Text = "トリコロール" AndAlso CenterTargetLabel.Text = "特技発動率" AndAlso _TrycoAdj = 1 Then
                MemberActImgEff += CenterEffectLabel.Text / 100
            End If

            If GuestTypeLabel.Text = "トリコロール" AndAlso GuestTargetLabel.Text = "特技発動率" AndAlso _TrycoAdj = 1 Then
                MemberActImgEff += GuestEffectLabel.Text / 100
            End If

            ' Rate strings that are not listed, including the empty rows, give a chance of 0,
            ' which removes the member from every later sum.
            Select Case MemberRate(I)
                Case "超高確率" : MemberPartyImg(I) = 0.45 * MemberActImgBase * MemberActImgEff
                Case "高確率" : MemberPartyImg(I) = 0.4 * MemberActImgBase * MemberActImgEff
                Case "中確率" : MemberPartyImg(I) = 0.35 * MemberActImgBase * MemberActImgEff
                Case "低確率" : MemberPartyImg(I) = 0.3 * MemberActImgBase * MemberActImgEff
                Case "超低確率" : MemberPartyImg(I) = 0.25 * MemberActImgBase * MemberActImgEff
                Case Else : MemberPartyImg(I) = 0
            End Select

            Select Case MemberDuration(I)
                Case "かなりの間" : MemberActImg = 6
                Case "しばらくの間" : MemberActImg = 5
                Case "少しの間" : MemberActImg = 4
                Case "わずかな間" : MemberActImg = 3
                Case "一瞬の間" : MemberActImg = 2
                Case Else : MemberActImg = 0
            End Select

            ' Duration grows by Int(d×5.55)/100 per level; with d = 5 at level 10 this gives 5 +
            ' 0.27×9 = 7.43.
            MemberActDur(I) = MemberActImg + Int(MemberActImg * 5.55) / 100 * Decimal.Subtract(MemberTargetType(I), 1)
        Next

        '   SkillEffect の初期化
        Dim SkillEffect(4) As Decimal
        Dim UserSkill(5) As Decimal

        SkillEffect = New Decimal() {1, 1, 1, 1, 1}
        ' The penalty is indexed by how many team members have a compatible skill kind, counting
        ' the member itself; a count of 0 (an unlisted skill) or 1 gives 1, and 5 gives 0.9.
        UserSkill = New Decimal() {1, 1, 0.95D, 0.93D, 0.92D, 0.9D}

        Dim _SkillCount As Integer = 0

        For I = 0 To 4
            _SkillCount = 0
            ' Only these skill kinds count overlaps; any other skill keeps _SkillCount at 0.
            If MemberTarget(I) = "スコアアップ" OrElse MemberTarget(I) = "コンボボーナス" OrElse MemberTarget(I) = "オーバーロード" OrElse MemberTarget(I) = "オールラウンド" OrElse MemberTarget(I) = "キュートフォーカス" OrElse MemberTarget(I) = "クールフォーカス" OrElse MemberTarget(I) = "パッションフォーカス" OrElse MemberTarget(I) = "コンセントレーション" Then
                For J = 0 To 4
                    Select Case MemberTarget(I)
                        Case "スコアアップ", "オーバーロード", "コンセントレーション"
                            If MemberTarget(J) = "スコアアップ" OrElse MemberTarget(J) = "オーバーロード" OrElse MemberTarget(J) = "キュートフォーカス" OrElse MemberTarget(J) = "クールフォーカス" OrElse MemberTarget(J) = "パッションフォーカス" OrElse MemberTarget(J) = "コンセントレーション" Then
                                _SkillCount += 1
                            End If
                        Case "コンボボーナス", "オールラウンド"
                            If MemberTarget(J) = "コンボボーナス" OrElse MemberTarget(J) = "オールラウンド" OrElse MemberTarget(J) = "キュートフォーカス" OrElse MemberTarget(J) = "クールフォーカス" OrElse MemberTarget(J) = "パッションフォーカス" Then
                                _SkillCount += 1
                            End If
                        Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                            If MemberTarget(J) = "スコアアップ" OrElse MemberTarget(J) = "オーバーロード" OrElse MemberTarget(J) = "コンボボーナス" OrElse MemberTarget(J) = "オールラウンド" OrElse MemberTarget(J) = "キュートフォーカス" OrElse MemberTarget(J) = "クールフォーカス" OrElse MemberTarget(J) = "パッションフォーカス" OrElse MemberTarget(J) = "コンセントレーション" Then
                                _SkillCount += 1
                            End If
                    End Select
                Next
            End If
            SkillEffect(I) = UserSkill(_SkillCount)
        Next

        '   上の式でも正確に計算できないのでスコア用計算式は別に

        Dim MemberPlayCount(4), MemberPlayCountMod(4) As Decimal
        Dim MemberSkillEff(4), MemberSkillEff2(4), MemberSkillTotal As Decimal
        Dim TmpArr3(4), TmpArr4(4) As Integer
        Dim _TrycoModValue As Decimal = 1
        Dim CombineModValue As Decimal = 1

        TmpArr3 = New Integer() {1, 1, 1, 1, 1}
        TmpArr4 = New Integer() {1, 1, 1, 1, 1}

        MemberSkillTotal = 0

        For I = 0 To 4

            ' A zero interval is skipped, so empty rows never reach the division by the interval.
            If MemberInterval(I) = 0 Then Continue For

            '   演奏回数など
            MemberPlayCount(I) = Math.Round(Decimal.Subtract(_TmpResult2, MemberInterval(I)) / MemberInterval(I))

            ' Expected active seconds: activations × chance × duration.
            MemberPlayCountMod(I) = MemberPlayCount(I) * MemberPartyImg(I) * MemberActDur(I)

            '   スコア計算部分
            If MemberTarget(I) = "スコアアップ" OrElse MemberTarget(I) = "オーバーロード" OrElse MemberTarget(I) = "コンセントレーション" Then
                ' Adding I/100 keeps equal effects distinct, so the ranking below gives each
                ' member its own rank.
                MemberSkillEff(I) = MemberAblEff2(I) * MemberPlayCountMod(I) + I / 100
            ElseIf MemberTarget(I) = "コンボボーナス" OrElse MemberTarget(I) = "オールラウンド" Then
                MemberSkillEff2(I) = MemberAblEff2(I) * MemberPlayCountMod(I) + I / 100
            ElseIf MemberTarget(I) = "キュートフォーカス" OrElse MemberTarget(I) = "クールフォーカス" OrElse MemberTarget(I) = "パッションフォーカス" Then
                MemberSkillEff(I) = MemberAblEff2(I) * MemberPlayCountMod(I) + I / 100
                MemberSkillEff2(I) = MemberBackup(I) * MemberPlayCountMod(I) + I / 100
            Else
                MemberSkillEff(I) = 0
                MemberSkillEff2(I) = 0
            End If
        Next

        '   重複処理部分

        For I = 0 To 4
            For J = 0 To 4
                If MemberSkillEff(J) > MemberSkillEff(I) Then TmpArr3(I) += 1
                If MemberSkillEff2(J) > MemberSkillEff2(I) Then TmpArr4(I) += 1
            Next
        Next

        '   効果量の反映

        For I = 0 To 4
            If MemberTarget(I) = "スコアアップ" OrElse MemberTarget(I) = "オーバーロード" OrElse MemberTarget(I) = "コンセントレーション" Then
                ' Each contribution is effect% × the fraction of song time the skill is active,
                ' divided by the member's rank and scaled by the overlap penalty.
                _TrycoModValue += MemberAblEff2(I) / 100 * MemberPlayCountMod(I) / _TmpResult2 / TmpArr3(I) * SkillEffect(I)
            ElseIf MemberTarget(I) = "コンボボーナス" OrElse MemberTarget(I) = "オールラウンド" Then
                CombineModValue += MemberAblEff2(I) / 100 * MemberPlayCountMod(I) / _TmpResult2 / TmpArr4(I) * SkillEffect(I)
            ElseIf MemberTarget(I) = "キュートフォーカス" OrElse MemberTarget(I) = "クールフォーカス" OrElse MemberTarget(I) = "パッションフォーカス" Then
                _TrycoModValue += MemberAblEff2(I) / 100 * MemberPlayCountMod(I) / _TmpResult2 / TmpArr3(I) * SkillEffect(I)
                ' The focus skills feed both multipliers, with the backup value used as the combo
                ' part.
                CombineModValue += MemberBackup(I) / 100 * MemberPlayCountMod(I) / _TmpResult2 / TmpArr4(I) * SkillEffect(I)
            End If
        Next

        Dim _tempModValue(7), _tempModValue2(7) As Decimal

        For MusicNotesCount = 0 To 7
            ' The per-note score is recomputed with both multipliers and then rounded, so the
            ' adjusted total follows the same band structure as the plain score above.
            _tempModValue(MusicNotesCount) = Math.Round(_TmpTagResult * _TrycoModValue * (_RankRateValue(MusicNotesCount) * CombineModValue))
            _tempModValue2(MusicNotesCount) = _MusicNotes2(MusicNotesCount) * _tempModValue(MusicNotesCount)
            MemberSkillTotal += _tempModValue2(MusicNotesCount)
        Next

        '   アビリティ適用時のスコア
        ScoreModAbilityLabel.Text = MemberSkillTotal

    End Sub

End Class
