Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plays the chosen song with the unit in MemberDataGridView many times, each skill firing at
    ''' random with its rate, and writes the mean score, the score when every skill fires, the
    ''' chance of reaching five score levels and the life over the song. With flag 1 every skill
    ''' level up to 10 counts as 10, as SetAblLvButton.Tag = 1 does for DrawAblGrahic.
    ''' </summary>
    Public Sub CalcScore(ByVal flag As Integer)
        Const PlayCount As Integer = 1000

        Dim Notes, BaseScore, MusicTime As Decimal
        Decimal.TryParse(NotesLabel.Text, Notes)
        Decimal.TryParse(BaseScoreLabel.Tag, BaseScore)
        Decimal.TryParse(TimeLabel.Text, MusicTime)

        AverageScoreLabel.Text = 0
        MaxScoreLabel.Text = 0
        Dim Chance() As Label = {ScoreChanceLabel1, ScoreChanceLabel2, ScoreChanceLabel3, ScoreChanceLabel4, ScoreChanceLabel5}
        Dim ChanceCaption() As Label = {ScoreChanceCaptionLabel1, ScoreChanceCaptionLabel2, ScoreChanceCaptionLabel3, ScoreChanceCaptionLabel4, ScoreChanceCaptionLabel5}
        For Each lbl As Label In Chance
            lbl.Text = "0.00%"
        Next
        ' Like FullComboScoreCalc, nothing is calculated without notes, base score and time.
        If Notes = 0 OrElse BaseScore = 0 OrElse MusicTime = 0 Then Exit Sub

        '   ノーツの時刻。NotesListView に無い曲は最後のノーツまで等間隔
        Dim FinalNote As Decimal = MusicTime - 2.5D
        Dim NoteTime(CInt(Notes) - 1) As Double
        Dim NoteFound As Boolean = False
        For Each item As ListViewItem In NotesListView.Items
            If item.Text = MusicTitleBox.Text + "_" + MusicDifficultBox.Text Then
                Dim AblNum() As Decimal = Array.ConvertAll(Split(item.SubItems(1).Text, ","), New Converter(Of String, Decimal)(AddressOf Decimal.Parse))
                If AblNum.Length - 1 = Notes Then
                    FinalNote = AblNum(CInt(Notes))
                    For n = 0 To NoteTime.Length - 1
                        NoteTime(n) = AblNum(n)
                    Next
                    NoteFound = True
                End If
                Exit For
            End If
        Next
        If Not NoteFound Then
            For n = 0 To NoteTime.Length - 1
                NoteTime(n) = FinalNote * (n + 1) / Notes
            Next
        End If

        '   メンバーのタイプ（6人目はゲスト）
        Dim MemType(5) As String
        For Each Row As DataGridViewRow In MemberDataGridView.Rows
            If Row.Index > 5 Then Exit For
            MemType(Row.Index) = Row.Cells(MemberIdolType.Name).Value & ""
        Next
        Dim SongType As String = MusicTypeBox.Text
        If EventGrooveBox.Text <> "" Then SongType = EventGrooveBox.Text
        Dim Tricolor As Boolean = MemType.Contains("キュート") AndAlso MemType.Contains("クール") AndAlso MemType.Contains("パッション")
        ' A focus skill works only in a unit whose six members all have its type.
        Dim SingleType As String = If(MemType.Distinct().Count() = 1, MemType(0), "")

        '   特技の発動率・持続・効果
        Dim Rate(4), Dur(4), Interval(4), ScoreEff(4), ComboEff(4), Heal(4), Cost(4) As Double
        Dim Target(4) As String
        For Each Row As DataGridViewRow In MemberDataGridView.Rows
            Dim i As Integer = Row.Index
            If i = 5 Then Exit For
            Target(i) = ""
            If Row.Cells(MemberSearchName.Name).Value & "" = "" OrElse Row.Cells(MemberAblLv.Name).Value & "" = "" Then Continue For
            Dim Lv As Decimal = Row.Cells(MemberAblLv.Name).Value
            If flag = 1 AndAlso Lv <= 10 Then Lv = 10
            Interval(i) = Val(Row.Cells(MemberAblInt.Name).Value & "")
            Target(i) = Row.Cells(MemberAblTgt.Name).Value & ""
            Dim Eff As Double = Val(Row.Cells(MemberAblEff.Name).Value & "")
            Dim Backup As Double = Val(Row.Cells(MemberBackup1.Name).Value & "")

            Dim Bonus As Double = 1
            If SongType = MemType(i) OrElse SongType = "全タイプ" Then Bonus += 0.3
            If CoopModeBox.Checked Then
                Dim SklType As String = Row.Cells(MemberSklType.Name).Value & ""
                If Row.Cells(MemberSklTgt.Name).Value & "" = "特技発動率" AndAlso (SklType = MemType(i) OrElse SklType = "全タイプ" OrElse (SklType = "トリコロール" AndAlso Tricolor)) Then
                    Bonus += Val(Row.Cells(MemberSklEff.Name).Value & "") / 100
                End If
            Else
                For Each Leader As Label() In {New Label() {CenterTypeLabel, CenterTargetLabel, CenterEffectLabel}, New Label() {GuestTypeLabel, GuestTargetLabel, GuestEffectLabel}}
                    If Leader(1).Text = "特技発動率" AndAlso (Leader(0).Text = MemType(i) OrElse Leader(0).Text = "全タイプ" OrElse (Leader(0).Text = "トリコロール" AndAlso Tricolor)) Then
                        Bonus += Val(Leader(2).Text) / 100
                    End If
                Next
            End If
            Dim RateBase As Double
            Select Case Row.Cells(MemberAblRate.Name).Value & ""
                Case "超高確率" : RateBase = 0.45
                Case "高確率" : RateBase = 0.4
                Case "中確率" : RateBase = 0.35
                Case "低確率" : RateBase = 0.3
                Case "超低確率" : RateBase = 0.25
            End Select
            Rate(i) = Math.Min(1, RateBase * (1 + 0.0555 * (Lv - 1)) * Bonus)

            Dim DurBase As Integer
            Select Case Row.Cells(MemberAblDur.Name).Value & ""
                Case "かなりの間" : DurBase = 6
                Case "しばらくの間" : DurBase = 5
                Case "少しの間" : DurBase = 4
                Case "わずかな間" : DurBase = 3
                Case "一瞬の間" : DurBase = 2
            End Select
            Dur(i) = DurBase + Int(DurBase * 5.55) / 100 * (Lv - 1)

            ' Score and combo bonuses in percent, life healed per note and life spent per firing.
            Select Case Target(i)
                Case "スコアアップ", "コンセントレーション"
                    ScoreEff(i) = Eff
                Case "オーバーロード"
                    ScoreEff(i) = Eff
                    Cost(i) = Backup
                Case "コンボボーナス"
                    ComboEff(i) = Eff
                Case "オールラウンド"
                    ComboEff(i) = Eff
                    Heal(i) = Backup
                Case "ライフ回復"
                    Heal(i) = Eff
                Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                    If Target(i) = SingleType & "フォーカス" Then
                        ScoreEff(i) = Eff
                        ComboEff(i) = Backup
                    End If
            End Select
        Next

        '   ランク別の倍率（FullComboScoreCalc と同じ帯）
        Dim FesModValue() As Decimal = {0, 0.05D, 0.1D, 0.25D, 0.5D, 0.7D, 0.8D, 0.9D}
        Dim RankRateValue() As Decimal = {1, 1.1D, 1.2D, 1.3D, 1.4D, 1.5D, 1.7D, 2}
        Dim BandStart(7) As Integer
        For b = 1 To 7
            BandStart(b) = Math.Floor(Notes * FesModValue(b))
        Next

        Dim MissNote As Integer = If(OneMissCheckBox.Checked, CInt(NumericUpDown14.Value), 0)
        Dim LifeStart As Double = Val(AppealLifeLabel.Text)
        Dim Fired(4, CInt(FinalNote) + 1) As Boolean
        Dim Scores(PlayCount - 1) As Decimal
        Dim LifeLine(PlayCount - 1, 140) As Double
        Dim Rnd As New Random()
        Dim MaxScore As Decimal

        ' Play -1 fires every skill and gives the maximum; plays 0 and up fire at random.
        For Play = -1 To PlayCount - 1
            For i = 0 To 4
                For k = 1 To Fired.GetUpperBound(1)
                    Fired(i, k) = Rate(i) > 0 AndAlso Interval(i) > 0 AndAlso k * Interval(i) <= FinalNote - 3 AndAlso (Play = -1 OrElse Rnd.NextDouble() < Rate(i))
                Next
            Next

            Dim Total As Decimal = 0
            Dim Combo As Integer = 0
            Dim Life As Double = LifeStart
            Dim Second As Integer = 0
            For n = 0 To NoteTime.Length - 1
                ' The strongest active score and combo skills count; an active boost raises them by 20%.
                Dim ScoreUp, ComboUp, HealUp, Boost As Double
                ScoreUp = 0 : ComboUp = 0 : HealUp = 0 : Boost = 1
                Dim Guard As Boolean = False
                For i = 0 To 4
                    If Interval(i) = 0 Then Continue For
                    Dim k As Integer = Math.Floor(NoteTime(n) / Interval(i))
                    Dim Active As Boolean = False
                    Do While k >= 1 AndAlso k * Interval(i) + Dur(i) > NoteTime(n)
                        If k <= Fired.GetUpperBound(1) AndAlso Fired(i, k) Then Active = True
                        k -= 1
                    Loop
                    If Not Active Then Continue For
                    ScoreUp = Math.Max(ScoreUp, ScoreEff(i))
                    ComboUp = Math.Max(ComboUp, ComboEff(i))
                    HealUp = Math.Max(HealUp, Heal(i))
                    If Target(i) = "スキルブースト" Then Boost = 1.2
                    If Target(i) = "ダメージガード" Then Guard = True
                Next

                Do While Second <= 140 AndAlso Second <= NoteTime(n)
                    If Play >= 0 Then LifeLine(Play, Second) = Life
                    Second += 1
                Loop

                If n + 1 = MissNote Then
                    ' The missed note scores nothing, breaks the combo and costs life unless guarded.
                    Combo = 0
                    If Not Guard Then Life = Math.Max(0, Life - 10)
                    Continue For
                End If
                Combo += 1
                Dim Band As Integer = 0
                For b = 1 To 7
                    If Combo >= BandStart(b) Then Band = b
                Next
                Total += Math.Round(BaseScore * CDec(1 + ScoreUp * Boost / 100) * (RankRateValue(Band) * CDec(1 + ComboUp * Boost / 100)))
                Life = Math.Min(LifeStart * 2, Life + HealUp * Boost)
            Next
            ' Overload spends its life when it fires, so the chart shows the net life at the end.
            For i = 0 To 4
                For k = 1 To Fired.GetUpperBound(1)
                    If Fired(i, k) Then Life = Math.Max(0, Life - Cost(i))
                Next
            Next
            Do While Second <= 140
                If Play >= 0 Then LifeLine(Play, Second) = Life
                Second += 1
            Loop

            If Play = -1 Then
                MaxScore = Total
            Else
                Scores(Play) = Total
            End If
        Next

        AverageScoreLabel.Text = Math.Round(Scores.Average())
        MaxScoreLabel.Text = MaxScore

        ' The five levels are 75% to 95% of the maximum.
        For l = 0 To 4
            Dim Level As Decimal = Math.Floor(MaxScore * (0.75D + 0.05D * l))
            ChanceCaption(l).Text = Level.ToString("#,0") & "以上"
            Chance(l).Text = (Scores.Count(Function(s) s >= Level) / PlayCount * 100).ToString("0.00") & "%"
        Next

        '   ライフ推移：緑は平均、赤は 5% と 95% の線
        DrawLifeLine()
        If LifeStart <= 0 Then Exit Sub
        Dim Scale As Decimal = Math.Max(1, ScaleNumericUpDown.Value)
        Dim g As Graphics = Graphics.FromImage(AblLifePictureBox.Image)
        Dim Last(2) As PointF
        For s = 0 To 140
            Dim Lives(PlayCount - 1) As Double
            For Play = 0 To PlayCount - 1
                Lives(Play) = LifeLine(Play, s)
            Next
            Array.Sort(Lives)
            Dim X As Single = CSng(s * Scale)
            Dim Points() As PointF = Array.ConvertAll({Lives.Average(), Lives(PlayCount \ 20), Lives(PlayCount - 1 - PlayCount \ 20)},
                Function(v) New PointF(X, CSng(120 - v / (LifeStart * 2) * 120)))
            If s > 0 Then
                g.DrawLine(Pens.Green, Last(0), Points(0))
                g.DrawLine(Pens.Red, Last(1), Points(1))
                g.DrawLine(Pens.Red, Last(2), Points(2))
            End If
            Last = Points
        Next
        g.Dispose()
        AblLifePictureBox.Refresh()
    End Sub

    ' The filters of the skill-combination search: a change of check runs AblSel again.
    Private Sub ItemCheckCheck3(sender As Object, e As EventArgs)
        AblSel()
    End Sub

    Private Sub ItemCheckCheck4(sender As Object, e As EventArgs)
        AblSel()
    End Sub

    Private Sub ItemCheckCheck5(sender As Object, e As EventArgs)
        AblSel()
    End Sub

    Private Sub ItemCheckCheck6(sender As Object, e As EventArgs)
        AblSel()
    End Sub

    ' CheckBox5 limits AblSel to owned cards.
    Private Sub CoopModeInvert(sender As Object, e As EventArgs)
        AblSel()
    End Sub

    Private ShownRaised As Boolean

    ''' <summary>
    ''' .NET raises Shown once; Mono raises it again each time the form becomes visible, and
    ''' Form1_Shown makes the form visible itself.
    ''' </summary>
    Protected Overrides Sub OnShown(e As EventArgs)
        If ShownRaised Then Exit Sub
        ShownRaised = True
        MyBase.OnShown(e)
    End Sub

    ''' <summary>
    ''' Stores the press point that the MouseMove handlers start a drag from.
    ''' </summary>
    Private Sub IdolDataGridView_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) _
    Handles IdolDataGridView.MouseDown, MemberDataGridView.MouseDown
        'ドラッグ開始位置を記録
        If e.Button = MouseButtons.Left Then mouseDownPoint = e.Location
    End Sub

    ''' <summary>
    ''' Mono never raises CellContextMenuStripNeeded, so a right click on a row prepares the
    ''' potential submenus here. On .NET they are prepared twice, with the same result.
    ''' </summary>
    Private Sub IdolDataGridView_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles IdolDataGridView.CellMouseDown
        If e.Button = MouseButtons.Right AndAlso e.RowIndex >= 0 Then
            IdolDataGridView_CellContextMenuStripNeeded(sender, New DataGridViewCellContextMenuStripNeededEventArgs(e.ColumnIndex, e.RowIndex))
        End If
    End Sub

End Class
