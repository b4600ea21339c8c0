''' <summary>
''' Checks the live calculator of Form1 on a made cute song: appeal and score labels that follow
''' slots, room and event settings, the CalcButton simulation with its average, maximum and five
''' chances, skill-level and miss options, view toggles, screen capture and the copy summary.
''' Appoint and ChooseCuteSong set the form up the way a user does, and Num turns a label's text,
''' with any trailing percent sign, into a Decimal. Most checks are relations between labels
''' (greater, within a range, a sum) rather than fixed scores. All but one test end by requiring
''' that no dialog was shown.
''' </summary>
Public Class CalculationTests

    ' The made data's cute cards (src/IdolDB.sql): skill, level.
    Private Const ScoreUp As String = "SSR[春風のステップ]朝比奈こはる"   ' スコアアップ 17%, Lv 10
    Private Const Combo As String = "SSR[まどろみの庭]白石なな"           ' コンボボーナス 18%, Lv 8
    Private Const ScoreUp2 As String = "SR[いちごタルト]桜庭ももか"       ' スコアアップ 15%, Lv 7
    Private Const Focus As String = "R[木漏れ日の約束]桜庭ももか"         ' キュートフォーカス 12/10, Lv 1
    Private Const Keep As String = "R[ひだまりの窓辺]白石なな"             ' コンボ継続, Lv 10
    Private Const RateGuest As String = "SR[雨上がりの虹]朝比奈こはる"    ' centre skill キュート 特技発動率 15%

    ''' <summary>Puts a card in a unit slot as the user does: selects the slot's row, then clicks
    ''' the card's button cell in the idol grid.</summary>
    Private Shared Sub Appoint(f As CGCalc.Form1, slot As Integer, searchName As String)
        ' Clearing first leaves only the chosen slot selected, so the card goes to that slot
        ' alone.
        f.MemberDataGridView.ClearSelection()
        f.MemberDataGridView.Rows(slot).Selected = True
        Dim row = f.IdolDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(f.SearchName.Name).Value) = searchName)
        ' Column 1 is the card's button cell; the protected click handler is reached by
        ' reflection.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(f.IdolDataGridView, {New DataGridViewCellEventArgs(1, row.Index)})
    End Sub

    ''' <summary>Chooses a cute song: ひだまりベーカリー, Master (612 notes, 118 s).</summary>
    Private Shared Sub ChooseCuteSong(f As CGCalc.Form1)
        ' Type, title and difficulty are set in this order, as a user picks them.
        f.MusicTypeBox.SelectedItem = "キュート"
        f.MusicTitleBox.SelectedItem = "ひだまりベーカリー"
        f.MusicDifficultBox.SelectedItem = "Master"
    End Sub

    Private Shared Function Num(l As Label) As Decimal
        ' Percent labels such as "12.34%" lose the sign before conversion; plain numbers pass
        ' unchanged.
        Return CDec(l.Text.TrimEnd("%"c))
    End Function

    <Fact>
    Public Sub LiveCalculationFillsAppealScoreAndChances()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ChooseCuteSong(f)
                             ' The note count and length appear as soon as the song is chosen,
                             ' before any calculation.
                             Assert.Equal("612", f.NotesLabel.Text)
                             Assert.Equal("118", f.TimeLabel.Text)
                             Appoint(f, 0, ScoreUp)
                             Appoint(f, 1, Combo)
                             Appoint(f, 5, RateGuest)
                             Assert.Equal(ScoreUp, f.MemberDataGridView.Rows(0).Cells(f.MemberSearchName.Name).Value)
                             ' The guest's centre skill shows its target at once.
                             Assert.Equal("特技発動率", f.GuestTargetLabel.Text)
                             ' The appeal with no room or event bonus, the baseline for the next
                             ' two checks.
                             Dim plain = Num(f.AppealMainLabel)

                             ' A cute room and a cute event each raise the cute unit's appeal.
                             f.RoomCuUpDown.Value = 10
                             ' The appeal label is recomputed on the change itself, with no button
                             ' pressed.
                             Dim roomed = Num(f.AppealMainLabel)
                             Assert.True(roomed > plain)
                             f.EventTypeBox.SelectedItem = "キュート"
                             f.EventTargetBox.SelectedItem = "全アピール"
                             f.EventEffectUpDown.Value = 20
                             Assert.True(Num(f.AppealMainLabel) > roomed)

                             Assert.True(Num(f.AppealGuestLabel) > 0)
                             ' The total appeal must be exactly the sum of the main, guest and
                             ' support parts as shown.
                             Assert.Equal(Num(f.AppealMainLabel) + Num(f.AppealGuestLabel) + Num(f.AppealSupportLabel), Num(f.AppealTotalLabel))
                             ' Base score = total appeal × coefficient ÷ notes; the full combo lies
                             ' between 1× and 2× the base per note.
                             Dim base = Num(f.AppealTotalLabel) * Num(f.MusicCoefficientLabel) / 612
                             ' Rounded to one decimal place, matching the label's precision.
                             Assert.Equal(Math.Round(base, 1), Num(f.BaseScoreLabel))
                             ' Every note scores at least the base and at most twice it when no
                             ' skill acts.
                             Assert.InRange(Num(f.ScoreFullComboLabel), base * 612, base * 612 * 2)
                             ' The score with skills must exceed the plain full combo, since the
                             ' unit holds a score-up card.
                             Assert.True(Num(f.ScoreModAbilityLabel) > Num(f.ScoreFullComboLabel))

                             f.CalcButton.PerformClick()
                             ' The simulated average counts skills, so it cannot fall below the
                             ' full combo without them.
                             Assert.True(Num(f.AverageScoreLabel) >= Num(f.ScoreFullComboLabel))
                             Assert.True(Num(f.MaxScoreLabel) >= Num(f.AverageScoreLabel))
                             Assert.True(Num(f.ScoreChanceLabel1) > 0)
                             ' Each level's caption ends before its chance, which stays inside the box.
                             Dim captions = {f.ScoreChanceCaptionLabel1, f.ScoreChanceCaptionLabel2, f.ScoreChanceCaptionLabel3, f.ScoreChanceCaptionLabel4, f.ScoreChanceCaptionLabel5}
                             Dim chances = {f.ScoreChanceLabel1, f.ScoreChanceLabel2, f.ScoreChanceLabel3, f.ScoreChanceLabel4, f.ScoreChanceLabel5}
                             ' Layout check for each of the five levels: the caption must not
                             ' overlap its value, and the value must fit in the group box.
                             For l = 0 To 4
                                 Assert.True(captions(l).Right < chances(l).Left, captions(l).Text & " covers " & chances(l).Text)
                                 Assert.True(chances(l).Right <= f.DetailScoreBox.Width, chances(l).Text & " is cut off")
                             Next
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub CalcScoreKeepsItsOrderAndFollowsLevelsAndMiss()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' Without a song there is nothing to play: zeros, not an error.
                             f.CalcButton.PerformClick()
                             Assert.Equal("0", f.AverageScoreLabel.Text)
                             Assert.Equal("0.00%", f.ScoreChanceLabel1.Text)

                             ChooseCuteSong(f)
                             ' Six cute cards, so the focus skill works; the guest raises the rates.
                             Dim unit = {ScoreUp, Combo, ScoreUp2, Focus, Keep, RateGuest}
                             ' Slots 0 to 5 get the six cards in the order of the array; slot 5 is
                             ' the guest.
                             For i = 0 To 5
                                 Appoint(f, i, unit(i))
                             Next
                             f.CalcButton.PerformClick()
                             Dim mean = Num(f.AverageScoreLabel), max = Num(f.MaxScoreLabel)
                             ' The average must lie between the full combo and the maximum.
                             Assert.InRange(mean, Num(f.ScoreFullComboLabel), max)
                             Dim chances = {f.ScoreChanceLabel1, f.ScoreChanceLabel2, f.ScoreChanceLabel3, f.ScoreChanceLabel4, f.ScoreChanceLabel5}.Select(AddressOf Num).ToList()
                             ' The test requires the chance not to rise from each level to the
                             ' next.
                             For l = 1 To 4
                                 Assert.True(chances(l) <= chances(l - 1))
                             Next

                             ' "Skill Lv ALL10" lifts the Lv 8, 7 and 1 skills: longer and more frequent.
                             f.SetAblLvButton.PerformClick()
                             ' Tag 1 marks the all-Lv-10 state.
                             Assert.Equal(1, CInt(f.SetAblLvButton.Tag))
                             f.CalcButton.PerformClick()
                             Assert.True(Num(f.MaxScoreLabel) > max)
                             Assert.True(Num(f.AverageScoreLabel) > mean)
                             Dim max10 = Num(f.MaxScoreLabel)

                             ' One miss at note 100 breaks the combo and loses that note's score.
                             f.OneMissCheckBox.Checked = True
                             ' The note box is enabled only while the miss option is checked.
                             Assert.True(f.NumericUpDown14.Enabled)
                             f.NumericUpDown14.Value = 100
                             f.CalcButton.PerformClick()
                             ' The maximum is compared with the Lv 10 result, so only the miss
                             ' changes between the two runs.
                             Assert.True(Num(f.MaxScoreLabel) < max10)
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub FocusPartnerCountsInTheScoreUpOverlap()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ChooseCuteSong(f)
                             Appoint(f, 0, ScoreUp)
                             Appoint(f, 1, Combo)
                             ' The skill gain is taken as a ratio to the full combo, so the appeal
                             ' the new card adds does not hide the change.
                             Dim before = Num(f.ScoreModAbilityLabel) / Num(f.ScoreFullComboLabel)
                             Appoint(f, 2, Focus)
                             Dim after = Num(f.ScoreModAbilityLabel) / Num(f.ScoreFullComboLabel)
                             ' The focus partner counts for both the score-up and the combo member
                             ' (factor 0.95 each instead of 1); its own short, rare skill adds less
                             ' than that takes, so the skill gain falls.
                             Assert.True(after < before)
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub DisplayTogglesSwitchViewsAndRedrawAtTheScale()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' Appeal view: main/guest/support with the full combo, or Vo/Da/Vi with the base score.
                             Dim mainView = f.AppealMainLabel.Visible
                             ' One click swaps the two label sets; a second click restores the
                             ' first.
                             f.AppealChangeButton.PerformClick()
                             Assert.Equal(mainView, f.AppealVocalLabel.Visible)
                             Assert.Equal(mainView, f.BaseScoreLabel.Visible)
                             Assert.Equal(Not mainView, f.AppealMainLabel.Visible)
                             Assert.Equal(Not mainView, f.ScoreFullComboLabel.Visible)
                             f.AppealChangeButton.PerformClick()
                             Assert.Equal(mainView, f.AppealMainLabel.Visible)
                             Assert.Equal(Not mainView, f.AppealVocalLabel.Visible)

                             ' Skill graphs cycle by idol → by target → life → by idol.
                             f.MemberTab.SelectedTab = f.AbilityTabPage
                             ' The button's text names the current graph; three clicks return to
                             ' the start.
                             Assert.Equal("アイドル別", f.AblChangeButton.Text)
                             f.AblChangeButton.PerformClick()
                             Assert.Equal("特技別", f.AblChangeButton.Text)
                             Assert.True(f.AblTgtPictureBox.Visible)
                             Assert.False(f.AblIDolPictureBox.Visible)
                             f.AblChangeButton.PerformClick()
                             Assert.Equal("ライフ推移", f.AblChangeButton.Text)
                             Assert.True(f.AblLifePictureBox.Visible)
                             Assert.False(f.AblTgtPictureBox.Visible)
                             ' CheckBox1 is hidden only in the life view.
                             Assert.False(f.CheckBox1.Visible)
                             f.AblChangeButton.PerformClick()
                             Assert.Equal("アイドル別", f.AblChangeButton.Text)
                             Assert.True(f.AblIDolPictureBox.Visible)
                             Assert.False(f.AblLifePictureBox.Visible)
                             Assert.True(f.CheckBox1.Visible)

                             ' 140 s at the scale's pixels per second.
                             f.ScaleNumericUpDown.Value = 6
                             ' 140 s × 6 pixels per second = 840; both the picture box and the
                             ' image drawn into it are resized.
                             For Each p In {f.AblIDolPictureBox, f.AblTgtPictureBox}
                                 Assert.Equal(840, p.Width)
                                 Assert.Equal(840, p.Image.Width)
                             Next
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub CaptureSavesTheWindowAndCopyPutsTheSummaryOnTheClipboard()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ChooseCuteSong(f)
                             Appoint(f, 0, ScoreUp)
                             Appoint(f, 5, RateGuest)
                             f.CalcButton.PerformClick()

                             ' Mono's CopyFromScreen fails when the window reaches past the screen
                             ' edge (the default place does), so the window is moved inside first.
                             f.Location = New Point(0, 0)
                             ' Two captures give two files numbered in turn, Cap00001 and
                             ' Cap00002.
                             f.CaptureButton.PerformClick()
                             f.CaptureButton.PerformClick()
                             Dim files = Directory.GetFiles(h.Folder).Select(Function(p) Path.GetFileName(p)).ToList()
                             Assert.Contains("Cap00001.jpg", files)
                             Assert.Contains("Cap00002.jpg", files)
                             ' A backslash in a name would mean a Windows-style path was used as
                             ' the file name where '/' is the separator.
                             Assert.DoesNotContain(files, Function(n) n.Contains("\"))
                             ' The file holds JPEG data, as its name says.
                             Assert.Equal({&HFF, &HD8}, File.ReadAllBytes(Path.Combine(h.Folder, "Cap00001.jpg")).Take(2).Select(Function(b) CInt(b)))

                             ' The summary is copied as text, with full-width colons between
                             ' captions and values.
                             f.CopyButton.PerformClick()
                             Dim text = Clipboard.GetText()
                             Dim members = f.MemberDataGridView.Rows
                             ' Each member line gives the name, the member's total appeal from the
                             ' grid, and its role in brackets.
                             Assert.Contains(ScoreUp & "：" & members(0).Cells(f.MemberRevTotalApl.Name).Value & " (センター)", text)
                             Assert.Contains(RateGuest & "：" & members(5).Cells(f.MemberRevTotalApl.Name).Value & " (ゲスト)", text)
                             Assert.Contains("アピール総合計：" & f.AppealTotalLabel.Text, text)
                             ' The song line carries title, difficulty and level of the chosen
                             ' chart.
                             Assert.Contains("曲名：ひだまりベーカリー 難易度：Master 楽曲レベル：24", text)
                             Assert.Contains("予想スコア(平均)：" & f.AverageScoreLabel.Text & " 予想スコア(理論値)：" & f.MaxScoreLabel.Text, text)
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

End Class
