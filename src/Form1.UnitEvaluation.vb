' Estimates how much a unit's timed skills add on top of its base appeal, using up to six skill
' slots plus a support entry at index 6. UnitEVA reads chart data from form labels and turns each
' slot's skill strings into a trigger rate and a duration. It lays each slot's assumed activation
' windows on a grid of tenth-second ticks, then splits that time by bitmask into spans shared by
' exactly a given group of compatible skills. Each group is weighted through CalcCombRate for
' every leader in it, and the weighted time fractions times effect and total appeal give the
' returned figures. With DrawF = 1 the same numbers are also written to ListView4 and the result
' labels.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Expects UnitRow indexed by slot, with 0 to 5 as unit members and 6 as the support entry;
    ''' Nothing entries keep their position as blanks rather than being compacted. Returns eight
    ''' values: 0 to 5 are per-slot appeal including that slot's skill share, 6 is the support
    ''' entry's SupTotalGr, and 7 is the rounded unit total. DrawF = 1 also writes the breakdown to
    ''' form controls; any other value only computes.
    ''' </summary>
    Function UnitEVA(UnitRow() As IdolDBDataSet.IdolListRow, Optional DrawF As Integer = 0) As Double()
        '①ユニット内に特技発動率UPが無ければ現在の特技発動率を求める（今は設定）
        Dim TempDec As Decimal
        ' Subtracted from the time label so that NoteTime, which sets both the length of the tick
        ' grid and the divisor of every time fraction later, excludes these four seconds; a
        ' 120-second chart gives NoteTime 116.
        Dim LeadTime As Decimal = 4
        Dim NoteNum, NoteTime, BaseEva As Decimal
        Dim RevTotalApl As Double
        ' Each TryParse leaves TempDec at 0 on failure, so an unreadable label becomes 0 instead
        ' of throwing; the value is copied out before the next parse reuses TempDec.
        Decimal.TryParse(NotesLabel.Text, TempDec)
        NoteNum = TempDec
        Decimal.TryParse(TimeLabel.Text, TempDec)
        NoteTime = TempDec - LeadTime
        Decimal.TryParse(BaseScoreLabel.Tag, TempDec)
        BaseEva = TempDec
        ' A failed parse leaves TempDec at 0, so an empty or zero note count gives 0 here
        ' instead of a Decimal division.
        Dim NextNoteTime As Decimal = If(NoteNum = 0, 0D, NoteTime / NoteNum)

        ' Sized 7 so index 6 can hold the support entry's name and type. Skill fields stay 0 or
        ' Nothing for empty and rarity N slots, and the later Select Case Else branches turn those
        ' defaults into a rate of 0, a duration of 0 and type code 0.
        Dim SkillLv(6), SkillInt(6), SkillEff(6), BaseSkillEff(6), Backup(6), BaseBackup(6) As Decimal
        Dim IdolName(6), CenterType(6), SklDur(6), TriggerStr(6), SkillTgt(6) As String
        Dim GuestEff(6) As Decimal
        Dim GuestType(6), GuestTgt(6) As String
        ' STRCnt is the slot index being filled.
        Dim STRCnt As Integer
        STRCnt = 0
        ' STRCnt advances on every path through the loop, Nothing rows included, so an array index
        ' here equals the row's position in UnitRow.
        For Each row As IdolDBDataSet.IdolListRow In UnitRow
            If row Is Nothing Then
                STRCnt += 1
                Continue For
            End If
            IdolName(STRCnt) = row.SearchName
            CenterType(STRCnt) = row.IdolType
            ' Rarity N rows keep only name and type: they count toward the attribute tallies and
            ' colours but get no skill data, so their rate and duration come out as 0.
            If row.Rarity = "N" Then
                STRCnt += 1
                Continue For
            End If
            SklDur(STRCnt) = row.AblDur
            TriggerStr(STRCnt) = row.AblRate
            SkillTgt(STRCnt) = row.AblTgt
            SkillLv(STRCnt) = row.AblLv
            SkillInt(STRCnt) = row.AblInt
            SkillEff(STRCnt) = row.AblEff
            ' Reading Backup1 from a typed DataSet row whose column is null throws, so the null
            ' test comes first and stores 0 instead.
            If row.IsBackup1Null = True Then
                Backup(STRCnt) = 0
            Else
                Backup(STRCnt) = row.Backup1
            End If
            ' The row's own leader-skill fields are kept per slot; they are read only when
            ' CoopModeBox is checked.
            GuestType(STRCnt) = row.SklType
            GuestTgt(STRCnt) = row.SklTgt
            GuestEff(STRCnt) = row.SklEff


            STRCnt += 1
        Next

        ' Raises every skill level of 10 or below to exactly 10 for slots 0 to 5, empty slots
        ' included. Those slots still get rate 0 and duration 0 because their trigger and duration
        ' strings match no case below.
        If EvaAbl10CheckBox.Checked = True Then
            For i As Integer = 0 To 5
                If SkillLv(i) <= 10 Then SkillLv(i) = 10
            Next
        End If

        Dim Cute As Integer = 0
        Dim Cool As Integer = 0
        Dim Pa As Integer = 0
        Dim nowType As String
        Dim CenterTypeF As Integer = 0

        ' FlgArray(0), (1) and (2) are set by the three branches below and pair with the three
        ' focus strings tested after them.
        Dim FlgArray(2) As Integer

        ' Tallies attribute strings across all seven entries, the support entry included, so its
        ' type can complete the three-type condition or break a single-type unit.
        For i = 0 To 6
            nowType = CenterType(i)
            If nowType = "キュート" Then
                Cute = Cute + 1
            ElseIf nowType = "クール" Then
                Cool = Cool + 1
            ElseIf nowType = "パッション" Then
                Pa = Pa + 1
            End If
        Next

        ' CenterTypeF marks a unit with at least one member of each of the three types and gates
        ' the "トリコロール" rate bonuses further down.
        If Cute >= 1 AndAlso Cool >= 1 AndAlso Pa >= 1 Then CenterTypeF = 1

        If Cute >= 1 AndAlso Cool = 0 AndAlso Pa = 0 Then
            FlgArray(0) = 1
        ElseIf Cute = 0 AndAlso Cool >= 1 AndAlso Pa = 0 Then
            FlgArray(1) = 1
        ElseIf Cute = 0 AndAlso Cool = 0 AndAlso Pa >= 0 Then
            FlgArray(2) = 1
        End If

        ' A focus skill whose FlgArray entry is 0 is neutralised: interval 999 puts its first
        ' trigger at tick 9990, 999 seconds in, and zero effect and backup make any window worth
        ' nothing. Example: a unit with both "キュート" and "クール" members sets no FlgArray entry, so
        ' every focus skill in it is turned off.
        For i As Integer = 0 To 6
            If SkillTgt(i) = "キュートフォーカス" AndAlso FlgArray(0) = 0 Then
                SkillInt(i) = 999
                SkillEff(i) = 0
                Backup(i) = 0
            End If
            If SkillTgt(i) = "クールフォーカス" AndAlso FlgArray(1) = 0 Then
                SkillInt(i) = 999
                SkillEff(i) = 0
                Backup(i) = 0
            End If
            If SkillTgt(i) = "パッションフォーカス" AndAlso FlgArray(2) = 0 Then
                SkillInt(i) = 999
                SkillEff(i) = 0
                Backup(i) = 0
            End If
        Next

        ' A non-empty event groove type replaces the song type for the +0.3 match bonus below.
        Dim MusicType As String = MusicTypeBox.Text
        If EventGrooveBox.Text <> "" Then MusicType = EventGrooveBox.Text

        ' TriggerRate is the per-slot chance per interval; SklDurNote is the window length in
        ' seconds after level scaling.
        Dim TriggerRate(5), SklDurNote(5) As Decimal
        Dim BaseSklLv, BaseApl, TriggerNote As Decimal

        ' BaseSklLv grows 5.55% per level above 1; level 10 gives 1 + 0.0555 × 9 = 1.4995. BaseApl
        ' starts at 1 and collects additive bonuses before both are multiplied into the tier rate.
        For i As Integer = 0 To 5
            BaseSklLv = 1 + 0.0555 * (SkillLv(i) - 1)
            BaseApl = 1.0

            ' A song of the slot's own type or of type "全タイプ" adds 0.3 to the multiplier.
            If MusicType = CenterType(i) OrElse MusicType = "全タイプ" Then BaseApl = BaseApl + 0.3

            ' In coop mode each slot's own row supplies the rate bonus; otherwise the centre and
            ' guest labels apply to every slot. A type match and "全タイプ" are alternatives, while
            ' "トリコロール" adds separately and only when CenterTypeF is 1.
            If CoopModeBox.Checked = True Then
                If GuestType(i) = CenterType(i) AndAlso GuestTgt(i) = "特技発動率" Then
                    BaseApl += GuestEff(i) / 100
                ElseIf GuestType(i) = "全タイプ" AndAlso GuestTgt(i) = "特技発動率" Then
                    BaseApl += GuestEff(i) / 100
                End If
                If GuestType(i) = "トリコロール" AndAlso GuestTgt(i) = "特技発動率" AndAlso CenterTypeF = 1 Then
                    BaseApl += GuestEff(i) / 100
                End If
            Else
                If CenterTypeLabel.Text = CenterType(i) AndAlso CenterTargetLabel.Text = "特技発動率" Then
                    ' Label text divided by 100 goes through implicit string-to-number conversion,
                    ' so the effect labels must hold numbers; a label of 30 adds 0.30 to BaseApl.
                    BaseApl += CenterEffectLabel.Text / 100
                ElseIf CenterTypeLabel.Text = "全タイプ" AndAlso CenterTargetLabel.Text = "特技発動率" Then
                    BaseApl += CenterEffectLabel.Text / 100
                End If
                If GuestTypeLabel.Text = CenterType(i) AndAlso GuestTargetLabel.Text = "特技発動率" Then
                    BaseApl += GuestEffectLabel.Text / 100
                ElseIf GuestTypeLabel.Text = "全タイプ" AndAlso GuestTargetLabel.Text = "特技発動率" Then
                    BaseApl += GuestEffectLabel.Text / 100
                End If
                If CenterTypeLabel.Text = "トリコロール" AndAlso CenterTargetLabel.Text = "特技発動率" AndAlso CenterTypeF = 1 Then
                    BaseApl += CenterEffectLabel.Text / 100
                End If
                If GuestTypeLabel.Text = "トリコロール" AndAlso GuestTargetLabel.Text = "特技発動率" AndAlso CenterTypeF = 1 Then
                    BaseApl += GuestEffectLabel.Text / 100
                End If
            End If

            ' Tier base rate times the level and bonus multipliers. Example: "高確率" at level 10 on
            ' a matching song with no leader bonus gives 0.4 × 1.4995 × 1.3 ≈ 0.7797. Unknown or
            ' missing tiers give 0.
            Select Case TriggerStr(i)
                Case "超高確率"
                    TriggerRate(i) = 0.45 * BaseSklLv * BaseApl
                Case "高確率"
                    TriggerRate(i) = 0.4 * BaseSklLv * BaseApl
                Case "中確率"
                    TriggerRate(i) = 0.35 * BaseSklLv * BaseApl
                Case "低確率"
                    TriggerRate(i) = 0.3 * BaseSklLv * BaseApl
                Case "超低確率"
                    TriggerRate(i) = 0.25 * BaseSklLv * BaseApl
                Case Else
                    TriggerRate(i) = 0
            End Select

            ' Base window length in seconds from the duration string; unknown or missing text
            ' gives 0, a zero-length window.
            Select Case SklDur(i)
                Case "かなりの間"
                    TriggerNote = 6
                Case "しばらくの間"
                    TriggerNote = 5
                Case "少しの間"
                    TriggerNote = 4
                Case "わずかな間"
                    TriggerNote = 3
                Case "一瞬の間"
                    TriggerNote = 2
                Case Else
                    TriggerNote = 0
            End Select

            ' The per-level gain is TriggerNote × 5.55 truncated and divided by 100: a 4-second
            ' skill gains Int(22.2) / 100 = 0.22 per level, so at level 10 it lasts 4 + 0.22 × 9 =
            ' 5.98 seconds.
            SklDurNote(i) = TriggerNote + Int(TriggerNote * 5.55) / 100 * (SkillLv(i) - 1)

        Next

        Dim BurstF As Integer = 0
        ' BoostEva starts at 0 and stays there when the unit has no "スキルブースト" slot.
        Dim BoostEva As Double

        ' BoostEva is the highest boost uptime estimate, window length over interval times trigger
        ' rate; 5.98 s every 9 s at rate 0.78 gives about 0.664 × 0.78 ≈ 0.518. Several boost
        ' slots do not stack; the largest value wins.
        For i As Integer = 0 To 5
            If SkillTgt(i) = "スキルブースト" Then
                BurstF = 1
                Dim burstEva As Double = (SklDurNote(i) / SkillInt(i)) * (TriggerRate(i))
                If BoostEva < burstEva Then BoostEva = burstEva
            End If
        Next

        ' Boosted effects are scaled by 1 + 0.2 × BoostEva, about 1.104 in the example above.
        ' BaseSkillEff and BaseBackup keep the unboosted values so the display step can credit the
        ' difference to the boost slot. Focus skills scale both effect and Backup; the other two
        ' groups leave Backup unscaled and store their base effect as BaseBackup.
        If BurstF = 1 Then

            For i = 0 To 5

                Select Case SkillTgt(i)
                    Case "スコアアップ", "オーバーロード", "コンセントレーション"
                        BaseSkillEff(i) = SkillEff(i)
                        BaseBackup(i) = SkillEff(i)
                        SkillEff(i) *= (1 + BoostEva * 0.2)
                    Case "コンボボーナス", "オールラウンド"
                        BaseSkillEff(i) = SkillEff(i)
                        BaseBackup(i) = SkillEff(i)
                        SkillEff(i) *= (1 + BoostEva * 0.2)
                    Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                        BaseSkillEff(i) = SkillEff(i)
                        BaseBackup(i) = Backup(i)
                        SkillEff(i) *= (1 + BoostEva * 0.2)
                        Backup(i) *= (1 + BoostEva * 0.2)
                End Select

            Next
        End If

        ' Apl(i) becomes slot i's activity grid: element j holds j / 10 seconds when tick j falls
        ' inside an assumed window and 0 otherwise. Index 0 is never written, so 0 is a member of
        ' every grid built here once it is read as a set.
        Dim Apl(5)() As Double
        Dim NowBaseApl(1500) As Double
        Dim AddNote(5) As Double

        ' Slots with interval 0, such as empty or rarity N slots, are skipped and leave Apl(i) as
        ' Nothing.
        For i As Integer = 0 To 5
            If SkillInt(i) = 0 Then Continue For
            ' ReDim gives each slot a fresh array, so Apl(i) keeps its own grid; Erase afterwards
            ' only drops the local reference.
            ReDim NowBaseApl(1500)
            ' The grid assumes a trigger at every interval; the probability of each trigger enters
            ' later through TempCombRate and CalcCombRate.
            For j As Decimal = 1 To NoteTime * 10
                ' The countdown runs before the trigger test, so the trigger tick is marked by the
                ' second block and the following ticks by this one until AddNote reaches 0.
                ' Example: interval 7 s and window 4 s marks tick 70, then ticks 71 to about 110,
                ' and repeats from tick 140.
                If AddNote(i) > 0 Then
                    NowBaseApl(j) = j / 10
                    AddNote(i) -= 0.1
                    If AddNote(i) < 0 Then AddNote(i) = 0
                End If
                If j Mod (SkillInt(i) * 10) = 0 Then
                    NowBaseApl(j) = j / 10
                    AddNote(i) += SklDurNote(i)
                End If
            Next
            Apl(i) = NowBaseApl
            Erase NowBaseApl
        Next

        ' Type codes used to decide which skills compete with each other in the overlap passes.
        Dim SklTypeArray(5) As Integer

        ' Codes are 2 for score-type, 3 for combo-type and 210 for focus skills; anything else,
        ' such as a skill boost or an empty slot, stays 0. 210 is divisible by both 2 and 3 while
        ' neither of those divides the other, so the "one divides the other" test below lets a
        ' focus skill pair with either group but keeps score and combo skills apart.
        For i As Integer = 0 To 5
            Select Case SkillTgt(i)
                Case "スコアアップ", "オーバーロード", "コンセントレーション"
                    SklTypeArray(i) = 2
                Case "コンボボーナス", "オールラウンド"
                    SklTypeArray(i) = 3
                Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                    SklTypeArray(i) = 210
            End Select
        Next

        ' One bit per slot. A group of slots is identified by the sum of its bits, 0 to 63, which
        ' indexes SklSet1, SklSet1CF, BuffPlase and BeforeP. Example: slots 0 and 2 give 1 + 4 =
        ' 5.
        Dim LeaderMaskFlagArray(5) As Integer

        LeaderMaskFlagArray(0) = 1
        LeaderMaskFlagArray(1) = 2
        LeaderMaskFlagArray(2) = 4
        LeaderMaskFlagArray(3) = 8
        LeaderMaskFlagArray(4) = 16
        LeaderMaskFlagArray(5) = 32

        Dim LFlag As Integer = 0
        ' SklSet1(mask) counts grid values shared by exactly the slots in mask among the
        ' score-side skills, with times when any other compatible slot is active removed;
        ' SklSet1CF does the same for the combo side.
        Dim SklSet1(63), SklSet1CF(63) As Integer

        Dim capBuff1 As New SortedSet(Of Double)
        Dim capBuff2 As New SortedSet(Of Double)

        ' Score-side pass: for each ascending combination of slots whose code is neither 0 nor 3,
        ' the grids are intersected, every other compatible grid is removed, and the remaining
        ' count is stored under the combination's mask. Codes are rebuilt at the top of each i and
        ' j iteration because deeper levels overwrite SklTypeArray(i).
        For i = 0 To 5
            For j = 0 To 5
                Select Case SkillTgt(j)
                    Case "スコアアップ", "オーバーロード", "コンセントレーション"
                        SklTypeArray(j) = 2
                    Case "コンボボーナス", "オールラウンド"
                        SklTypeArray(j) = 3
                    Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                        SklTypeArray(j) = 210
                End Select

            Next
            ' Slots with code 0 or combo code 3 start no combination in this pass.
            If SklTypeArray(i) = 0 Then
                Continue For
            End If
            If SklTypeArray(i) = 3 Then Continue For
            ' Single-slot case: the slot's grid minus the grids of all other compatible slots, so
            ' the count covers time when it is the only active score-side skill.
            capBuff1 = New SortedSet(Of Double)(Apl(i))
            For k = 0 To 5
                If SklTypeArray(k) = 0 Then Continue For
                If SklTypeArray(k) = 3 Then Continue For
                If SklTypeArray(i) Mod SklTypeArray(k) <> 0 AndAlso SklTypeArray(k) Mod SklTypeArray(i) <> 0 Then Continue For
                If i = k Then Continue For
                capBuff2 = New SortedSet(Of Double)(Apl(k))
                capBuff1.ExceptWith(capBuff2)
            Next

            ' For a single slot the mask is just its own bit.
            LFlag = LeaderMaskFlagArray(i)

            SklSet1(LFlag) = capBuff1.Count

            For j = i + 1 To 5
                ' Restores codes that the narrowing step changed on the previous j. Inside the
                ' deeper k, l, m and n levels no reset happens, so a narrowed code carries down
                ' the rest of that branch.
                For t = 0 To 5
                    Select Case SkillTgt(t)
                        Case "スコアアップ", "オーバーロード", "コンセントレーション"
                            SklTypeArray(t) = 2
                        Case "コンボボーナス", "オールラウンド"
                            SklTypeArray(t) = 3
                        Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                            SklTypeArray(t) = 210
                    End Select
                Next
                If SklTypeArray(j) = 0 Then Continue For
                If SklTypeArray(j) = 3 Then Continue For
                ' When the first slot is a focus skill (210) and the partner has a lower code, the
                ' first slot's code is narrowed to the partner's, and the Mod tests that follow on
                ' this branch use that code.
                If SklTypeArray(j) < 100 AndAlso SklTypeArray(i) > 100 Then SklTypeArray(i) = SklTypeArray(j)
                If SklTypeArray(i) Mod SklTypeArray(j) <> 0 AndAlso SklTypeArray(j) Mod SklTypeArray(i) <> 0 Then Continue For
                If i = j Then Continue For
                capBuff1 = New SortedSet(Of Double)(Apl(i))
                capBuff2 = New SortedSet(Of Double)(Apl(j))
                ' IntersectWith keeps times when every chosen slot is active; the ExceptWith loop
                ' after it removes times when any other compatible slot is active.
                capBuff1.IntersectWith(capBuff2)
                For k = 0 To 5
                    If SklTypeArray(k) = 0 Then Continue For
                    If SklTypeArray(k) = 3 Then Continue For
                    If SklTypeArray(i) Mod SklTypeArray(k) <> 0 AndAlso SklTypeArray(k) Mod SklTypeArray(i) <> 0 Then Continue For
                    If (i = k OrElse j = k) Then Continue For
                    capBuff2 = New SortedSet(Of Double)(Apl(k))
                    capBuff1.ExceptWith(capBuff2)
                Next
                ' Example: slots 0 and 2 store their shared count at mask 5.
                LFlag = LeaderMaskFlagArray(i) + LeaderMaskFlagArray(j)
                SklSet1(LFlag) = capBuff1.Count

                ' Deeper levels repeat the pattern for three, four, five and six slots, each index
                ' starting after the previous one, so each ascending combination is visited at
                ' most once.
                For k = j + 1 To 5
                    If SklTypeArray(k) = 0 Then Continue For
                    If SklTypeArray(k) = 3 Then Continue For
                    If SklTypeArray(k) < 100 AndAlso SklTypeArray(i) > 100 Then SklTypeArray(i) = SklTypeArray(k)
                    If SklTypeArray(i) Mod SklTypeArray(k) <> 0 AndAlso SklTypeArray(k) Mod SklTypeArray(i) <> 0 Then Continue For
                    If i = k OrElse j = k Then Continue For
                    capBuff1 = New SortedSet(Of Double)(Apl(i))
                    capBuff2 = New SortedSet(Of Double)(Apl(j))
                    capBuff1.IntersectWith(capBuff2)
                    capBuff2 = New SortedSet(Of Double)(Apl(k))
                    capBuff1.IntersectWith(capBuff2)
                    For l = 0 To 5
                        If SklTypeArray(l) = 0 Then Continue For
                        If SklTypeArray(l) = 3 Then Continue For
                        If SklTypeArray(i) Mod SklTypeArray(l) <> 0 AndAlso SklTypeArray(l) Mod SklTypeArray(i) <> 0 Then Continue For
                        If i = l OrElse j = l OrElse k = l Then Continue For
                        capBuff2 = New SortedSet(Of Double)(Apl(l))
                        capBuff1.ExceptWith(capBuff2)
                    Next
                    ' Example: slots 1, 3 and 4 store their count at 2 + 8 + 16 = 26.
                    LFlag = LeaderMaskFlagArray(i) + LeaderMaskFlagArray(j) + LeaderMaskFlagArray(k)
                    SklSet1(LFlag) = capBuff1.Count

                    For l = k + 1 To 5
                        If SklTypeArray(l) = 0 Then Continue For
                        If SklTypeArray(l) = 3 Then Continue For
                        If SklTypeArray(l) < 100 AndAlso SklTypeArray(i) > 100 Then SklTypeArray(i) = SklTypeArray(l)
                        If SklTypeArray(i) Mod SklTypeArray(l) <> 0 AndAlso SklTypeArray(l) Mod SklTypeArray(i) <> 0 Then Continue For
                        If i = l OrElse j = l OrElse k = l Then Continue For
                        capBuff1 = New SortedSet(Of Double)(Apl(i))
                        capBuff2 = New SortedSet(Of Double)(Apl(j))
                        capBuff1.IntersectWith(capBuff2)
                        capBuff2 = New SortedSet(Of Double)(Apl(k))
                        capBuff1.IntersectWith(capBuff2)
                        capBuff2 = New SortedSet(Of Double)(Apl(l))
                        capBuff1.IntersectWith(capBuff2)
                        For m = 0 To 5
                            If SklTypeArray(m) = 0 Then Continue For
                            If SklTypeArray(m) = 3 Then Continue For
                            If SklTypeArray(i) Mod SklTypeArray(m) <> 0 AndAlso SklTypeArray(m) Mod SklTypeArray(i) <> 0 Then Continue For
                            If i = m OrElse j = m OrElse k = m OrElse l = m Then Continue For
                            capBuff2 = New SortedSet(Of Double)(Apl(m))
                            capBuff1.ExceptWith(capBuff2)
                        Next
                        ' Four-slot groups: slots 0, 1, 2 and 5 use mask 1 + 2 + 4 + 32 = 39.
                        LFlag = LeaderMaskFlagArray(i) + LeaderMaskFlagArray(j) + LeaderMaskFlagArray(k) + LeaderMaskFlagArray(l)
                        SklSet1(LFlag) = capBuff1.Count

                        For m = l + 1 To 5
                            If SklTypeArray(m) = 0 Then Continue For
                            If SklTypeArray(m) = 3 Then Continue For
                            If SklTypeArray(m) < 100 AndAlso SklTypeArray(i) > 100 Then SklTypeArray(i) = SklTypeArray(m)
                            If SklTypeArray(i) Mod SklTypeArray(m) <> 0 AndAlso SklTypeArray(m) Mod SklTypeArray(i) <> 0 Then Continue For
                            If i = m OrElse j = m OrElse k = m OrElse l = m Then Continue For
                            capBuff1 = New SortedSet(Of Double)(Apl(i))
                            capBuff2 = New SortedSet(Of Double)(Apl(j))
                            capBuff1.IntersectWith(capBuff2)
                            capBuff2 = New SortedSet(Of Double)(Apl(k))
                            capBuff1.IntersectWith(capBuff2)
                            capBuff2 = New SortedSet(Of Double)(Apl(l))
                            capBuff1.IntersectWith(capBuff2)
                            capBuff2 = New SortedSet(Of Double)(Apl(m))
                            capBuff1.IntersectWith(capBuff2)
                            For n = 0 To 5
                                If SklTypeArray(n) = 0 Then Continue For
                                If SklTypeArray(n) = 3 Then Continue For
                                If SklTypeArray(i) Mod SklTypeArray(n) <> 0 AndAlso SklTypeArray(n) Mod SklTypeArray(i) <> 0 Then Continue For
                                If i = n OrElse j = n OrElse k = n OrElse l = n OrElse m = n Then Continue For
                                capBuff2 = New SortedSet(Of Double)(Apl(n))
                                capBuff1.ExceptWith(capBuff2)
                            Next
                            LFlag = LeaderMaskFlagArray(i) + LeaderMaskFlagArray(j) + LeaderMaskFlagArray(k) + LeaderMaskFlagArray(l) + LeaderMaskFlagArray(m)
                            SklSet1(LFlag) = capBuff1.Count

                            For n = m + 1 To 5
                                If SklTypeArray(n) = 0 Then Continue For
                                If SklTypeArray(n) = 3 Then Continue For
                                If SklTypeArray(n) < 100 AndAlso SklTypeArray(i) > 100 Then SklTypeArray(i) = SklTypeArray(n)
                                If SklTypeArray(i) Mod SklTypeArray(n) <> 0 AndAlso SklTypeArray(n) Mod SklTypeArray(i) <> 0 Then Continue For
                                If i = n OrElse j = n OrElse k = n OrElse l = n OrElse m = n Then Continue For
                                capBuff1 = New SortedSet(Of Double)(Apl(i))
                                capBuff2 = New SortedSet(Of Double)(Apl(j))
                                capBuff1.IntersectWith(capBuff2)
                                capBuff2 = New SortedSet(Of Double)(Apl(k))
                                capBuff1.IntersectWith(capBuff2)
                                capBuff2 = New SortedSet(Of Double)(Apl(l))
                                capBuff1.IntersectWith(capBuff2)
                                capBuff2 = New SortedSet(Of Double)(Apl(m))
                                capBuff1.IntersectWith(capBuff2)
                                capBuff2 = New SortedSet(Of Double)(Apl(n))
                                capBuff1.IntersectWith(capBuff2)
                                For o = 0 To 5
                                    If SklTypeArray(o) = 0 Then Continue For
                                    If SklTypeArray(o) = 3 Then Continue For
                                    If SklTypeArray(i) Mod SklTypeArray(o) <> 0 AndAlso SklTypeArray(o) Mod SklTypeArray(i) <> 0 Then Continue For
                                    If i = o OrElse j = o OrElse k = o OrElse l = o OrElse m = o OrElse n = o Then Continue For
                                    capBuff2 = New SortedSet(Of Double)(Apl(o))
                                    capBuff1.ExceptWith(capBuff2)
                                Next
                                ' Six slots together use mask 63, the last index of SklSet1.
                                LFlag = LeaderMaskFlagArray(i) + LeaderMaskFlagArray(j) + LeaderMaskFlagArray(k) + LeaderMaskFlagArray(l) + LeaderMaskFlagArray(m) + LeaderMaskFlagArray(n)
                                SklSet1(LFlag) = capBuff1.Count
                            Next
                        Next
                    Next
                Next
            Next
        Next


        ' Combo-side pass: the same enumeration with code 2 skipped instead of 3, filling
        ' SklSet1CF. Focus slots take part in both passes, once against score skills and once
        ' against combo skills.
        For i = 0 To 5
            For j = 0 To 5

                Select Case SkillTgt(j)
                    Case "スコアアップ", "オーバーロード", "コンセントレーション"
                        SklTypeArray(j) = 2
                    Case "コンボボーナス", "オールラウンド"
                        SklTypeArray(j) = 3
                    Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                        SklTypeArray(j) = 210
                End Select

            Next
            If SklTypeArray(i) = 0 Then
                Continue For
            End If
            ' Score-type slots start nothing here and are never subtracted, so combo-side counts
            ' ignore their windows.
            If SklTypeArray(i) = 2 Then Continue For
            capBuff1 = New SortedSet(Of Double)(Apl(i))
            For k = 0 To 5
                If SklTypeArray(k) = 0 Then Continue For
                If SklTypeArray(k) = 2 Then Continue For
                If SklTypeArray(i) Mod SklTypeArray(k) <> 0 AndAlso SklTypeArray(k) Mod SklTypeArray(i) <> 0 Then Continue For
                If i = k Then Continue For
                capBuff2 = New SortedSet(Of Double)(Apl(k))
                capBuff1.ExceptWith(capBuff2)
            Next

            LFlag = LeaderMaskFlagArray(i)

            ' Stored in SklSet1CF so the score-side counts in SklSet1 stay intact.
            SklSet1CF(LFlag) = capBuff1.Count

            For j = i + 1 To 5
                For t = 0 To 5
                    Select Case SkillTgt(t)
                        Case "スコアアップ", "オーバーロード", "コンセントレーション"
                            SklTypeArray(t) = 2
                        Case "コンボボーナス", "オールラウンド"
                            SklTypeArray(t) = 3
                        Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                            SklTypeArray(t) = 210
                    End Select
                Next
                If SklTypeArray(j) = 0 Then Continue For
                If SklTypeArray(j) = 2 Then Continue For
                If SklTypeArray(j) < 100 AndAlso SklTypeArray(i) > 100 Then SklTypeArray(i) = SklTypeArray(j)
                If SklTypeArray(i) Mod SklTypeArray(j) <> 0 AndAlso SklTypeArray(j) Mod SklTypeArray(i) <> 0 Then Continue For
                If i = j Then Continue For
                capBuff1 = New SortedSet(Of Double)(Apl(i))
                capBuff2 = New SortedSet(Of Double)(Apl(j))
                capBuff1.IntersectWith(capBuff2)
                For k = 0 To 5
                    If SklTypeArray(k) = 0 Then Continue For
                    If SklTypeArray(k) = 2 Then Continue For
                    If SklTypeArray(i) Mod SklTypeArray(k) <> 0 AndAlso SklTypeArray(k) Mod SklTypeArray(i) <> 0 Then Continue For
                    If (i = k OrElse j = k) Then Continue For
                    capBuff2 = New SortedSet(Of Double)(Apl(k))
                    capBuff1.ExceptWith(capBuff2)
                Next
                LFlag = LeaderMaskFlagArray(i) + LeaderMaskFlagArray(j)
                SklSet1CF(LFlag) = capBuff1.Count

                For k = j + 1 To 5
                    If SklTypeArray(k) = 0 Then Continue For
                    If SklTypeArray(k) = 2 Then Continue For
                    If SklTypeArray(k) < 100 AndAlso SklTypeArray(i) > 100 Then SklTypeArray(i) = SklTypeArray(k)
                    If SklTypeArray(i) Mod SklTypeArray(k) <> 0 AndAlso SklTypeArray(k) Mod SklTypeArray(i) <> 0 Then Continue For
                    If i = k OrElse j = k Then Continue For
                    capBuff1 = New SortedSet(Of Double)(Apl(i))
                    capBuff2 = New SortedSet(Of Double)(Apl(j))
                    capBuff1.IntersectWith(capBuff2)
                    capBuff2 = New SortedSet(Of Double)(Apl(k))
                    capBuff1.IntersectWith(capBuff2)
                    For l = 0 To 5
                        If SklTypeArray(l) = 0 Then Continue For
                        If SklTypeArray(l) = 2 Then Continue For
                        If SklTypeArray(i) Mod SklTypeArray(l) <> 0 AndAlso SklTypeArray(l) Mod SklTypeArray(i) <> 0 Then Continue For
                        If i = l OrElse j = l OrElse k = l Then Continue For
                        capBuff2 = New SortedSet(Of Double)(Apl(l))
                        capBuff1.ExceptWith(capBuff2)
                    Next
                    LFlag = LeaderMaskFlagArray(i) + LeaderMaskFlagArray(j) + LeaderMaskFlagArray(k)
                    SklSet1CF(LFlag) = capBuff1.Count

                    For l = k + 1 To 5
                        If SklTypeArray(l) = 0 Then Continue For
                        If SklTypeArray(l) = 2 Then Continue For
                        If SklTypeArray(l) < 100 AndAlso SklTypeArray(i) > 100 Then SklTypeArray(i) = SklTypeArray(l)
                        If SklTypeArray(i) Mod SklTypeArray(l) <> 0 AndAlso SklTypeArray(l) Mod SklTypeArray(i) <> 0 Then Continue For
                        If i = l OrElse j = l OrElse k = l Then Continue For
                        capBuff1 = New SortedSet(Of Double)(Apl(i))
                        capBuff2 = New SortedSet(Of Double)(Apl(j))
                        capBuff1.IntersectWith(capBuff2)
                        capBuff2 = New SortedSet(Of Double)(Apl(k))
                        capBuff1.IntersectWith(capBuff2)
                        capBuff2 = New SortedSet(Of Double)(Apl(l))
                        capBuff1.IntersectWith(capBuff2)
                        For m = 0 To 5
                            If SklTypeArray(m) = 0 Then Continue For
                            If SklTypeArray(m) = 2 Then Continue For
                            If SklTypeArray(i) Mod SklTypeArray(m) <> 0 AndAlso SklTypeArray(m) Mod SklTypeArray(i) <> 0 Then Continue For
                            If i = m OrElse j = m OrElse k = m OrElse l = m Then Continue For
                            capBuff2 = New SortedSet(Of Double)(Apl(m))
                            capBuff1.ExceptWith(capBuff2)
                        Next
                        LFlag = LeaderMaskFlagArray(i) + LeaderMaskFlagArray(j) + LeaderMaskFlagArray(k) + LeaderMaskFlagArray(l)
                        SklSet1CF(LFlag) = capBuff1.Count

                        For m = l + 1 To 5
                            If SklTypeArray(m) = 0 Then Continue For
                            If SklTypeArray(m) = 2 Then Continue For
                            If SklTypeArray(m) < 100 AndAlso SklTypeArray(i) > 100 Then SklTypeArray(i) = SklTypeArray(m)
                            If SklTypeArray(i) Mod SklTypeArray(m) <> 0 AndAlso SklTypeArray(m) Mod SklTypeArray(i) <> 0 Then Continue For
                            If i = m OrElse j = m OrElse k = m OrElse l = m Then Continue For
                            capBuff1 = New SortedSet(Of Double)(Apl(i))
                            capBuff2 = New SortedSet(Of Double)(Apl(j))
                            capBuff1.IntersectWith(capBuff2)
                            capBuff2 = New SortedSet(Of Double)(Apl(k))
                            capBuff1.IntersectWith(capBuff2)
                            capBuff2 = New SortedSet(Of Double)(Apl(l))
                            capBuff1.IntersectWith(capBuff2)
                            capBuff2 = New SortedSet(Of Double)(Apl(m))
                            capBuff1.IntersectWith(capBuff2)
                            For n = 0 To 5
                                If SklTypeArray(n) = 0 Then Continue For
                                If SklTypeArray(n) = 2 Then Continue For
                                If SklTypeArray(i) Mod SklTypeArray(n) <> 0 AndAlso SklTypeArray(n) Mod SklTypeArray(i) <> 0 Then Continue For
                                If i = n OrElse j = n OrElse k = n OrElse l = n OrElse m = n Then Continue For
                                capBuff2 = New SortedSet(Of Double)(Apl(n))
                                capBuff1.ExceptWith(capBuff2)
                            Next
                            LFlag = LeaderMaskFlagArray(i) + LeaderMaskFlagArray(j) + LeaderMaskFlagArray(k) + LeaderMaskFlagArray(l) + LeaderMaskFlagArray(m)
                            SklSet1CF(LFlag) = capBuff1.Count

                            For n = m + 1 To 5
                                If SklTypeArray(n) = 0 Then Continue For
                                If SklTypeArray(n) = 2 Then Continue For
                                If SklTypeArray(n) < 100 AndAlso SklTypeArray(i) > 100 Then SklTypeArray(i) = SklTypeArray(n)
                                If SklTypeArray(i) Mod SklTypeArray(n) <> 0 AndAlso SklTypeArray(n) Mod SklTypeArray(i) <> 0 Then Continue For
                                If i = n OrElse j = n OrElse k = n OrElse l = n OrElse m = n Then Continue For
                                capBuff1 = New SortedSet(Of Double)(Apl(i))
                                capBuff2 = New SortedSet(Of Double)(Apl(j))
                                capBuff1.IntersectWith(capBuff2)
                                capBuff2 = New SortedSet(Of Double)(Apl(k))
                                capBuff1.IntersectWith(capBuff2)
                                capBuff2 = New SortedSet(Of Double)(Apl(l))
                                capBuff1.IntersectWith(capBuff2)
                                capBuff2 = New SortedSet(Of Double)(Apl(m))
                                capBuff1.IntersectWith(capBuff2)
                                capBuff2 = New SortedSet(Of Double)(Apl(n))
                                capBuff1.IntersectWith(capBuff2)
                                For o = 0 To 5
                                    If SklTypeArray(o) = 0 Then Continue For
                                    If SklTypeArray(o) = 2 Then Continue For
                                    If SklTypeArray(i) Mod SklTypeArray(o) <> 0 AndAlso SklTypeArray(o) Mod SklTypeArray(i) <> 0 Then Continue For
                                    If i = o OrElse j = o OrElse k = o OrElse l = o OrElse m = o OrElse n = o Then Continue For
                                    capBuff2 = New SortedSet(Of Double)(Apl(o))
                                    capBuff1.ExceptWith(capBuff2)
                                Next
                                LFlag = LeaderMaskFlagArray(i) + LeaderMaskFlagArray(j) + LeaderMaskFlagArray(k) + LeaderMaskFlagArray(l) + LeaderMaskFlagArray(m) + LeaderMaskFlagArray(n)
                                SklSet1CF(LFlag) = capBuff1.Count
                            Next
                        Next
                    Next
                Next
            Next
        Next

        ' TempCombRate holds the per-slot trigger rates handed to CalcCombRate. EvaMaxCheckBox
        ' sets every positive rate to 1, so the estimate then assumes each interval triggers.
        Dim TempCombRate(5) As Double
        For k = 0 To 5
            TempCombRate(k) = TriggerRate(k)
        Next

        If EvaMaxCheckBox.Checked = True Then
            For k = 0 To 5
                If TempCombRate(k) > 0 Then TempCombRate(k) = 1
            Next
        End If
        ' numF(i) counts the slots, leader i included, that are compared with leader i; numFF(i,
        ' j) records the result as 1 for equal, 2 for j weaker, 3 for j stronger and 0 for not
        ' compared. NumCut and NumCutF hold the same for a focus leader against the combo side.
        Dim numF(5) As Integer
        Dim numFF(5, 5) As Integer
        Dim NumCut(5) As Integer
        Dim NumCutF(5, 5) As Integer

        For i = 0 To 5
            Select Case SkillTgt(i)
                Case "スコアアップ", "オーバーロード", "コンセントレーション"
                    For j = 0 To 5
                        Select Case SkillTgt(j)
                            ' Score and focus leaders compare SkillEff with score and focus slots.
                            ' One of the three branches matches for each listed slot, so numF
                            ' grows by one per listed slot, and the leader itself lands on 1.
                            Case "スコアアップ", "オーバーロード", "コンセントレーション", "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                                If SkillEff(j) = SkillEff(i) Then
                                    numF(i) += 1
                                    numFF(i, j) = 1
                                ElseIf SkillEff(j) < SkillEff(i) Then
                                    numF(i) += 1
                                    numFF(i, j) = 2
                                ElseIf SkillEff(j) > SkillEff(i) Then
                                    numF(i) += 1
                                    numFF(i, j) = 3
                                End If

                        End Select
                    Next
                Case "コンボボーナス", "オールラウンド"
                    For j = 0 To 5
                        Select Case SkillTgt(j)
                            Case "コンボボーナス", "オールラウンド"
                                If SkillEff(j) = SkillEff(i) Then
                                    numF(i) += 1
                                    numFF(i, j) = 1
                                ElseIf SkillEff(j) < SkillEff(i) Then
                                    numF(i) += 1
                                    numFF(i, j) = 2
                                ElseIf SkillEff(j) > SkillEff(i) Then
                                    numF(i) += 1
                                    numFF(i, j) = 3
                                End If

                            ' A focus slot enters the combo comparison through its Backup, which
                            ' is therefore the value that slot has on the combo side.
                            Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                                If Backup(j) = SkillEff(i) Then
                                    numF(i) += 1
                                    numFF(i, j) = 1
                                ElseIf Backup(j) < SkillEff(i) Then
                                    numF(i) += 1
                                    numFF(i, j) = 2
                                ElseIf Backup(j) > SkillEff(i) Then
                                    numF(i) += 1
                                    numFF(i, j) = 3
                                End If

                        End Select
                    Next
                Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                    For j = 0 To 5
                        Select Case SkillTgt(j)
                            Case "スコアアップ", "オーバーロード", "コンセントレーション", "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                                If SkillEff(j) = SkillEff(i) Then
                                    numF(i) += 1
                                    numFF(i, j) = 1
                                ElseIf SkillEff(j) < SkillEff(i) Then
                                    numF(i) += 1
                                    numFF(i, j) = 2
                                ElseIf SkillEff(j) > SkillEff(i) Then
                                    numF(i) += 1
                                    numFF(i, j) = 3
                                End If

                        End Select
                    Next
                    ' Focus leaders get a second comparison on the combo side, their own Backup
                    ' against combo SkillEff and other focus Backup values. It is kept in NumCut
                    ' so the first comparison in numF stays in use until the two-pass loop below
                    ' swaps it in.
                    For j = 0 To 5
                        Select Case SkillTgt(j)
                            Case "コンボボーナス", "オールラウンド"
                                If SkillEff(j) = Backup(i) Then
                                    NumCut(i) += 1
                                    NumCutF(i, j) = 1
                                ElseIf SkillEff(j) < Backup(i) Then
                                    NumCut(i) += 1
                                    NumCutF(i, j) = 2
                                ElseIf SkillEff(j) > Backup(i) Then
                                    NumCut(i) += 1
                                    NumCutF(i, j) = 3
                                End If

                            Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                                If Backup(j) = Backup(i) Then
                                    NumCut(i) += 1
                                    NumCutF(i, j) = 1
                                ElseIf Backup(j) < Backup(i) Then
                                    NumCut(i) += 1
                                    NumCutF(i, j) = 2
                                ElseIf Backup(j) > Backup(i) Then
                                    NumCut(i) += 1
                                    NumCutF(i, j) = 3
                                End If

                        End Select
                    Next
            End Select
        Next

        ' BuffPlase(leader, mask) holds the CalcCombRate result for that leader when exactly the
        ' slots in mask overlap. BeforeP keeps a focus leader's first-pass results and, after the
        ' swap further down, the combo-side results. NidaiIndex, EvaStock and CapCutter save list
        ' lengths per nesting depth.
        Dim BuffPlase(5, 63), BeforeP(5, 63), BuffPlaseCF(5, 63) As Double
        Dim NidaiIndex(5), EvaStock(5), CapCutter(5) As Integer
        Dim NidaiPoint(5), Evasion(5) As Double
        Dim NidaiCnt, EvaCnt, CutCnt As Integer
        Dim LeaderMaskFlag As Integer
        Dim CFFrag As Integer = 0

        ' For each leader, ordered chains of other compared slots are walked up to five slots in
        ' total. Equal members append their rate to NidaiPoint, stronger ones append to Evasion,
        ' weaker ones add nothing, and CalcCombRate is evaluated for the chain's mask. Different
        ' orderings reach the same mask; the last write stands.
        For LeaderEva = 0 To 5

            ' CFFrag lets a focus leader run the loop twice, first with score-side comparisons and
            ' then with combo-side ones.
            CFFrag = 0
            While True
                ' Array literals replace the lists and counters with fresh zeros at the start of
                ' each pass.
                NidaiIndex = {0, 0, 0, 0, 0, 0}
                EvaStock = {0, 0, 0, 0, 0, 0}
                CapCutter = {0, 0, 0, 0, 0, 0}
                NidaiCnt = 0
                EvaCnt = 0
                CutCnt = 0
                NidaiPoint = {0, 0, 0, 0, 0, 0}
                Evasion = {0, 0, 0, 0, 0, 0}
                Select Case numF(LeaderEva)
                    ' numF 0 means the leader is not a score, combo or focus skill, so its
                    ' single-slot weight is 0.
                    Case 0
                        LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva)
                        BuffPlase(LeaderEva, LeaderMaskFlag) = 0
                    ' Only the leader itself is compared, so only its single-slot mask is filled.
                    Case 1
                        LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva)
                        NidaiPoint(NidaiCnt) = TempCombRate(LeaderEva)
                        NidaiCnt += 1
                        BuffPlase(LeaderEva, LeaderMaskFlag) = CalcCombRate(NidaiCnt, EvaCnt, NidaiPoint, Evasion)
                    Case 2, 3, 4, 5, 6
                        LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva)
                        NidaiPoint(NidaiCnt) = TempCombRate(LeaderEva)
                        NidaiCnt += 1
                        BuffPlase(LeaderEva, LeaderMaskFlag) = CalcCombRate(NidaiCnt, EvaCnt, NidaiPoint, Evasion)
                        ' Saved lengths let each sibling at the next depth restart from the
                        ' parent's lists; restoring the counts makes the next append overwrite the
                        ' previous sibling's entry.
                        NidaiIndex(0) = NidaiCnt
                        EvaStock(0) = EvaCnt
                        CapCutter(0) = CutCnt
                        For smemb = 0 To 5
                            If LeaderEva = smemb Then Continue For
                            NidaiCnt = NidaiIndex(0)
                            EvaCnt = EvaStock(0)
                            CutCnt = CapCutter(0)
                            Select Case numFF(LeaderEva, smemb)
                                Case 1
                                    LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva) + LeaderMaskFlagArray(smemb)
                                    NidaiPoint(NidaiCnt) = TempCombRate(smemb)
                                    NidaiCnt += 1
                                    BuffPlase(LeaderEva, LeaderMaskFlag) = CalcCombRate(NidaiCnt, EvaCnt, NidaiPoint, Evasion)
                                Case 2
                                    LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva) + LeaderMaskFlagArray(smemb)
                                    ' A weaker member adds its bit to the mask but nothing to
                                    ' either list, so the result is computed from the parent's
                                    ' lists.
                                    BuffPlase(LeaderEva, LeaderMaskFlag) = CalcCombRate(NidaiCnt, EvaCnt, NidaiPoint, Evasion)
                                Case 3
                                    LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva) + LeaderMaskFlagArray(smemb)
                                    Evasion(EvaCnt) = TempCombRate(smemb)
                                    EvaCnt += 1
                                    BuffPlase(LeaderEva, LeaderMaskFlag) = CalcCombRate(NidaiCnt, EvaCnt, NidaiPoint, Evasion)
                            End Select
                            ' A slot that was not compared ends the chain there, and a deeper
                            ' level opens only while numF allows another member: a third member
                            ' needs numF of at least 3, a fourth at least 4, a fifth at least 5.
                            If numFF(LeaderEva, smemb) < 1 OrElse numF(LeaderEva) < 3 Then Continue For
                            NidaiIndex(1) = NidaiCnt
                            EvaStock(1) = EvaCnt
                            CapCutter(1) = CutCnt
                            For smemb2 = 0 To 5
                                If LeaderEva = smemb2 OrElse smemb = smemb2 Then Continue For
                                NidaiCnt = NidaiIndex(1)
                                EvaCnt = EvaStock(1)
                                CutCnt = CapCutter(1)
                                Select Case numFF(LeaderEva, smemb2)
                                    Case 1
                                        LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva) + LeaderMaskFlagArray(smemb) + LeaderMaskFlagArray(smemb2)
                                        NidaiPoint(NidaiCnt) = TempCombRate(smemb2)
                                        NidaiCnt += 1
                                        BuffPlase(LeaderEva, LeaderMaskFlag) = CalcCombRate(NidaiCnt, EvaCnt, NidaiPoint, Evasion)
                                    Case 2
                                        LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva) + LeaderMaskFlagArray(smemb) + LeaderMaskFlagArray(smemb2)
                                        BuffPlase(LeaderEva, LeaderMaskFlag) = CalcCombRate(NidaiCnt, EvaCnt, NidaiPoint, Evasion)
                                    Case 3
                                        LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva) + LeaderMaskFlagArray(smemb) + LeaderMaskFlagArray(smemb2)
                                        Evasion(EvaCnt) = TempCombRate(smemb2)
                                        EvaCnt += 1
                                        BuffPlase(LeaderEva, LeaderMaskFlag) = CalcCombRate(NidaiCnt, EvaCnt, NidaiPoint, Evasion)
                                End Select
                                If numFF(LeaderEva, smemb2) < 1 OrElse numF(LeaderEva) < 4 Then Continue For
                                NidaiIndex(2) = NidaiCnt
                                EvaStock(2) = EvaCnt
                                CapCutter(2) = CutCnt
                                For smemb3 = 0 To 5
                                    If LeaderEva = smemb3 OrElse smemb = smemb3 OrElse smemb2 = smemb3 Then Continue For
                                    NidaiCnt = NidaiIndex(2)
                                    EvaCnt = EvaStock(2)
                                    CutCnt = CapCutter(2)
                                    Select Case numFF(LeaderEva, smemb3)
                                        Case 1
                                            LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva) + LeaderMaskFlagArray(smemb) + LeaderMaskFlagArray(smemb2) + LeaderMaskFlagArray(smemb3)
                                            NidaiPoint(NidaiCnt) = TempCombRate(smemb3)
                                            NidaiCnt += 1
                                            BuffPlase(LeaderEva, LeaderMaskFlag) = CalcCombRate(NidaiCnt, EvaCnt, NidaiPoint, Evasion)
                                        Case 2
                                            LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva) + LeaderMaskFlagArray(smemb) + LeaderMaskFlagArray(smemb2) + LeaderMaskFlagArray(smemb3)
                                            BuffPlase(LeaderEva, LeaderMaskFlag) = CalcCombRate(NidaiCnt, EvaCnt, NidaiPoint, Evasion)
                                        Case 3
                                            LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva) + LeaderMaskFlagArray(smemb) + LeaderMaskFlagArray(smemb2) + LeaderMaskFlagArray(smemb3)
                                            Evasion(EvaCnt) = TempCombRate(smemb3)
                                            EvaCnt += 1
                                            BuffPlase(LeaderEva, LeaderMaskFlag) = CalcCombRate(NidaiCnt, EvaCnt, NidaiPoint, Evasion)
                                    End Select
                                    If numFF(LeaderEva, smemb3) < 1 OrElse numF(LeaderEva) < 5 Then Continue For
                                    NidaiIndex(3) = NidaiCnt
                                    EvaStock(3) = EvaCnt
                                    CapCutter(3) = CutCnt
                                    For smemb4 = 0 To 5
                                        If LeaderEva = smemb4 OrElse smemb = smemb4 OrElse smemb2 = smemb4 OrElse smemb3 = smemb4 Then Continue For
                                        NidaiCnt = NidaiIndex(3)
                                        EvaCnt = EvaStock(3)
                                        CutCnt = CapCutter(3)
                                        Select Case numFF(LeaderEva, smemb4)
                                            Case 1
                                                LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva) + LeaderMaskFlagArray(smemb) + LeaderMaskFlagArray(smemb2) + LeaderMaskFlagArray(smemb3) + LeaderMaskFlagArray(smemb4)
                                                NidaiPoint(NidaiCnt) = TempCombRate(smemb4)
                                                NidaiCnt += 1
                                                BuffPlase(LeaderEva, LeaderMaskFlag) = CalcCombRate(NidaiCnt, EvaCnt, NidaiPoint, Evasion)
                                            Case 2
                                                LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva) + LeaderMaskFlagArray(smemb) + LeaderMaskFlagArray(smemb2) + LeaderMaskFlagArray(smemb3) + LeaderMaskFlagArray(smemb4)
                                                BuffPlase(LeaderEva, LeaderMaskFlag) = CalcCombRate(NidaiCnt, EvaCnt, NidaiPoint, Evasion)
                                            Case 3
                                                LeaderMaskFlag = LeaderMaskFlagArray(LeaderEva) + LeaderMaskFlagArray(smemb) + LeaderMaskFlagArray(smemb2) + LeaderMaskFlagArray(smemb3) + LeaderMaskFlagArray(smemb4)
                                                Evasion(EvaCnt) = TempCombRate(smemb4)
                                                EvaCnt += 1
                                                BuffPlase(LeaderEva, LeaderMaskFlag) = CalcCombRate(NidaiCnt, EvaCnt, NidaiPoint, Evasion)
                                        End Select
                                    Next
                                Next
                            Next
                        Next
                End Select

                ' A focus leader's first pass is copied into BeforeP, its BuffPlase row is cleared
                ' and its comparisons are replaced with the combo-side ones before the loop
                ' repeats; the second pass exits. numFF and numF for that leader keep the replaced
                ' values afterwards.
                Select Case SkillTgt(LeaderEva)
                    Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                        If CFFrag = 0 Then
                            CFFrag = 1
                            For T As Integer = 0 To 63
                                BeforeP(LeaderEva, T) = BuffPlase(LeaderEva, T)
                                BuffPlase(LeaderEva, T) = 0
                            Next
                            For T As Integer = 0 To 5
                                numFF(LeaderEva, T) = NumCutF(LeaderEva, T)
                            Next
                            numF(LeaderEva) = NumCut(LeaderEva)
                        Else
                            Exit While
                        End If
                    Case Else
                        Exit While
                End Select

            End While

        Next
        'ここまで判定
        'ここから実評価
        Dim TargetNote(5) As Double
        Dim TargetCFNote(5) As Double

        ' After this loop BuffPlase holds score-side weights and BeforeP combo-side weights for
        ' focus and combo rows. Focus rows swap through BuffPlaseCF. Combo rows move their weights
        ' into BeforeP and copy the possibly boosted SkillEff into Backup for the combo term
        ' below. "オーバーロード" gets Backup 0, so it adds nothing on the combo side.
        For i = 0 To 5
            Select Case SkillTgt(i)
                Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                    For j = 0 To 63
                        BuffPlaseCF(i, j) = BuffPlase(i, j)
                        BuffPlase(i, j) = BeforeP(i, j)
                        BeforeP(i, j) = BuffPlaseCF(i, j)
                    Next
                Case "コンボボーナス", "オールラウンド"
                    For j = 0 To 63
                        BeforeP(i, j) = BuffPlase(i, j)
                        BuffPlase(i, j) = 0
                    Next
                    Backup(i) = SkillEff(i)
                Case "オーバーロード"
                    Backup(i) = 0
            End Select
        Next

        Dim OLNote As String
        Dim OLNum As Integer

        ' Each mask adds, for every slot bit it contains, the share of NoteTime spent in that
        ' exact overlap times the slot's weight there. SklSet1 counts tenth-second ticks, so 120
        ' ticks over a 116-second span give 120 / 116 / 10 ≈ 0.103. The time label must exceed the
        ' 4-second lead time: a NoteTime of 0 makes this Decimal division throw.
        For OLCnt = 0 To 63

            OLNote = ""
            OLNum = OLCnt

            ' Bits are peeled from 32 down to 1 while OLNote collects the slot labels C, 2, 3, 4,
            ' 5 and G; only the TargetNote sums use the bits in this loop.
            If OLNum >= 32 Then
                OLNote = "G" & OLNote
                TargetNote(5) += SklSet1(OLCnt) / NoteTime / 10 * BuffPlase(5, OLCnt)
                OLNum = OLNum - 32
            End If

            If OLNum >= 16 Then
                OLNote = "5" & OLNote
                TargetNote(4) += SklSet1(OLCnt) / NoteTime / 10 * BuffPlase(4, OLCnt)
                OLNum = OLNum - 16
            End If

            If OLNum >= 8 Then
                OLNote = "4" & OLNote
                TargetNote(3) += SklSet1(OLCnt) / NoteTime / 10 * BuffPlase(3, OLCnt)
                OLNum = OLNum - 8
            End If

            If OLNum >= 4 Then
                OLNote = "3" & OLNote
                TargetNote(2) += SklSet1(OLCnt) / NoteTime / 10 * BuffPlase(2, OLCnt)
                OLNum = OLNum - 4
            End If

            If OLNum >= 2 Then
                OLNote = "2" & OLNote
                TargetNote(1) += SklSet1(OLCnt) / NoteTime / 10 * BuffPlase(1, OLCnt)
                OLNum = OLNum - 2
            End If

            If OLNum >= 1 Then
                OLNote = "C" & OLNote
                TargetNote(0) += SklSet1(OLCnt) / NoteTime / 10 * BuffPlase(0, OLCnt)
                OLNum = OLNum - 1
            End If

            ' Same bit walk again, this time with the combo-side counts and weights.
            OLNote = ""
            OLNum = OLCnt

            If OLNum >= 32 Then
                OLNote = "G" & OLNote
                TargetCFNote(5) += SklSet1CF(OLCnt) / NoteTime / 10 * BeforeP(5, OLCnt)
                OLNum = OLNum - 32
            End If

            If OLNum >= 16 Then
                OLNote = "5" & OLNote
                TargetCFNote(4) += SklSet1CF(OLCnt) / NoteTime / 10 * BeforeP(4, OLCnt)
                OLNum = OLNum - 16
            End If

            If OLNum >= 8 Then
                OLNote = "4" & OLNote
                TargetCFNote(3) += SklSet1CF(OLCnt) / NoteTime / 10 * BeforeP(3, OLCnt)
                OLNum = OLNum - 8
            End If

            If OLNum >= 4 Then
                OLNote = "3" & OLNote
                TargetCFNote(2) += SklSet1CF(OLCnt) / NoteTime / 10 * BeforeP(2, OLCnt)
                OLNum = OLNum - 4
            End If

            If OLNum >= 2 Then
                OLNote = "2" & OLNote
                TargetCFNote(1) += SklSet1CF(OLCnt) / NoteTime / 10 * BeforeP(1, OLCnt)
                OLNum = OLNum - 2
            End If

            If OLNum >= 1 Then
                OLNote = "C" & OLNote
                TargetCFNote(0) += SklSet1CF(OLCnt) / NoteTime / 10 * BeforeP(0, OLCnt)
                OLNum = OLNum - 1
            End If
        Next

        ' RevTotalApl sums the members' RevTotalApl, the support entry's SupTotalGr and the value
        ' ReSelectSuppportForAutoSelect returns for the collected member names; null slots leave
        ' their UnitMemb entry Nothing.
        Dim cnt, Cnt2, Cnt3 As Integer
        RevTotalApl = 0
        Dim Temps(7) As Double
        Dim UnitMemb(5) As String
        For cnt = 0 To 5

            If UnitRow(cnt) Is Nothing Then
                Continue For
            Else
                'SkillApl
                RevTotalApl = RevTotalApl + UnitRow(cnt).RevTotalApl
                UnitMemb(cnt) = UnitRow(cnt).SearchName
            End If

        Next

        ' A missing support entry adds nothing to the total.
        If UnitRow(6) Is Nothing Then
        Else
            'SupportApl(Gr)
            RevTotalApl = RevTotalApl + UnitRow(6).SupTotalGr
        End If

        RevTotalApl = RevTotalApl + ReSelectSuppportForAutoSelect(UnitMemb)
        ' Result slots: 0 to 5 members, 6 support entry, 7 rounded total.
        Dim OverLeadResult(7) As Double

        ' Skill gain per slot is the time-weighted effect percent applied to the whole total:
        ' TargetNote 0.3 with SkillEff 17 on a total of 300000 adds 0.3 × 17 / 100 × 300000 =
        ' 15300.
        For Cnt3 = 0 To 5
            Temps(6) += TargetNote(Cnt3) * SkillEff(Cnt3) / 100 * RevTotalApl
            Temps(6) += TargetCFNote(Cnt3) * Backup(Cnt3) / 100 * RevTotalApl
        Next

        For Cnt2 = 0 To 5
            If UnitRow(Cnt2) Is Nothing Then
                Continue For
            Else
                ' Each slot's result is its own appeal plus its skill share of the whole unit's
                ' appeal; null slots stay 0.
                OverLeadResult(Cnt2) = UnitRow(Cnt2).RevTotalApl + (TargetNote(Cnt2) * SkillEff(Cnt2) + TargetCFNote(Cnt2) * Backup(Cnt2)) / 100 * RevTotalApl
            End If
        Next


        If UnitRow(6) Is Nothing Then
        Else
            OverLeadResult(6) = UnitRow(6).SupTotalGr
        End If

        ' Index 7 is the unit total rounded to two decimals; it is computed whether or not drawing
        ' is requested.
        OverLeadResult(7) = Math.Round(Temps(6) + RevTotalApl, 2)

        If DrawF = 1 Then

            ' ListView4 gets one row per mask: the slot labels, the score-side count and weights
            ' for slots 0 to 5, then the combo-side count and weights for slots 0 to 4.
            ListView4.Items.Clear()

            For i As Integer = 0 To 63

                OLNote = ""
                OLNum = i

                ' Same bit walk as above, used here only for the row label; mask 37 becomes "C3G".
                If OLNum >= 32 Then
                    OLNote = "G" & OLNote
                    OLNum = OLNum - 32
                End If

                If OLNum >= 16 Then
                    OLNote = "5" & OLNote
                    OLNum = OLNum - 16
                End If

                If OLNum >= 8 Then
                    OLNote = "4" & OLNote
                    OLNum = OLNum - 8
                End If

                If OLNum >= 4 Then
                    OLNote = "3" & OLNote
                    OLNum = OLNum - 4
                End If

                If OLNum >= 2 Then
                    OLNote = "2" & OLNote
                    OLNum = OLNum - 2
                End If

                If OLNum >= 1 Then
                    OLNote = "C" & OLNote
                    OLNum = OLNum - 1
                End If
                Dim list As New ListViewItem()
                list.Text = OLNote
                list.SubItems.Add(SklSet1(i))
                list.SubItems.Add(BuffPlase(0, i))
                list.SubItems.Add(BuffPlase(1, i))
                list.SubItems.Add(BuffPlase(2, i))
                list.SubItems.Add(BuffPlase(3, i))
                list.SubItems.Add(BuffPlase(4, i))
                list.SubItems.Add(BuffPlase(5, i))
                list.SubItems.Add(SklSet1CF(i))
                list.SubItems.Add(BeforeP(0, i))
                list.SubItems.Add(BeforeP(1, i))
                list.SubItems.Add(BeforeP(2, i))
                list.SubItems.Add(BeforeP(3, i))
                list.SubItems.Add(BeforeP(4, i))
                ListView4.Items.Add(list)
            Next

            ' Attribute colours; names with no matching type, including Nothing for empty slots,
            ' are shown in black.
            Dim SklTypeColor(6) As Color

            For UnitColor As Integer = 0 To 6
                Select Case CenterType(UnitColor)
                    Case "キュート"
                        SklTypeColor(UnitColor) = Color.DeepPink
                    Case "クール"
                        SklTypeColor(UnitColor) = Color.SteelBlue
                    Case "パッション"
                        SklTypeColor(UnitColor) = Color.DarkOrange
                    Case Else
                        SklTypeColor(UnitColor) = Color.Black
                End Select

            Next

            ' Label64 to Label69 show slots 0 to 4 and Label70 shows the support entry at index 6.
            Label64.ForeColor = SklTypeColor(0)
            Label65.ForeColor = SklTypeColor(1)
            Label67.ForeColor = SklTypeColor(2)
            Label68.ForeColor = SklTypeColor(3)
            Label69.ForeColor = SklTypeColor(4)
            Label70.ForeColor = SklTypeColor(6)

            Label64.Text = IdolName(0)
            Label65.Text = IdolName(1)
            Label67.Text = IdolName(2)
            Label68.Text = IdolName(3)
            Label69.Text = IdolName(4)
            Label70.Text = IdolName(6)

            Dim SkillAbility(6) As String
            Dim SkillAppBG(6) As Double
            Dim TotalAppStar As Integer
            Dim AppealSumSB As Double

            ' Skill-only panel in effect percent points, not multiplied by appeal. A skill boost
            ' slot's figure is the extra its boost added to slots 0 to 4, effect minus unboosted
            ' base.
            For i As Integer = 0 To 4
                Temps(i) = 0
                Temps(i) = TargetNote(i) * SkillEff(i) + TargetCFNote(i) * Backup(i)
                If SkillTgt(i) = "スキルブースト" Then
                    For j = 0 To 4
                        Temps(i) += TargetNote(j) * (SkillEff(j) - BaseSkillEff(j)) + TargetCFNote(j) * (Backup(j) - BaseBackup(j))
                    Next
                    ' The boost slot's value is subtracted from both totals before the shared
                    ' addition below, so it is shown in parentheses but counted once, inside the
                    ' boosted slots.
                    TotalAppStar -= CInt(Math.Round(Temps(i), 0))
                    AppealSumSB -= Math.Round(Temps(i), 3)
                End If
                SkillAbility(i) = ""
                ' Math.Round uses banker's rounding, so 2.5 gives 2 stars; values below 0.5 round
                ' to 0 and the star run is empty. From one star up the text switches to the "★×n"
                ' form.
                SkillAbility(i) = Math.Round(Temps(i), 3).ToString("F3") & " " & New String("★", Math.Round(Temps(i), 0))
                TotalAppStar += CInt(Math.Round(Temps(i), 0))
                SkillAppBG(i) = 0
                SkillAppBG(i) = Math.Round(Temps(i), 0)

                If Math.Round(Temps(i), 0) >= 1 Then
                    SkillAbility(i) = Math.Round(Temps(i), 3).ToString("F3") & " " & "★" & "×" & Math.Round(Temps(i), 0)
                End If

                If SkillTgt(i) = "スキルブースト" Then SkillAbility(i) = "(" & Math.Round(Temps(i), 3).ToString("F3") & " " & "★" & "×" & Math.Round(Temps(i), 0) & ")"
                AppealSumSB += Math.Round(Temps(i), 3)
            Next

            ' Skill colours override the attribute colours for non-empty slots; empty slots keep
            ' their attribute colour and get blank text.
            For i As Integer = 0 To 4
                If UnitRow(i) Is Nothing Then
                    SkillAbility(i) = ""
                Else
                    Select Case SkillTgt(i)
                        Case "スコアアップ", "オーバーロード", "コンセントレーション"
                            SklTypeColor(i) = Color.Red
                        Case "コンボボーナス", "オールラウンド"
                            SklTypeColor(i) = Color.Orange
                        Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                            SklTypeColor(i) = Color.Coral
                        Case "スキルブースト"
                            SklTypeColor(i) = Color.Magenta
                        Case Else
                            SklTypeColor(i) = Color.Black
                    End Select
                End If
            Next

            Label75.ForeColor = SklTypeColor(0)
            Label76.ForeColor = SklTypeColor(1)
            Label77.ForeColor = SklTypeColor(2)
            Label78.ForeColor = SklTypeColor(3)
            Label79.ForeColor = SklTypeColor(4)

            Label75.Text = SkillAbility(0)
            Label76.Text = SkillAbility(1)
            Label77.Text = SkillAbility(2)
            Label78.Text = SkillAbility(3)
            Label79.Text = SkillAbility(4)
            ' Net totals after the boost slot's value has cancelled out of both sums.
            Label80.Text = AppealSumSB & " " & "★" & "×" & TotalAppStar

            TotalAppStar = 0
            Dim TotalSumApp As Double = 0
            Dim Temp1, Temp2 As Double

            ' This panel uses AppealTotalLabel's value as the base instead of RevTotalApl, so its
            ' figures can differ from OverLeadResult. Members and the support entry earn one star
            ' per 5000; AppealSupportLabel earns one per 10000.
            For i As Integer = 0 To 5
                If UnitRow(i) Is Nothing Then
                    SkillAbility(i) = ""
                Else
                    Temp1 = 0
                    ' Example: member appeal 40000 plus a 15300 share gives 55300.000 and
                    ' Math.Round(11.06) = 11 stars.
                    Temp1 = Math.Round((UnitRow(i).RevTotalApl + (TargetNote(i) * SkillEff(i) + TargetCFNote(i) * Backup(i)) / 100 * CDbl(AppealTotalLabel.Text)) / 5000, 0)
                    Temp2 = 0
                    Temp2 = Math.Round((UnitRow(i).RevTotalApl + (TargetNote(i) * SkillEff(i) + TargetCFNote(i) * Backup(i)) / 100 * CDbl(AppealTotalLabel.Text)), 3)
                    SkillAppBG(i) = Temp1
                    TotalAppStar += CInt(Temp1)

                    If Temp1 >= 1 Then
                        SkillAbility(i) = Temp2.ToString("F3") & " " & "★" & "×" & Temp1
                    Else
                        SkillAbility(i) = Temp2.ToString("F3") & " " & New String("★", Temp1)
                    End If
                    TotalSumApp += Temp2
                End If
            Next

            For i As Integer = 6 To 6
                If UnitRow(i) Is Nothing Then
                    SkillAbility(i) = ""
                Else
                    Temp1 = 0
                    ' The support entry shows only its SupTotalGr, with no skill share added.
                    Temp1 = Math.Round(UnitRow(i).SupTotalGr / 5000, 0)
                    Temp2 = 0
                    Temp2 = Math.Round(UnitRow(i).SupTotalGr, 3)
                    SkillAppBG(i) = Temp1
                    TotalAppStar += CInt(Temp1)

                    If Temp1 >= 1 Then
                        SkillAbility(i) = Temp2.ToString("F3") & " " & "★" & "×" & Temp1
                    Else
                        SkillAbility(i) = Temp2.ToString("F3") & " " & New String("★", Temp1)
                    End If
                    TotalSumApp += Temp2
                End If
            Next
            ' AppealSupportLabel must hold a number for CDbl; 25000 shows as 25000.000 with
            ' Math.Round(2.5) = 2 stars under banker's rounding.
            Label87.Text = CDbl(AppealSupportLabel.Text).ToString("F3") & " " & New String("★", Math.Round(CDbl(AppealSupportLabel.Text) / 10000, 0))
            TotalAppStar += CInt(Math.Round(CDbl(AppealSupportLabel.Text) / 10000, 0))
            If Math.Round(CDbl(AppealSupportLabel.Text) / 10000, 0) >= 1 Then Label87.Text = CDbl(AppealSupportLabel.Text).ToString("F3") & " " & "★" & "×" & Math.Round(CDbl(AppealSupportLabel.Text) / 10000, 0)
            ' Label88 is written here and overwritten again once the grand total is recomputed
            ' below.
            Label88.Text = TotalSumApp.ToString("F3") & " " & "★" & "×" & TotalAppStar
            Label81.Text = SkillAbility(0)
            Label82.Text = SkillAbility(1)
            Label83.Text = SkillAbility(2)
            Label84.Text = SkillAbility(3)
            Label85.Text = SkillAbility(4)
            Label86.Text = SkillAbility(6)
            ' Temps is cleared and Temps(6) is rebuilt from slots 0 to 4 against AppealTotalLabel
            ' for the grand total shown in TextBox100 and Label88.
            For i As Integer = 0 To 7
                Temps(i) = 0
            Next
            For i As Integer = 0 To 4
                Temps(6) += (TargetNote(i) * SkillEff(i) + TargetCFNote(i) * Backup(i)) / 100 * CDbl(AppealTotalLabel.Text)
            Next
            TextBox100.Text = Math.Round((Temps(6) + CDbl(AppealTotalLabel.Text)), 3).ToString("F3")
            Label88.Text = TextBox100.Text & " " & "★" & "×" & TotalAppStar

        End If

        ' The returned values are based on RevTotalApl, while the drawn figures use
        ' AppealTotalLabel.
        Return OverLeadResult
    End Function

End Class
