' Recomputes the adjusted vocal, dance, visual, life and total appeal columns of every filled row
' in MemberDataGridView and writes the results back into the same rows. For each row, every
' revision factor starts at 1. Fractional boosts are then added from the music type, the row's own
' skill, the room bonus for the idol's type and a fixed bonus chosen by the row's position. The
' result is (base stat + potential bonus) × factor, rounded up, where the potential bonus is
' looked up in PotentialDBDataSet by idol name and read from two tables by potential level and
' rarity. The row index decides which skill and position bonuses apply, and the adjusted life is
' written before the position bonus because the index-4 bonus is chosen from it.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every revision factor and potential is reset at the top of each iteration, so each row's
    ''' result is built from that row's cells plus the shared form settings read once before the
    ''' loop.
    ''' </summary>
    Private Sub UpdateAppealCoop()
        ' Any failing statement, such as a bad conversion of a cell value, is skipped and
        ' execution continues with the next one, so a row can end up with some columns updated and
        ' others left as they were.
        On Error Resume Next

        Dim SkillValue As Decimal
        Dim ParsedValue As Decimal
        Dim SkillType As String
        Dim SkillTarget As String
        Dim ActualSkillType As Integer
        Dim AddValue As Decimal
        Dim AddVocal As Decimal
        Dim AddDance As Decimal
        Dim AddVisual As Decimal
        Dim AddLife As Decimal
        Dim AddTotalApl As Decimal
        Dim TargetIdolType As String
        Dim TargetIdolName As String

        Dim LeaderSkillValue As Decimal
        Dim LeaderSkillTarget As String
        Dim LeaderSkillType As String
        Dim EventSkillValue As Decimal
        Dim EventSkillTarget As String
        Dim EventSkillType As String

        Dim VocalCoefficient As Decimal
        Dim DanceCoefficient As Decimal
        Dim VisualCoefficient As Decimal
        Dim LifeCoefficient As Decimal

        Dim VocalRevision As Decimal
        Dim DanceRevision As Decimal
        Dim VisualRevision As Decimal
        Dim LifeRevision As Decimal

        Dim VocalRatio As Decimal
        Dim DanceRatio As Decimal
        Dim VisualRatio As Decimal
        Dim LifeRatio As Decimal

        Dim CuBonusMultiplier As Decimal
        Dim CoBonusMultiplier As Decimal
        Dim PaBonusMultiplier As Decimal
        Dim LeaderSkillBox As String
        Dim LeaderSkillValueBox As Decimal
        Dim LeaderSkillTargetBox As String
        Dim LeaderSkillTypeBox As String
        Dim LeaderSkillMultiplierBox As Decimal

        Dim VocalPotential As Decimal
        Dim DancePotential As Decimal
        Dim VisualPotential As Decimal
        Dim LifePotential As Decimal
        Dim PotentialRarity As Decimal
        Dim PotentialItemA As PotentialDBDataSet.IdolPotentialRow

        ' The array literals assigned below replace these declared bounds, so in both tables the
        ' first index is the potential level 0 to 10 and the second is the rarity 0 to 3.
        Dim Vo(3, 10) As Decimal
        Dim JudgementCoefficient(3, 10) As Decimal

        ' Vo holds the bonus added to the base vocal, dance and visual stats before scaling; for
        ' example, potential 5 on an SR row reads Vo(5, 2) = 320. Row 0 is all zeros, so a missing
        ' or zero potential adds nothing.
        Vo = {{0, 0, 0, 0}, {80, 60, 60, 40}, {160, 120, 120, 80}, {250, 180, 180, 120}, {340, 255, 250, 170}, {440, 330, 320, 220}, {540, 405, 390, 270}, _
                {650, 480, 460, 320}, {760, 570, 540, 380}, {880, 660, 620, 440}, {1000, 750, 700, 500}}

        ' Same layout as Vo but used for life; for example, potential 10 on an SSR row reads
        ' JudgementCoefficient(10, 3) = 22.
        JudgementCoefficient = {{0, 0, 0, 0}, {1, 1, 1, 1}, {2, 2, 2, 2}, {3, 3, 4, 4}, {4, 4, 6, 6}, {5, 5, 8, 8}, {6, 6, 10, 10}, _
                                {7, 8, 12, 13}, {9, 10, 14, 16}, {11, 12, 17, 19}, {13, 14, 20, 22}}

        ' The music type decides which idols get the fixed 0.3 boost held in PtMultiplierBox;
        ' "全タイプ" gives it to every row.
        Dim PlayNotesBox As String = MusicTypeBox.Text
        Dim PtTypeBox As String = "全アピール"
        Dim PtMultiplierBox As Decimal = 0.3

        ' Room bonuses are percentages from the spin boxes turned into fractions, so 10 becomes
        ' 0.1, which is later added to the three appeal factors of idols of the matching type.
        CuBonusMultiplier = RoomCuUpDown.Value / 100
        CoBonusMultiplier = RoomCoUpDown.Value / 100
        PaBonusMultiplier = RoomPaUpDown.Value / 100

        EventSkillType = EventTypeBox.Text
        EventSkillTarget = EventTargetBox.Text
        EventSkillValue = EventEffectUpDown.Value / 100

        LeaderSkillTypeBox = EventGrooveBox.Text

        ActualSkillType = 0

        Dim ScoutedRarity As String

        Dim SkillModeBox As String
        Dim SkillPercentBox As String
        Dim SkillTargetBox As String
        Dim SkillRateBox As Decimal

        Dim targetMemberRow As DataGridViewRow
        ' Rows whose MemberSearchName cell is Nothing are skipped and keep whatever values they
        ' already had.
        For Each targetMemberRow In MemberDataGridView.Rows
            If targetMemberRow.Cells(MemberSearchName.Name).Value Is Nothing Then
            Else
                ' Re-enables the resume-next handling that On Error GoTo 0 turned off at the end
                ' of the previous row; without it, an error in the second or a later row would
                ' propagate out of the method.
                On Error Resume Next
                TargetIdolType = targetMemberRow.Cells(MemberIdolType.Name).Value
                TargetIdolName = targetMemberRow.Cells(MemberIdolName.Name).Value

                ' Factors start at 1 (no change) and each bonus below is added rather than
                ' multiplied, so a 0.3 music boost plus a 0.1 room bonus gives 1.4.
                VocalRevision = 1
                DanceRevision = 1
                VisualRevision = 1
                LifeRevision = 1

                ' Reset per row so that an idol without a potential record, or with an unknown
                ' rarity, falls back to index 0 instead of the previous row's values.
                VocalPotential = 0
                DancePotential = 0
                VisualPotential = 0
                LifePotential = 0
                PotentialRarity = 0

                ' Rarity text maps to the second table index; any other text leaves it at 0, the
                ' same column as N.
                Select Case targetMemberRow.Cells(MemberRarity.Name).Value
                    Case "N"
                        PotentialRarity = 0
                    Case "R"
                        PotentialRarity = 1
                    Case "SR"
                        PotentialRarity = 2
                    Case "SSR"
                        PotentialRarity = 3
                End Select

                'データセットからポテンシャルを
                PotentialItemA = Me.PotentialDBDataSet.IdolPotential.FindByPtIdolName(TargetIdolName)
                ' With no record, all four potentials stay 0 and both tables add nothing.
                If PotentialItemA Is Nothing Then
                Else
                    VocalPotential = PotentialItemA.PtVocal
                    DancePotential = PotentialItemA.PtDance
                    VisualPotential = PotentialItemA.PtVisual
                    LifePotential = PotentialItemA.PtLife

                    ' Clamping to 0–10 keeps each level inside the first dimension of Vo and
                    ' JudgementCoefficient; a stored 12 is read as 10 and a stored -1 as 0.
                    If VocalPotential < 0 Then
                        VocalPotential = 0
                    ElseIf VocalPotential > 10 Then
                        VocalPotential = 10
                    End If

                    If DancePotential < 0 Then
                        DancePotential = 0
                    ElseIf DancePotential > 10 Then
                        DancePotential = 10
                    End If

                    If VisualPotential < 0 Then
                        VisualPotential = 0
                    ElseIf VisualPotential > 10 Then
                        VisualPotential = 10
                    End If

                    If LifePotential < 0 Then
                        LifePotential = 0
                    ElseIf LifePotential > 10 Then
                        LifePotential = 10
                    End If

                End If

                ' Life is never boosted by the music type; only the three appeal factors are.
                If PlayNotesBox = TargetIdolType _
                    OrElse PlayNotesBox = "全タイプ" Then
                    VocalRevision = VocalRevision + PtMultiplierBox
                    DanceRevision = DanceRevision + PtMultiplierBox
                    VisualRevision = VisualRevision + PtMultiplierBox
                End If

                ' Appending "" turns a Nothing cell into an empty string, so a row with no skill
                ' type skips the whole skill block.
                If (targetMemberRow.Cells(MemberSklType.Name).Value & "") <> "" Then
                    SkillType = targetMemberRow.Cells(MemberSklType.Name).Value

                    ' Reset per skill so that a princess flag set on an earlier row cannot change
                    ' the all-appeal multiplier for this one.
                    ActualSkillType = 0

                    ' Princess skill types are renamed to their attribute, so the type check below
                    ' applies them only to idols of that attribute. They are also flagged so that
                    ' index 0 uses the smaller all-appeal multiplier.
                    Select Case SkillType
                        Case "Cuプリンセス"
                            SkillType = "キュート"
                            ActualSkillType = 1
                        Case "Coプリンセス"
                            SkillType = "クール"
                            ActualSkillType = 1
                        Case "Paプリンセス"
                            SkillType = "パッション"
                            ActualSkillType = 1
                    End Select

                    SkillTarget = targetMemberRow.Cells(MemberSklTgt.Name).Value

                    ' A non-numeric or empty effect cell leaves ParsedValue at 0, so the skill
                    ' adds nothing; "40" becomes 0.4.
                    Decimal.TryParse(targetMemberRow.Cells(MemberSklEff.Name).Value, ParsedValue)
                    SkillValue = ParsedValue / 100

                    ' A skill applies only when its type matches the idol's type or is one of the
                    ' two all-type names; otherwise it is ignored for this row.
                    If SkillType = TargetIdolType OrElse SkillType = "全タイプ" _
                        OrElse SkillType = "トリコロール" Then

                        ' The skill bonus depends on the row's position. Indexes 1, 2 and 3 scale
                        ' up vocal, dance and visual skills respectively, index 0 scales
                        ' all-appeal skills and index 4 scales life skills; rows from index 5 on
                        ' get no skill bonus at all.
                        Select Case targetMemberRow.Index
                            Case 0
                                Select Case SkillTarget
                                    Case "ボーカル"
                                        VocalRevision = VocalRevision + SkillValue
                                    Case "ダンス"
                                        DanceRevision = DanceRevision + SkillValue
                                    Case "ビジュアル"
                                        VisualRevision = VisualRevision + SkillValue
                                    Case "全アピール"
                                        ' With a 40% skill, a princess skill adds 0.52 to each
                                        ' appeal factor and any other type adds 0.92.
                                        If ActualSkillType = 1 Then
                                            VocalRevision = VocalRevision + (SkillValue * 1.3)
                                            DanceRevision = DanceRevision + (SkillValue * 1.3)
                                            VisualRevision = VisualRevision + (SkillValue * 1.3)
                                        Else
                                            VocalRevision = VocalRevision + (SkillValue * 2.3)
                                            DanceRevision = DanceRevision + (SkillValue * 2.3)
                                            VisualRevision = VisualRevision + (SkillValue * 2.3)
                                        End If
                                    Case "ライフ"
                                        LifeRevision = LifeRevision + SkillValue

                                End Select
                            Case 1
                                Select Case SkillTarget
                                    Case "ボーカル"
                                        ' トリコロール skills get 1.9 instead of 2.1 here, so a 40%
                                        ' vocal skill adds 0.76 rather than 0.84.
                                        If SkillType = "トリコロール" Then
                                            VocalRevision = VocalRevision + (SkillValue * 1.9)
                                        Else
                                            VocalRevision = VocalRevision + (SkillValue * 2.1)
                                        End If
                                    Case "ダンス"
                                        DanceRevision = DanceRevision + SkillValue
                                    Case "ビジュアル"
                                        VisualRevision = VisualRevision + SkillValue
                                    Case "全アピール"
                                        VocalRevision = VocalRevision + SkillValue
                                        DanceRevision = DanceRevision + SkillValue
                                        VisualRevision = VisualRevision + SkillValue
                                    Case "ライフ"
                                        LifeRevision = LifeRevision + SkillValue

                                End Select
                            Case 2
                                Select Case SkillTarget
                                    Case "ボーカル"
                                        VocalRevision = VocalRevision + SkillValue
                                    Case "ダンス"
                                        ' Same rule as the vocal case at index 1, applied to
                                        ' dance.
                                        If SkillType = "トリコロール" Then
                                            DanceRevision = DanceRevision + (SkillValue * 1.9)
                                        Else
                                            DanceRevision = DanceRevision + (SkillValue * 2.1)
                                        End If
                                    Case "ビジュアル"
                                        VisualRevision = VisualRevision + SkillValue
                                    Case "全アピール"
                                        VocalRevision = VocalRevision + SkillValue
                                        DanceRevision = DanceRevision + SkillValue
                                        VisualRevision = VisualRevision + SkillValue
                                    Case "ライフ"
                                        LifeRevision = LifeRevision + SkillValue

                                End Select
                            Case 3
                                Select Case SkillTarget
                                    Case "ボーカル"
                                        VocalRevision = VocalRevision + SkillValue
                                    Case "ダンス"
                                        DanceRevision = DanceRevision + SkillValue
                                    Case "ビジュアル"
                                        ' Same rule as the vocal case at index 1, applied to
                                        ' visual.
                                        If SkillType = "トリコロール" Then
                                            VisualRevision = VisualRevision + (SkillValue * 1.9)
                                        Else
                                            VisualRevision = VisualRevision + (SkillValue * 2.1)
                                        End If
                                    Case "全アピール"
                                        VocalRevision = VocalRevision + SkillValue
                                        DanceRevision = DanceRevision + SkillValue
                                        VisualRevision = VisualRevision + SkillValue
                                    Case "ライフ"
                                        LifeRevision = LifeRevision + SkillValue

                                End Select
                            Case 4
                                Select Case SkillTarget
                                    Case "ボーカル"
                                        VocalRevision = VocalRevision + SkillValue
                                    Case "ダンス"
                                        DanceRevision = DanceRevision + SkillValue
                                    Case "ビジュアル"
                                        VisualRevision = VisualRevision + SkillValue
                                    Case "全アピール"
                                        VocalRevision = VocalRevision + SkillValue
                                        DanceRevision = DanceRevision + SkillValue
                                        VisualRevision = VisualRevision + SkillValue
                                    Case "ライフ"
                                        ' Only index 4 scales life skills, by 1.4; a 20% life
                                        ' skill adds 0.28.
                                        LifeRevision = LifeRevision + (SkillValue * 1.4)

                                End Select
                        End Select
                    End If
                End If

                ' The room bonus applies only to the three appeal factors, not to life, and only
                ' when the idol type is one of these three names.
                Select Case TargetIdolType
                    Case "キュート"
                        VocalRevision = VocalRevision + CuBonusMultiplier
                        DanceRevision = DanceRevision + CuBonusMultiplier
                        VisualRevision = VisualRevision + CuBonusMultiplier
                    Case "クール"
                        VocalRevision = VocalRevision + CoBonusMultiplier
                        DanceRevision = DanceRevision + CoBonusMultiplier
                        VisualRevision = VisualRevision + CoBonusMultiplier
                    Case "パッション"
                        VocalRevision = VocalRevision + PaBonusMultiplier
                        DanceRevision = DanceRevision + PaBonusMultiplier
                        VisualRevision = VisualRevision + PaBonusMultiplier
                End Select

                ' Adjusted life is written now, before the position bonus, because the index-4
                ' branch below reads it back to pick a tier. For example, base life 40 with
                ' potential 10 on SSR and factor 1 gives Ceiling(62 × 1) = 62.
                targetMemberRow.Cells(MemberRevLife.Name).Value _
                = Math.Ceiling((targetMemberRow.Cells(MemberLife.Name).Value _
                    + JudgementCoefficient(LifePotential, PotentialRarity)) _
                        * LifeRevision)

                ' Position bonuses are added after the life value above is fixed, so at indexes 0
                ' to 4 they change only the appeal factors.
                Select Case targetMemberRow.Index
                    Case 0      'Cu
                        VocalRevision = VocalRevision + 1.4
                        DanceRevision = DanceRevision + 1.4
                        VisualRevision = VisualRevision + 1.4
                    Case 1      'Vo
                        VocalRevision = VocalRevision + 2.9
                    Case 2      'Da
                        DanceRevision = DanceRevision + 2.9
                    Case 3      'Vi
                        VisualRevision = VisualRevision + 2.9
                    Case 4      'Life
                        ' Reads back the adjusted life written above; if the value cannot be
                        ' parsed, ParsedValue becomes 0 and the lowest tier applies.
                        Decimal.TryParse(targetMemberRow.Cells(MemberRevLife.Name).Value, ParsedValue)

                        ' Cases are tested top to bottom, so each tier covers values above the
                        ' previous bound up to its own. Each tier adds twice its listed amount to
                        ' all three appeal factors: a life of 48 falls in the ≤ 50 tier and adds
                        ' 1.35, and anything above 90 adds 2.68.
                        Select Case ParsedValue
                            Case Is <= 25
                                VocalRevision = VocalRevision + (0.3 + 0.3 + 0)
                                DanceRevision = DanceRevision + (0.3 + 0.3 + 0)
                                VisualRevision = VisualRevision + (0.3 + 0.3 + 0)
                            Case Is <= 35
                                VocalRevision = VocalRevision + (0.4 + 0.4 + 0)
                                DanceRevision = DanceRevision + (0.4 + 0.4 + 0)
                                VisualRevision = VisualRevision + (0.4 + 0.4 + 0)
                            Case Is <= 43
                                VocalRevision = VocalRevision + (0.6 + 0.6 + 0)
                                DanceRevision = DanceRevision + (0.6 + 0.6 + 0)
                                VisualRevision = VisualRevision + (0.6 + 0.6 + 0)
                            Case Is <= 46
                                VocalRevision = VocalRevision + (0.65 + 0.65 + 0)
                                DanceRevision = DanceRevision + (0.65 + 0.65 + 0)
                                VisualRevision = VisualRevision + (0.65 + 0.65 + 0)
                            Case Is <= 50
                                VocalRevision = VocalRevision + (0.675 + 0.675 + 0)
                                DanceRevision = DanceRevision + (0.675 + 0.675 + 0)
                                VisualRevision = VisualRevision + (0.675 + 0.675 + 0)
                            Case Is <= 52
                                VocalRevision = VocalRevision + (0.7 + 0.7 + 0)
                                DanceRevision = DanceRevision + (0.7 + 0.7 + 0)
                                VisualRevision = VisualRevision + (0.7 + 0.7 + 0)
                            Case Is <= 54
                                VocalRevision = VocalRevision + (0.8 + 0.8 + 0)
                                DanceRevision = DanceRevision + (0.8 + 0.8 + 0)
                                VisualRevision = VisualRevision + (0.8 + 0.8 + 0)
                            Case Is <= 57
                                VocalRevision = VocalRevision + (0.85 + 0.85 + 0)
                                DanceRevision = DanceRevision + (0.85 + 0.85 + 0)
                                VisualRevision = VisualRevision + (0.85 + 0.85 + 0)
                            Case Is <= 61
                                VocalRevision = VocalRevision + (0.95 + 0.95 + 0)
                                DanceRevision = DanceRevision + (0.95 + 0.95 + 0)
                                VisualRevision = VisualRevision + (0.95 + 0.95 + 0)
                            Case Is <= 63
                                VocalRevision = VocalRevision + (0.965 + 0.965 + 0)
                                DanceRevision = DanceRevision + (0.965 + 0.965 + 0)
                                VisualRevision = VisualRevision + (0.965 + 0.965 + 0)
                            Case Is <= 66
                                VocalRevision = VocalRevision + (0.98 + 0.98 + 0)
                                DanceRevision = DanceRevision + (0.98 + 0.98 + 0)
                                VisualRevision = VisualRevision + (0.98 + 0.98 + 0)
                            Case Is <= 69
                                VocalRevision = VocalRevision + (1 + 1 + 0)
                                DanceRevision = DanceRevision + (1 + 1 + 0)
                                VisualRevision = VisualRevision + (1 + 1 + 0)
                            Case Is <= 71
                                VocalRevision = VocalRevision + (1.1 + 1.1 + 0)
                                DanceRevision = DanceRevision + (1.1 + 1.1 + 0)
                                VisualRevision = VisualRevision + (1.1 + 1.1 + 0)
                            Case Is <= 74
                                VocalRevision = VocalRevision + (1.15 + 1.15 + 0)
                                DanceRevision = DanceRevision + (1.15 + 1.15 + 0)
                                VisualRevision = VisualRevision + (1.15 + 1.15 + 0)
                            Case Is <= 77
                                VocalRevision = VocalRevision + (1.2 + 1.2 + 0)
                                DanceRevision = DanceRevision + (1.2 + 1.2 + 0)
                                VisualRevision = VisualRevision + (1.2 + 1.2 + 0)
                            Case Is <= 81
                                VocalRevision = VocalRevision + (1.25 + 1.25 + 0)
                                DanceRevision = DanceRevision + (1.25 + 1.25 + 0)
                                VisualRevision = VisualRevision + (1.25 + 1.25 + 0)
                            Case Is <= 86
                                VocalRevision = VocalRevision + (1.31 + 1.31 + 0)
                                DanceRevision = DanceRevision + (1.31 + 1.31 + 0)
                                VisualRevision = VisualRevision + (1.31 + 1.31 + 0)
                            Case Is <= 90
                                VocalRevision = VocalRevision + (1.325 + 1.325 + 0)
                                DanceRevision = DanceRevision + (1.325 + 1.325 + 0)
                                VisualRevision = VisualRevision + (1.325 + 1.325 + 0)
                            Case Else
                                VocalRevision = VocalRevision + (1.34 + 1.34 + 0)
                                DanceRevision = DanceRevision + (1.34 + 1.34 + 0)
                                VisualRevision = VisualRevision + (1.34 + 1.34 + 0)
                        End Select
                    ' Index 5 zeroes every factor, so every adjusted column of that row comes out
                    ' 0, including life once it is recomputed below; rows after index 5 get no
                    ' position bonus.
                    Case 5      '離席
                        VocalRevision = 0
                        DanceRevision = 0
                        VisualRevision = 0
                        LifeRevision = 0
                End Select

                ' Each adjusted appeal is (base + potential bonus) × factor, rounded up. On an
                ' index-1 row with the music boost and a 10% room bonus, the factor is 1 + 0.3 +
                ' 0.1 + 2.9 = 4.3, so base vocal 5001 with Vo(5, 2) = 320 gives 5321 × 4.3 =
                ' 22880.3, stored as 22881.
                targetMemberRow.Cells(MemberRevVo.Name).Value _
                = Math.Ceiling((targetMemberRow.Cells(MemberVo.Name).Value _
                                + Vo(VocalPotential, PotentialRarity)) _
                                    * VocalRevision)
                targetMemberRow.Cells(MemberRevDa.Name).Value _
                = Math.Ceiling((targetMemberRow.Cells(MemberDa.Name).Value _
                                + Vo(DancePotential, PotentialRarity)) _
                                    * DanceRevision)
                targetMemberRow.Cells(MemberRevVi.Name).Value _
                = Math.Ceiling((targetMemberRow.Cells(MemberVi.Name).Value _
                                + Vo(VisualPotential, PotentialRarity)) _
                                    * VisualRevision)
                ' Recomputed with the same formula. It matches the earlier value except at index
                ' 5, where LifeRevision is now 0 and the life becomes 0.
                targetMemberRow.Cells(MemberRevLife.Name).Value _
                = Math.Ceiling((targetMemberRow.Cells(MemberLife.Name).Value _
                    + JudgementCoefficient(LifePotential, PotentialRarity)) _
                        * LifeRevision)
                ' The total is the sum of the three adjusted appeals only; life is not included.
                targetMemberRow.Cells(MemberRevTotalApl.Name).Value _
                = targetMemberRow.Cells(MemberRevVo.Name).Value _
                + targetMemberRow.Cells(MemberRevDa.Name).Value _
                + targetMemberRow.Cells(MemberRevVi.Name).Value

                ' Turns error handling off until the next filled row re-enables it at the top of
                ' the loop.
                On Error GoTo 0

            End If
        Next

    End Sub

End Class
