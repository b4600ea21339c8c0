' Builds a five-member unit automatically: every owned SR or SSR row is scored once for each of
' five positions, the five best rows per position are kept, and the highest-scoring pick of
' distinct names across the positions is written back to the member grid. Each score combines
' potential bonuses from two lookup tables, music-type, room and skill multipliers, and a
' life-based tier, and then passes through TrueAppeal. After selection AppointMemberFromDB,
' AppealCalcFlow and CalcScore refresh the form, and the elapsed time, the trial count and an
' average score are shown. The idol grid is disabled for the run and re-enabled in Finally,
' whether the run ends normally, exits early or fails.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Runs the whole search synchronously in the click handler. Besides the member grid, labels
    ''' and message boxes, its only other output is the RevLife value written back into each scored
    ''' IdolList row.
    ''' </summary>
    Private Sub AutoFormationCoopButton_Click(sender As Object, e As EventArgs)

        ' Declared outside the Try and starting at 0, so the search records only combinations
        ' whose summed score is greater than zero.
        Dim MaxScore As Decimal

        Try
            Dim Criteria As String                                          '=====各種変数定義
            Dim RowFilter As String
            Dim IdolRows As System.Data.DataRow()
            Dim Conce As String
            Dim ConceKawa As String
            Dim ConceEffect As Decimal
            Dim ConcekawaB As Decimal
            Dim ConceTarget As String
            Dim ConceSecond As Integer
            Dim CenterType As String
            Dim CenterTarget As String
            Dim CenterEffect As Decimal
            Dim CenterEffectRate As String
            Dim MusicTypeStr As String
            Dim SCParam As Decimal
            Dim GuestVoRate As Decimal
            Dim GuestDaRate As Decimal
            Dim GuestViRate As Decimal
            Dim IdolGuestRate As Decimal
            Dim GuestAppealRate As Decimal
            Dim IdolTypeText As String
            Dim IdolNameText As String
            Dim Owner As Integer
            Dim VoTemp As Decimal
            Dim DaTemp As Decimal
            Dim ViTemp As Decimal
            Dim LifeTemp As Decimal
            Dim VoValue As Decimal
            Dim DaValue As Decimal
            Dim ViValue As Decimal
            Dim LifeValue As Decimal
            Dim VoBonus As Decimal
            Dim DaBonus As Decimal
            Dim ViBonus As Decimal
            Dim LifeBonus As Decimal
            Dim PtVo As Decimal
            Dim PtDa As Decimal
            Dim PtVi As Decimal
            Dim PtSk As Decimal
            Dim Instance As Decimal
            Dim potenc As PotentialDBDataSet.IdolPotentialRow
            Dim memoria(,) As Decimal
            Dim memoriarutio(,) As Decimal
            Dim CutoffAmount(,) As Decimal
            Dim VoTemp2() As Decimal
            Dim DaTemp2() As Decimal
            Dim ViTemp2() As Decimal
            Dim LifeTemp2() As Decimal
            Dim Ver2 As Integer
            Dim AblLevel As Integer
            Dim AblType As Integer
            Dim AppealValue As Decimal
            Dim IdolRevLife As Decimal
            Dim Bottomkari(,) As Decimal
            Dim BottomSL(,) As String
            Dim BottomMan() As Decimal
            Dim TempBottomMan() As Decimal
            Dim CurrentBottomSL() As String
            Dim NowBottom As Decimal
            Dim TestCount As Integer
            Dim ScoreAblLv As Integer
            Dim ScoreSum As Decimal
            Dim SWElapsed As TimeSpan
            Dim SWMm As Double
            Dim SWSs As Double
            Dim SWMs As Double

            Dim SWatch As New System.Diagnostics.Stopwatch
            SWatch.Start()

            ' Disabled before any early exit. The Exit Sub on too few candidates still passes
            ' through Finally, which re-enables the grid.
            IdolDataGridView.Enabled = False

            Dim AblTgtConce As Integer = 0                              '=====各種変数定義/初期化
            Dim AblTgtOver As Integer = 0
            Dim HealConce As Integer = 0
            Dim CenterConce As Integer = 0
            Dim SkillLvMax As Integer = 0
            Dim Overload10 As Integer = 0
            Dim PtSetMode As Integer = 2
            Dim SearchFlg As Integer = 0

            'オーバーロードとコンセントレーションの適用
            If AutoFormationHealCheckBox.Checked = True Then HealConce = 1
            ' Each control becomes a 0/1 flag that is read later. CenterConce decides which grid
            ' rows get cleared. Overload10 and SearchFlg skip rows in the scoring loop. SkillLvMax
            ' raises ability levels. PtSetMode picks manual potentials (1) or stored ones (2).
            If AutoFormationCenterCheckBox.Checked = True Then CenterConce = 1
            If AutoFormationSkillLvMaxBox.Checked = True Then SkillLvMax = 1
            If AutoFormationMaxOverloadUpDown.Value = 0 Then Overload10 = 1
            If AutoFormationPotentialSetBox.Checked Then PtSetMode = 1
            If AutoFormationIgnoreConceCheckBox.Checked = True Then SearchFlg = 1

            Criteria = MemberDataGridView.Rows(0).Cells(MemberSearchName.Name).Value

            ' Clears rows CenterConce through 5, so with the center checkbox ticked row 0 keeps
            ' its contents. Column 0 is never cleared because the inner loop starts at 1.
            For c As Integer = CenterConce To 5                                            '=====前回編成結果をクリア
                For i As Integer = 1 To MemberDataGridView.Columns.Count - 1
                    MemberDataGridView.Rows(c).Cells(i).Value = ""
                Next
            Next
            CenterTypeLabel.Text = ""
            CenterTargetLabel.Text = ""
            CenterEffectLabel.Text = ""
            GuestTypeLabel.Text = ""
            GuestTargetLabel.Text = ""
            GuestEffectLabel.Text = ""

            ' Called with the same all-ones array and PtSetMode here and again once the chosen
            ' members have been appointed, so both calls see identical options.
            AppealCalcFlow({1, 1, 1, 1, 1, 1, 1, 1}, PtSetMode)

            ' Only SR and SSR rows with IdolNum of at least 1 pass the filter, so Instance in the
            ' loop below is always 2 or 3.
            RowFilter = "(Rarity = 'SSR' OR Rarity = 'SR') AND IdolNum >= '1'"
            IdolRows = Me.IdolDBDataSet.IdolList.Select(RowFilter)    'SR以上で所持アイドルである

            ' Fewer than five rows cannot fill five distinct positions, so the handler stops here
            ' with a message.
            If IdolRows.Length < 5 Then
                MessageBox.Show("候補が不足しているため編成できませんでした。" & Environment.NewLine & "(SR以上のアイドルが5名以上所属している必要があります。)",
                                "編成エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' 5 ^ 5 = 3125 is exactly how many steps the combination search adds, and
            ' IdolRows.Length covers one step per scored row. Rows skipped by the AblTgt checks
            ' never step the bar, so it can stop short of Maximum.
            AutoFormationProgressBar.Maximum = IdolRows.Length + 5 ^ 5 + 1
            AutoFormationProgressBar.Value = 0

            ' Bottomkari and BottomSL are indexed (position 0..4, rank 0..5). Ranks 0..4 hold the
            ' kept top five. Rank 5 only receives the entry pushed out when a new value is
            ' inserted, and the search never reads it.
            ReDim Bottomkari(4, 5)
            ReDim BottomSL(4, 5)
            TestCount = 0
            ReDim memoria(3, 10)
            ReDim memoriarutio(3, 10)
            ReDim CutoffAmount(10, 3)

            ' First table, indexed (potential 0..10, rarity index 0..3), gives the flat bonus
            ' added to Vo, Da and Vi. For example, an SSR with potential 5 gets memoria(5, 3) =
            ' 220.
            CutoffAmount(0, 0) = 0
            CutoffAmount(0, 1) = 0
            CutoffAmount(0, 2) = 0
            CutoffAmount(0, 3) = 0
            CutoffAmount(1, 0) = 80
            CutoffAmount(1, 1) = 60
            CutoffAmount(1, 2) = 60
            CutoffAmount(1, 3) = 40
            CutoffAmount(2, 0) = 160
            CutoffAmount(2, 1) = 120
            CutoffAmount(2, 2) = 120
            CutoffAmount(2, 3) = 80
            CutoffAmount(3, 0) = 250
            CutoffAmount(3, 1) = 180
            CutoffAmount(3, 2) = 180
            CutoffAmount(3, 3) = 120
            CutoffAmount(4, 0) = 340
            CutoffAmount(4, 1) = 255
            CutoffAmount(4, 2) = 250
            CutoffAmount(4, 3) = 170
            CutoffAmount(5, 0) = 440
            CutoffAmount(5, 1) = 330
            CutoffAmount(5, 2) = 320
            CutoffAmount(5, 3) = 220
            CutoffAmount(6, 0) = 540
            CutoffAmount(6, 1) = 405
            CutoffAmount(6, 2) = 390
            CutoffAmount(6, 3) = 270
            CutoffAmount(7, 0) = 650
            CutoffAmount(7, 1) = 480
            CutoffAmount(7, 2) = 460
            CutoffAmount(7, 3) = 320
            CutoffAmount(8, 0) = 760
            CutoffAmount(8, 1) = 570
            CutoffAmount(8, 2) = 540
            CutoffAmount(8, 3) = 380
            CutoffAmount(9, 0) = 880
            CutoffAmount(9, 1) = 660
            CutoffAmount(9, 2) = 620
            CutoffAmount(9, 3) = 440
            CutoffAmount(10, 0) = 1000
            CutoffAmount(10, 1) = 750
            CutoffAmount(10, 2) = 700
            CutoffAmount(10, 3) = 500

            ' Assigning shares the array, but the ReDim below allocates a new one, so memoria
            ' keeps this table while CutoffAmount is refilled.
            memoria = CutoffAmount

            ReDim CutoffAmount(10, 3)

            ' Second table, same indexing, gives the flat life bonus stored in memoriarutio. For
            ' example, an SSR with potential 10 adds 22 to Life.
            CutoffAmount(0, 0) = 0
            CutoffAmount(0, 1) = 0
            CutoffAmount(0, 2) = 0
            CutoffAmount(0, 3) = 0
            CutoffAmount(1, 0) = 1
            CutoffAmount(1, 1) = 1
            CutoffAmount(1, 2) = 1
            CutoffAmount(1, 3) = 1
            CutoffAmount(2, 0) = 2
            CutoffAmount(2, 1) = 2
            CutoffAmount(2, 2) = 2
            CutoffAmount(2, 3) = 2
            CutoffAmount(3, 0) = 3
            CutoffAmount(3, 1) = 3
            CutoffAmount(3, 2) = 4
            CutoffAmount(3, 3) = 4
            CutoffAmount(4, 0) = 4
            CutoffAmount(4, 1) = 4
            CutoffAmount(4, 2) = 6
            CutoffAmount(4, 3) = 6
            CutoffAmount(5, 0) = 5
            CutoffAmount(5, 1) = 5
            CutoffAmount(5, 2) = 8
            CutoffAmount(5, 3) = 8
            CutoffAmount(6, 0) = 6
            CutoffAmount(6, 1) = 6
            CutoffAmount(6, 2) = 10
            CutoffAmount(6, 3) = 10
            CutoffAmount(7, 0) = 7
            CutoffAmount(7, 1) = 8
            CutoffAmount(7, 2) = 12
            CutoffAmount(7, 3) = 13
            CutoffAmount(8, 0) = 9
            CutoffAmount(8, 1) = 10
            CutoffAmount(8, 2) = 14
            CutoffAmount(8, 3) = 16
            CutoffAmount(9, 0) = 11
            CutoffAmount(9, 1) = 12
            CutoffAmount(9, 2) = 17
            CutoffAmount(9, 3) = 19
            CutoffAmount(10, 0) = 13
            CutoffAmount(10, 1) = 14
            CutoffAmount(10, 2) = 20
            CutoffAmount(10, 3) = 22

            memoriarutio = CutoffAmount

            ' These values are read once and stay fixed for every row. The room rates are
            ' percentages divided by 100, so an UpDown value of 30 adds 0.3 to the multipliers of
            ' idols of the matching type.
            MusicTypeStr = MusicTypeBox.Text       '=====楽曲・イベント等補正をセット
            ConceTarget = "全アピール"
            SCParam = 0.3
            GuestVoRate = RoomCuUpDown.Value / 100
            GuestDaRate = RoomCoUpDown.Value / 100
            GuestViRate = RoomPaUpDown.Value / 100
            CenterType = EventTypeBox.Text
            CenterTarget = EventTargetBox.Text
            CenterEffect = EventEffectUpDown.Value / 100
            CenterEffectRate = EventGrooveBox.Text
            Owner = 0

            ' Scores each row for all five positions and inserts it into each position's top-five
            ' list. Row order matters only for ties, because an equal score never displaces an
            ' existing entry.
            For Each IdolList As IdolDBDataSet.IdolListRow In IdolRows                 '=====総当り
                If Not IdolList.IsAblTgtNull Then
                    ' A row whose AblTgt is "オーバーロード" is skipped when the max-overload UpDown is
                    ' 0, and one with "コンセントレーション" is skipped when the ignore checkbox is ticked.
                    ' Rows with a null AblTgt are always scored.
                    If IdolList.AblTgt = "オーバーロード" AndAlso Overload10 = 1 Then Continue For
                    If IdolList.AblTgt = "コンセントレーション" AndAlso SearchFlg = 1 Then Continue For
                End If

                AutoFormationProgressBar.Value += 1

                IdolTypeText = IdolList(IdolType.Name)
                IdolNameText = IdolList(IdolName.Name)

                ' Every per-row accumulator is reset here, because the multipliers are built up by
                ' addition and would otherwise carry over from the previous row.
                Owner = 0                                                                   '=====各種変数定義/初期化
                VoTemp = 1
                DaTemp = 1
                ViTemp = 1
                LifeTemp = 1
                VoValue = 1
                DaValue = 1
                ViValue = 1
                LifeValue = 1
                IdolGuestRate = 1
                GuestAppealRate = 1
                VoBonus = 0
                DaBonus = 0
                ViBonus = 0
                LifeBonus = 0
                PtVo = 0
                PtDa = 0
                PtVi = 0
                PtSk = 0
                Instance = 0
                ' Maps rarity to the column index of the two bonus tables. Unmatched text leaves
                ' Instance at 0.
                Select Case IdolList.Rarity
                    Case "N"
                        Instance = 0
                    Case "R"
                        Instance = 1
                    Case "SR"
                        Instance = 2
                    Case "SSR"
                        Instance = 3
                End Select

                If PtSetMode = 1 Then
                    PtVo = SetPtVoUpDown.Value
                    PtDa = SetPtDaUpDown.Value
                    PtVi = SetPtViUpDown.Value
                    PtSk = SetPtLifeUpDown.Value
                Else                                                                        '=====ポテンシャルを計算
                    ' When no potential row exists for the name, all four potentials stay 0, and
                    ' column 0 of both tables adds nothing. Stored values are clamped to 0..10 so
                    ' they stay inside the table rows.
                    potenc = Me.PotentialDBDataSet.IdolPotential.FindByPtIdolName(IdolNameText)
                    If Not potenc Is Nothing Then
                        PtVo = potenc.PtVocal
                        PtDa = potenc.PtDance
                        PtVi = potenc.PtVisual
                        PtSk = potenc.PtLife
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
                        If PtSk < 0 Then
                            PtSk = 0
                        ElseIf PtSk > 10 Then
                            PtSk = 10
                        End If
                    End If
                End If

                ' The potential is used directly as the table's row index. Only the
                ' stored-potential branch above clamps it into 0..10.
                VoBonus = memoria(PtVo, Instance)
                DaBonus = memoria(PtDa, Instance)
                ViBonus = memoria(PtVi, Instance)
                LifeBonus = memoriarutio(PtSk, Instance)

                ' A type match, or the "全タイプ" music type, adds SCParam 0.3 to all three
                ' multipliers, and Owner = 1 is passed on to TrueAppeal. VoValue, DaValue and
                ' ViValue are not read again in this handler.
                If MusicTypeStr = IdolTypeText OrElse MusicTypeStr = "全タイプ" Then
                    VoTemp = VoTemp + SCParam
                    DaTemp = DaTemp + SCParam
                    ViTemp = ViTemp + SCParam
                    VoValue = VoValue + SCParam
                    DaValue = DaValue + SCParam
                    ViValue = ViValue + SCParam
                    Owner = 1
                End If

                'アピール値臨時計算用
                VoTemp2 = New Decimal(4) {}
                ' Each array slot holds the skill add-on for one position: 0 center, 1 vocal, 2
                ' dance, 3 visual, 4 leader. This matches the order of the names in the final
                ' message box.
                DaTemp2 = New Decimal(4) {}
                ViTemp2 = New Decimal(4) {}
                LifeTemp2 = New Decimal(4) {}
                ConceSecond = 0


                ' Concatenating with "" lets a null or empty SklType cell skip the skill block,
                ' which leaves every add-on at 0.
                If IdolList(SklType.Name) & "" <> "" Then
                    ConceKawa = IdolList(SklType.Name)

                    ' The three princess variants are reduced to their plain type so the type
                    ' match below works. ConceSecond = 1 then lowers the center all-appeal factor
                    ' from 2.3 to 1.3.
                    Select Case ConceKawa
                        Case "Cuプリンセス"
                            ConceKawa = "キュート"
                            ConceSecond = 1
                        Case "Coプリンセス"
                            ConceKawa = "クール"
                            ConceSecond = 1
                        Case "Paプリンセス"
                            ConceKawa = "パッション"
                            ConceSecond = 1
                    End Select

                    Conce = IdolList(SklTgt.Name)
                    ' If SklEff does not parse, ConceEffect becomes 0, so no skill bonus is added.
                    ' Dividing by 100 turns an effect of 50 into 0.5.
                    Decimal.TryParse(IdolList(SklEff.Name), ConceEffect) : ConcekawaB = ConceEffect / 100

                    ' The type condition is the same for all five slots, so either every slot gets
                    ' a bonus or none does. Example: a matching "ボーカル" skill with ConcekawaB 0.5
                    ' adds 1.05 (×2.1) to VoTemp2(1), or 0.95 with "トリコロール", and adds 0.5 to
                    ' VoTemp2 in the other four slots.
                    For Ver2 = 0 To 4
                        If ConceKawa = IdolTypeText OrElse ConceKawa = "全タイプ" _
                            OrElse ConceKawa = "トリコロール" Then
                            Select Case Conce
                                Case "ボーカル"
                                    If Ver2 = 1 Then
                                        If ConceKawa = "トリコロール" Then
                                            VoTemp2(Ver2) = VoTemp2(Ver2) + ConcekawaB * 1.9
                                        Else
                                            VoTemp2(Ver2) = VoTemp2(Ver2) + ConcekawaB * 2.1
                                        End If
                                    Else
                                        VoTemp2(Ver2) = VoTemp2(Ver2) + ConcekawaB
                                    End If
                                Case "ダンス"
                                    If Ver2 = 2 Then
                                        If ConceKawa = "トリコロール" Then
                                            DaTemp2(Ver2) = DaTemp2(Ver2) + ConcekawaB * 1.9
                                        Else
                                            DaTemp2(Ver2) = DaTemp2(Ver2) + ConcekawaB * 2.1
                                        End If
                                    Else
                                        DaTemp2(Ver2) = DaTemp2(Ver2) + ConcekawaB
                                    End If
                                Case "ビジュアル"
                                    If Ver2 = 3 Then
                                        If ConceKawa = "トリコロール" Then
                                            ViTemp2(Ver2) = ViTemp2(Ver2) + ConcekawaB * 1.9
                                        Else
                                            ViTemp2(Ver2) = ViTemp2(Ver2) + ConcekawaB * 2.1
                                        End If
                                    Else
                                        ViTemp2(Ver2) = ViTemp2(Ver2) + ConcekawaB
                                    End If
                                ' An all-appeal skill boosts the three stats equally. Only the
                                ' center slot uses the larger factor: 0.5 becomes 1.15 each, or
                                ' 0.65 for a princess skill. The other slots get the plain 0.5.
                                Case "全アピール"
                                    If Ver2 = 0 Then
                                        If ConceSecond = 1 Then
                                            VoTemp2(Ver2) = VoTemp2(Ver2) + ConcekawaB * 1.3
                                            DaTemp2(Ver2) = DaTemp2(Ver2) + ConcekawaB * 1.3
                                            ViTemp2(Ver2) = ViTemp2(Ver2) + ConcekawaB * 1.3
                                        Else
                                            VoTemp2(Ver2) = VoTemp2(Ver2) + ConcekawaB * 2.3
                                            DaTemp2(Ver2) = DaTemp2(Ver2) + ConcekawaB * 2.3
                                            ViTemp2(Ver2) = ViTemp2(Ver2) + ConcekawaB * 2.3
                                        End If
                                    Else
                                        VoTemp2(Ver2) = VoTemp2(Ver2) + ConcekawaB
                                        DaTemp2(Ver2) = DaTemp2(Ver2) + ConcekawaB
                                        ViTemp2(Ver2) = ViTemp2(Ver2) + ConcekawaB
                                    End If
                                ' Only LifeTemp2(4) is read later, in RevLife, so the 1.4 factor
                                ' in slot 4 is the only life add-on that affects results.
                                Case "ライフ"
                                    If Ver2 = 4 Then
                                        LifeTemp2(Ver2) = LifeTemp2(Ver2) + ConcekawaB * 1.4
                                    Else
                                        LifeTemp2(Ver2) = LifeTemp2(Ver2) + ConcekawaB
                                    End If
                            End Select
                        End If
                    Next
                End If


                ' The room rate for the idol's own type is added to all three stat multipliers. An
                ' unmatched type gets no room bonus.
                Select Case IdolTypeText
                    Case "キュート"
                        VoTemp = VoTemp + GuestVoRate
                        DaTemp = DaTemp + GuestVoRate
                        ViTemp = ViTemp + GuestVoRate
                    Case "クール"
                        VoTemp = VoTemp + GuestDaRate
                        DaTemp = DaTemp + GuestDaRate
                        ViTemp = ViTemp + GuestDaRate
                    Case "パッション"
                        VoTemp = VoTemp + GuestViRate
                        DaTemp = DaTemp + GuestViRate
                        ViTemp = ViTemp + GuestViRate
                End Select


                ' A null level counts as 0. With the max-level checkbox ticked, any level of 10 or
                ' below is raised to 10, and higher levels are kept.
                If IsDBNull(IdolList(AblLv.Name)) Then                              '=====アピール値を計算×5
                    AblLevel = 0
                ElseIf SkillLvMax = 0 Then
                    AblLevel = IdolList(AblLv.Name)
                Else
                    AblLevel = IdolList(AblLv.Name)
                    If AblLevel <= 10 Then AblLevel = 10
                End If

                ' Every branch assigns 1, so TrueAppeal receives AblType 1 for each row whatever
                ' its AblTgt.
                If IsDBNull(IdolList(AblTgt.Name)) Then
                    AblType = 1
                Else
                    Select Case IdolList(AblTgt.Name)
                        Case "スコアアップ", "オーバーロード", "コンセントレーション"
                            AblType = 1
                        Case "コンボボーナス", "オールラウンド"
                            AblType = 1
                        Case Else
                            AblType = 1
                    End Select
                End If

                ' RevLife is written back into the row before it is reparsed for the life tier.
                ' Example: Life 40 plus bonus 22 with a 0.2 life skill gives 62 × (1 + 0.28) =
                ' 79.36, rounded up to 80.
                IdolList(RevLife.Name) = Math.Ceiling((IdolList(Life.Name) + LifeBonus) * (LifeTemp + LifeTemp2(4)))

                AppealValue = 0
                ' Center score: each stat is multiplied by its multiplier plus 1.4 plus its slot-0
                ' skill add-on and rounded up separately before summing. The raw sum then goes
                ' through TrueAppeal.
                AppealValue = AppealValue + Math.Ceiling((IdolList(Vo.Name) + VoBonus) * (VoTemp + 1.4 + VoTemp2(0)))
                AppealValue = AppealValue + Math.Ceiling((IdolList(Da.Name) + DaBonus) * (DaTemp + 1.4 + DaTemp2(0)))
                AppealValue = AppealValue + Math.Ceiling((IdolList(Vi.Name) + ViBonus) * (ViTemp + 1.4 + ViTemp2(0)))
                AppealValue = TrueAppeal(AppealValue, AblLevel, IdolList(AblEff.Name), 1, IdolList(AblRate.Name), AblType, 1, Owner)
                ' Keeps a descending top five per position. Example: ranks 900, 800, 700, 600, 500
                ' and a new 750 stops at rank 2. Entries 700, 600 and 500 slide to ranks 3..5, and
                ' 750 takes rank 2. A value not above any kept one is dropped.
                For Rank As Integer = 0 To 4                                                        '=====総当り結果を比較
                    If Bottomkari(0, Rank) < AppealValue Then
                        For PP As Integer = 5 To Rank + 1 Step -1                                   '=====上の位ならスライド
                            Bottomkari(0, PP) = Bottomkari(0, PP - 1)
                            BottomSL(0, PP) = BottomSL(0, PP - 1)
                        Next
                        Bottomkari(0, Rank) = AppealValue
                        BottomSL(0, Rank) = IdolList(SearchName.Name)
                        Exit For
                    End If
                Next

                AppealValue = 0
                ' Vocal slot: only Vo gets the extra 2.9, and Da and Vi use their plain
                ' multipliers with slot-1 add-ons. The dance and visual slots below follow the
                ' same pattern for their own stat.
                AppealValue = AppealValue + Math.Ceiling((IdolList(Vo.Name) + VoBonus) * (VoTemp + VoTemp2(1) + 2.9))
                AppealValue = AppealValue + Math.Ceiling((IdolList(Da.Name) + DaBonus) * (DaTemp + DaTemp2(1)))
                AppealValue = AppealValue + Math.Ceiling((IdolList(Vi.Name) + ViBonus) * (ViTemp + ViTemp2(1)))
                AppealValue = TrueAppeal(AppealValue, AblLevel, IdolList(AblEff.Name), 1, IdolList(AblRate.Name), AblType, 1, Owner)
                For Rank As Integer = 0 To 4
                    If Bottomkari(1, Rank) < AppealValue Then
                        For PP As Integer = 5 To Rank + 1 Step -1
                            Bottomkari(1, PP) = Bottomkari(1, PP - 1)
                            BottomSL(1, PP) = BottomSL(1, PP - 1)
                        Next
                        Bottomkari(1, Rank) = AppealValue
                        BottomSL(1, Rank) = IdolList(SearchName.Name)
                        Exit For
                    End If
                Next

                AppealValue = 0
                AppealValue = AppealValue + Math.Ceiling((IdolList(Vo.Name) + VoBonus) * (VoTemp + VoTemp2(2)))
                AppealValue = AppealValue + Math.Ceiling((IdolList(Da.Name) + DaBonus) * (DaTemp + DaTemp2(2) + 2.9))
                AppealValue = AppealValue + Math.Ceiling((IdolList(Vi.Name) + ViBonus) * (ViTemp + ViTemp2(2)))
                AppealValue = TrueAppeal(AppealValue, AblLevel, IdolList(AblEff.Name), 1, IdolList(AblRate.Name), AblType, 1, Owner)
                For Rank As Integer = 0 To 4
                    If Bottomkari(2, Rank) < AppealValue Then
                        For PP As Integer = 5 To Rank + 1 Step -1
                            Bottomkari(2, PP) = Bottomkari(2, PP - 1)
                            BottomSL(2, PP) = BottomSL(2, PP - 1)
                        Next
                        Bottomkari(2, Rank) = AppealValue
                        BottomSL(2, Rank) = IdolList(SearchName.Name)
                        Exit For
                    End If
                Next

                AppealValue = 0
                AppealValue = AppealValue + Math.Ceiling((IdolList(Vo.Name) + VoBonus) * (VoTemp + VoTemp2(3)))
                AppealValue = AppealValue + Math.Ceiling((IdolList(Da.Name) + DaBonus) * (DaTemp + DaTemp2(3)))
                AppealValue = AppealValue + Math.Ceiling((IdolList(Vi.Name) + ViBonus) * (ViTemp + ViTemp2(3) + 2.9))
                AppealValue = TrueAppeal(AppealValue, AblLevel, IdolList(AblEff.Name), 1, IdolList(AblRate.Name), AblType, 1, Owner)
                For Rank As Integer = 0 To 4
                    If Bottomkari(3, Rank) < AppealValue Then
                        For PP As Integer = 5 To Rank + 1 Step -1
                            Bottomkari(3, PP) = Bottomkari(3, PP - 1)
                            BottomSL(3, PP) = BottomSL(3, PP - 1)
                        Next
                        Bottomkari(3, Rank) = AppealValue
                        BottomSL(3, Rank) = IdolList(SearchName.Name)
                        Exit For
                    End If
                Next


                ' The tier is added to VoTemp, DaTemp and ViTemp only after slots 0..3 have been
                ' scored, so only the leader slot sees it. Moving this block earlier would change
                ' all five scores. ConceEffect is reused here as a parse buffer.
                Decimal.TryParse(IdolList(RevLife.Name), ConceEffect)                                                      '=====ライフから"ライフ係数"算出(オーバーロード)
                IdolRevLife = ConceEffect
                ' Thresholds are upper bounds checked in ascending order, so the first one that
                ' fits wins. Example: RevLife 60 fails the 57 bound, fits the 61 bound and adds
                ' 1.9. Anything above 90 adds 2.68.
                If IdolRevLife <= 25 Then
                    VoTemp = VoTemp + 0.6
                    DaTemp = DaTemp + 0.6
                    ViTemp = ViTemp + 0.6
                ElseIf IdolRevLife <= 35 Then
                    VoTemp = VoTemp + 0.8
                    DaTemp = DaTemp + 0.8
                    ViTemp = ViTemp + 0.8
                ElseIf IdolRevLife <= 43 Then
                    VoTemp = VoTemp + 1.2
                    DaTemp = DaTemp + 1.2
                    ViTemp = ViTemp + 1.2
                ElseIf IdolRevLife <= 46 Then
                    VoTemp = VoTemp + 1.3
                    DaTemp = DaTemp + 1.3
                    ViTemp = ViTemp + 1.3
                ElseIf IdolRevLife <= 50 Then
                    VoTemp = VoTemp + 1.35
                    DaTemp = DaTemp + 1.35
                    ViTemp = ViTemp + 1.35
                ElseIf IdolRevLife <= 52 Then
                    VoTemp = VoTemp + 1.4
                    DaTemp = DaTemp + 1.4
                    ViTemp = ViTemp + 1.4
                ElseIf IdolRevLife <= 54 Then
                    VoTemp = VoTemp + 1.6
                    DaTemp = DaTemp + 1.6
                    ViTemp = ViTemp + 1.6
                ElseIf IdolRevLife <= 57 Then
                    VoTemp = VoTemp + 1.7
                    DaTemp = DaTemp + 1.7
                    ViTemp = ViTemp + 1.7
                ElseIf IdolRevLife <= 61 Then
                    VoTemp = VoTemp + 1.9
                    DaTemp = DaTemp + 1.9
                    ViTemp = ViTemp + 1.9
                ElseIf IdolRevLife <= 63 Then
                    VoTemp = VoTemp + 1.93
                    DaTemp = DaTemp + 1.93
                    ViTemp = ViTemp + 1.93
                ElseIf IdolRevLife <= 66 Then
                    VoTemp = VoTemp + 1.96
                    DaTemp = DaTemp + 1.96
                    ViTemp = ViTemp + 1.96
                ElseIf IdolRevLife <= 69 Then
                    VoTemp = VoTemp + 2
                    DaTemp = DaTemp + 2
                    ViTemp = ViTemp + 2
                ElseIf IdolRevLife <= 71 Then
                    VoTemp = VoTemp + 2.2
                    DaTemp = DaTemp + 2.2
                    ViTemp = ViTemp + 2.2
                ElseIf IdolRevLife <= 74 Then
                    VoTemp = VoTemp + 2.3
                    DaTemp = DaTemp + 2.3
                    ViTemp = ViTemp + 2.3
                ElseIf IdolRevLife <= 77 Then
                    VoTemp = VoTemp + 2.4
                    DaTemp = DaTemp + 2.4
                    ViTemp = ViTemp + 2.4
                ElseIf IdolRevLife <= 81 Then
                    VoTemp = VoTemp + 2.5
                    DaTemp = DaTemp + 2.5
                    ViTemp = ViTemp + 2.5
                ElseIf IdolRevLife <= 86 Then
                    VoTemp = VoTemp + 2.62
                    DaTemp = DaTemp + 2.62
                    ViTemp = ViTemp + 2.62
                ElseIf IdolRevLife <= 90 Then
                    VoTemp = VoTemp + 2.65
                    DaTemp = DaTemp + 2.65
                    ViTemp = ViTemp + 2.65
                Else
                    VoTemp = VoTemp + 2.68
                    DaTemp = DaTemp + 2.68
                    ViTemp = ViTemp + 2.68
                End If

                AppealValue = 0
                ' Leader slot: plain multipliers, now including the life tier, plus the slot-4
                ' skill add-ons.
                AppealValue = AppealValue + Math.Ceiling((IdolList(Vo.Name) + VoBonus) * (VoTemp + VoTemp2(4)))
                AppealValue = AppealValue + Math.Ceiling((IdolList(Da.Name) + DaBonus) * (DaTemp + DaTemp2(4)))
                AppealValue = AppealValue + Math.Ceiling((IdolList(Vi.Name) + ViBonus) * (ViTemp + ViTemp2(4)))
                AppealValue = TrueAppeal(AppealValue, AblLevel, IdolList(AblEff.Name), 1, IdolList(AblRate.Name), AblType, 1, Owner)
                For Rank As Integer = 0 To 4
                    If Bottomkari(4, Rank) < AppealValue Then
                        For PP As Integer = 5 To Rank + 1 Step -1
                            Bottomkari(4, PP) = Bottomkari(4, PP - 1)
                            BottomSL(4, PP) = BottomSL(4, PP - 1)
                        Next
                        Bottomkari(4, Rank) = AppealValue
                        BottomSL(4, Rank) = IdolList(SearchName.Name)
                        Exit For
                    End If
                Next

            Next

            ' BottomMan holds the scores of the current trial, TempBottomMan the scores of the
            ' best trial, and CurrentBottomSL its names, ordered by position.
            BottomMan = New Decimal(4) {}
            TempBottomMan = New Decimal(4) {}
            CurrentBottomSL = New String(4) {}
            BottomMan = New Decimal() {0, 0, 0, 0, 0}

            ' Tries every pick of one kept entry per position, 5^5 at most, rejecting any name
            ' already used by an earlier position. Example: if A is both top center and top
            ' vocalist, the pair is skipped and the vocal loop moves on to the next name.
            For Idx0 As Integer = 0 To 4
                BottomMan(0) = Bottomkari(0, Idx0)
                For Idx1 As Integer = 0 To 4
                    If BottomSL(1, Idx1) <> BottomSL(0, Idx0) Then
                        BottomMan(1) = Bottomkari(1, Idx1)
                        For Idx2 As Integer = 0 To 4
                            ' Empty ranks hold Nothing, which compares equal to another Nothing,
                            ' so two empty entries can never both be chosen.
                            If BottomSL(2, Idx2) <> BottomSL(0, Idx0) _
                                    AndAlso BottomSL(2, Idx2) <> BottomSL(1, Idx1) Then
                                BottomMan(2) = Bottomkari(2, Idx2)
                                For Idx3 As Integer = 0 To 4
                                    If BottomSL(3, Idx3) <> BottomSL(0, Idx0) AndAlso BottomSL(3, Idx3) <> BottomSL(1, Idx1) AndAlso BottomSL(3, Idx3) <> BottomSL(2, Idx2) Then
                                        BottomMan(3) = Bottomkari(3, Idx3)
                                        For Idx4 As Integer = 0 To 4
                                            AutoFormationProgressBar.Value += 1
                                            ' Every pass of the innermost loop steps the bar once,
                                            ' whether or not the name is accepted.
                                            If BottomSL(4, Idx4) <> BottomSL(0, Idx0) AndAlso BottomSL(4, Idx4) <> BottomSL(1, Idx1) AndAlso BottomSL(4, Idx4) <> BottomSL(2, Idx2) AndAlso BottomSL(4, Idx4) <> BottomSL(3, Idx3) Then
                                                BottomMan(4) = Bottomkari(4, Idx4)
                                                NowBottom = BottomMan(0) + BottomMan(1) + BottomMan(2) + BottomMan(3) + BottomMan(4)
                                                ' Strict comparison means that among equal totals
                                                ' the first combination found is kept.
                                                If MaxScore < NowBottom Then
                                                    MaxScore = NowBottom
                                                    CurrentBottomSL(0) = BottomSL(0, Idx0)
                                                    CurrentBottomSL(1) = BottomSL(1, Idx1)
                                                    CurrentBottomSL(2) = BottomSL(2, Idx2)
                                                    CurrentBottomSL(3) = BottomSL(3, Idx3)
                                                    CurrentBottomSL(4) = BottomSL(4, Idx4)
                                                    TempBottomMan(0) = BottomMan(0)
                                                    TempBottomMan(1) = BottomMan(1)
                                                    TempBottomMan(2) = BottomMan(2)
                                                    TempBottomMan(3) = BottomMan(3)
                                                    TempBottomMan(4) = BottomMan(4)
                                                End If
                                                ' TestCount counts only accepted five-name
                                                ' combinations, not rejected picks.
                                                TestCount = TestCount + 1
                                            End If
                                        Next
                                    Else
                                        ' The skipped jumps equal the inner passes that were not
                                        ' run: 5 for a rejected Idx3, 25 for Idx2 and 125 for
                                        ' Idx1. The search therefore always adds exactly 3125.
                                        AutoFormationProgressBar.Value += 5
                                    End If
                                Next
                            Else
                                AutoFormationProgressBar.Value += 25
                            End If
                        Next
                    Else
                        AutoFormationProgressBar.Value += 125
                    End If
                Next
            Next

            CenterTypeLabel.Text = ""
            CenterTargetLabel.Text = ""
            CenterEffectLabel.Text = ""
            GuestTypeLabel.Text = ""
            GuestTargetLabel.Text = ""
            GuestEffectLabel.Text = ""
            ' If no valid combination was found, the names are still Nothing, which equals ""
            ' here, so nothing is appointed. The list index l is the position, from 0 center to 4
            ' leader.
            For l As Integer = 0 To 4
                If CurrentBottomSL(l) <> "" Then
                    Call AppointMemberFromDB(CurrentBottomSL(l), l)
                End If
            Next


            ' Runs again once AppointMemberFromDB has placed the chosen members, with the same
            ' arguments as the first call.
            AppealCalcFlow({1, 1, 1, 1, 1, 1, 1, 1}, PtSetMode)

            ' The level comes from the button's Tag, converted with CInt. The max-level checkbox
            ' overrides it with 1 before CalcScore.
            ScoreAblLv = CInt(SetAblLvButton.Tag)
            If AutoFormationSkillLvMaxBox.Checked Then ScoreAblLv = 1
            CalcScore(ScoreAblLv)

            SWatch.Stop()
            SWElapsed = SWatch.Elapsed
            SWMm = SWElapsed.Minutes
            SWSs = SWElapsed.Seconds
            ' Gives tenths of a second. Example: 345 ms becomes 3.45, rounds to 3 and then to 0.3,
            ' so 2 s 345 ms shows as 2.3. Tenths are added only when under a minute, and Minutes
            ' excludes whole hours.
            SWMs = Math.Round(SWElapsed.Milliseconds / 100) / 10
            If SWMm = 0 Then
                SWSs += SWMs
                TestTimeLabel.Text = SWSs & "秒"
            Else
                TestTimeLabel.Text = SWMm & "分" & SWSs & "秒"
            End If
            SWatch.Reset()
            TestCountLabel.Text = TestCount


            ' The evaluation shown is the average per position of the best trial. Example:
            ' position scores summing to 10000 show 2000.
            ScoreSum = 0
            For g As Integer = 0 To 4                          '=====総合評価算出
                ScoreSum += TempBottomMan(g)
            Next
            EvaluationValueLabel.Text = Math.Round(ScoreSum / 5, 1)

            ' Names are listed in position order. If no combination was found, the message still
            ' appears with blank names.
            MessageBox.Show("以下のメンバーでユニットを編成しました" & Environment.NewLine & Environment.NewLine _
                    & CurrentBottomSL(0) & " (センター)" & Environment.NewLine _
                    & CurrentBottomSL(1) & " (ボーカリスト)" & Environment.NewLine _
                    & CurrentBottomSL(2) & " (ダンサー)" & Environment.NewLine _
                    & CurrentBottomSL(3) & " (パフォーマー)" & Environment.NewLine _
                    & CurrentBottomSL(4) & " (リーダー)",
                                "自動編成結果", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Any exception during scoring or search ends the run with this message. Grid rows
            ' already cleared stay cleared, and Finally still re-enables the idol grid.
            MsgBox("自動編成エラー" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "エラー")
        Finally
            IdolDataGridView.Enabled = True
        End Try

    End Sub

End Class
