' Builds a six-idol unit (a center, four members and a guest) when the start button is clicked, by
' running DataTable.Select filters over IdolDBDataSet.IdolList and scoring the combinations. It
' first counts SSR and SR rows per type and skill target, then relaxes its filters step by step
' until the center, guest and member pools are of usable size. For each center and guest pair it
' fills four member slots greedily, replacing the weakest slot whenever a candidate scores higher.
' The best units are ranked, optionally re-rated with UnitEVA, listed in AutoFormationDataGridView
' and loaded into MemberDataGridView. An optional second stage then tries the next four units
' through EasyEvaSys.
Imports System.Data.OleDb
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The whole run sits inside one Try whose Finally block re-enables the controls, so every
    ''' early Exit Sub after a failed candidate search still leaves the form usable. Results are
    ''' written to AutoFormationDataGridView rows 0 to 19, and indexing those rows throws if the
    ''' grid has fewer than twenty. The chosen unit is loaded into MemberDataGridView rows 0 to 5:
    ''' row 0 is the center, rows 1 to 4 are the members and row 5 is the guest.
    ''' </summary>
    Private Sub AutoFormationV1_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoFormationStartButton.Click

        ' Row index into the count arrays below: 0 is Cute, 1 is Cool, 2 is Passion and 3 is the
        ' all-types total. It is declared outside the Try and starts at 0, so a music type that
        ' matches none of the Select Case labels further down is treated as Cute.
        Dim MusicTypeNum As Integer

        Try
            ' Times the first stage. Its elapsed value is copied into TimeSpanNum4 before the
            ' Reset, and the second stage adds its own elapsed time to that copy, so TestTimeLabel
            ' shows the combined time.
            Dim sw As New Stopwatch

            sw.Start()

            ' These controls stay disabled for the whole run because Application.DoEvents is
            ' called for every center and guest pair. Without this the user could edit the grids
            ' or the options that the loop is reading while it runs.
            CenterGroup.Enabled = False
            EventGroup.Enabled = False
            MusicGroup.Enabled = False
            RoomGroup.Enabled = False
            AppealBox.Enabled = False
            SimpleScoreBox.Enabled = False
            DetailScoreBox.Enabled = False
            MemberTab.Enabled = False
            IdolListTab.Enabled = False
            VersionLabel.Enabled = False
            SetAblLvButton.Enabled = False
            SetPotentialButton.Enabled = False
            CaptureButton.Enabled = False
            CopyButton.Enabled = False
            ' Each SuspendRedraw here is matched by a ResumeRedraw in the Finally block. Any
            ' control added to this list needs a matching resume there.
            SuspendRedraw(CenterGroup)
            SuspendRedraw(IdolDataGridView)
            IdolDataGridView.Enabled = False

            ' The option flags are plain Integers set to 0 or 1 from the check boxes below.
            ' GuestFlg is never set to 1 in this method, so the member filter in the greedy loop
            ' depends on IdolNum alone.
            Dim GuestFlg As Integer = 0
            ' This flag is the inverse of its check box: it is 1 when the guest check box is clear
            ' and 0 when it is checked. With 0 the guest's support value is not added to any
            ' total, and the inner guest loop stops after its first pass for each center.
            Dim GuestSupFlg As Integer = 1 'ゲストのタイプ効果によってサポートしたか否か
            Dim HealFlg As Integer = 0
            Dim CenterFixFlg As Integer = 0
            Dim SetAblLvMax As Integer = 0
            Dim GuestHoldFlg As Integer = 0
            Dim MaxOverLoad As Integer = 0
            Dim GuardFlg As Integer = 0
            ' SetPtType is 2 by default and 1 when the potential box is checked. It is passed
            ' unchanged to every AppealCalcFlow and AppealCalc call in this method.
            Dim SetPtType As Integer = 2
            Dim IgnoreCoFlg As Integer = 0

            If AutoFormationGuestCheckBox.Checked = True Then GuestSupFlg = 0
            If AutoFormationHealCheckBox.Checked = True Then HealFlg = 1
            If AutoFormationCenterCheckBox.Checked = True Then CenterFixFlg = 1
            If AutoFormationSkillLvMaxBox.Checked = True Then SetAblLvMax = 1
            If AutoFormationGuestHoldCheckBox.Checked = True Then GuestHoldFlg = 1
            ' MaxOverLoad becomes 1 only when the overload limit is zero. Overload skills are then
            ' left out of SearchAblFix and removed from the center filters. A positive limit
            ' instead caps OverLoadCount while the slots are being chosen.
            If AutoFormationMaxOverloadUpDown.Value = 0 Then MaxOverLoad = 1
            If AutoFormationGuardCheckBox.Checked = True Then GuardFlg = 1
            If AutoFormationPotentialSetBox.Checked = True Then SetPtType = 1
            If AutoFormationIgnoreConceCheckBox.Checked = True Then IgnoreCoFlg = 1

            ' Both names are read before the loop below blanks the grid rows. Row 5 is cleared on
            ' every run, so this copy is the only source for the held-guest lookup later on.
            Dim CenterFix As String = MemberDataGridView.Rows(0).Cells(MemberSearchName.Name).Value
            Dim GuestFix As String = MemberDataGridView.Rows(5).Cells(MemberSearchName.Name).Value

            Dim iii As Integer
            ' Starting at CenterFixFlg keeps row 0, the center, when the center is fixed; for
            ' example, CenterFixFlg 1 clears rows 1 to 5 only. The inner loop starts at column 1,
            ' so column 0 is not cleared.
            For iii = CenterFixFlg To 5
                Dim jjj As Integer
                For jjj = 1 To MemberDataGridView.Columns.Count - 1
                    MemberDataGridView.Rows(iii).Cells(jjj).Value = ""
                Next
            Next

            ' The center labels are kept when the center is fixed, because row 0 still holds that
            ' idol.
            If CenterFixFlg = 0 Then
                CenterTypeLabel.Text = ""
                CenterTargetLabel.Text = ""
                CenterEffectLabel.Text = ""
            End If

            'アピール対象スキル計算系
            GuestTypeLabel.Text = ""
            GuestTargetLabel.Text = ""
            GuestEffectLabel.Text = ""
            ' Called once the grid has been cleared and before any Select on IdolList runs. The
            ' same call with the same arguments follows each time members are loaded into the grid
            ' later on.
            AppealCalcFlow({1, 1, 1, 1, 1, 1, 1, 1}, SetPtType)

            Dim MusicType As String = MusicTypeBox.Text
            ' A non-empty event groove takes precedence over the music type for every type
            ' decision that follows.
            If EventGrooveBox.Text <> "" Then MusicType = EventGrooveBox.Text

            Dim n As Integer
            Dim nnn As Integer

            ' The counters are indexed by (type, skill target). The first index runs 0 to 2 for
            ' Cute, Cool and Passion, with 3 for the sum over types. The second index runs 0 to 3
            ' for all-appeal, vocal, dance and visual, with 4 for the sum over targets. NumSubSSR
            ' holds SSR plus SR. For example, Cute SSRs with 2 vocal and 1 dance give
            ' NumAllSSR(0,1)=2, NumAllSSR(0,2)=1 and NumAllSSR(0,4)=3.
            Dim NumAllSSR(3, 4) As Integer
            Dim NumAllSR(3, 4) As Integer
            Dim NumSubSSR(3, 4) As Integer
            Dim NumAllSSRTotal(3) As Integer
            Dim NumAllSRTotal(3) As Integer
            Dim NumAllSRSSRTotal(3) As Integer

            ' Each value is wrapped in single quotes so it can be concatenated straight into a
            ' DataTable filter expression. The counting loops below index only entries 0 to 2.
            Dim StrIdolType() As String = {"'" & "キュート" & "'", "'" & "クール" & "'", "'" & "パッション" & "'", "'" & "Cuプリンセス" & "'", "'" & "Coプリンセス" & "'", "'" & "Paプリンセス" & "'"}
            Dim StrSkillType() As String = {"'" & "全アピール" & "'", "'" & "ボーカル" & "'", "'" & "ダンス" & "'", "'" & "ビジュアル" & "'"}

            For nnn = 0 To 2
                For n = 0 To 3
                    ' Only rows with IdolNum of at least 1 are counted, and the same condition
                    ' appears in nearly every filter in this method. Rows whose SklTgt is none of
                    ' the four targets are not counted in any cell.
                    Dim QuerySSR As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = " & StrIdolType(nnn) & " AND SklTgt = " & StrSkillType(n)
                    NumAllSSR(nnn, n) = Me.IdolDBDataSet.IdolList.Select(QuerySSR).Length
                    NumAllSSRTotal(nnn) = NumAllSSRTotal(nnn) + NumAllSSR(nnn, n)
                    Dim QuerySR As String = "Rarity = 'SR' AND IdolNum >= '1' AND IdolType = " & StrIdolType(nnn) & " AND SklTgt = " & StrSkillType(n)
                    NumAllSR(nnn, n) = Me.IdolDBDataSet.IdolList.Select(QuerySR).Length
                    NumAllSRTotal(nnn) = NumAllSRTotal(nnn) + NumAllSR(nnn, n)
                    NumSubSSR(nnn, n) = NumAllSSR(nnn, n) + NumAllSR(nnn, n)
                    ' This value is reassigned on every inner pass, so once n reaches 3 it holds
                    ' the full SSR plus SR total for type nnn.
                    NumAllSRSSRTotal(nnn) = NumAllSSRTotal(nnn) + NumAllSRTotal(nnn)
                    ' Row 3 and column 4 collect running sums as each (type, target) cell is
                    ' filled. As a result, cell (3,4) ends as the grand total over the three types
                    ' and four targets.
                    NumAllSSR(3, n) = NumAllSSR(3, n) + NumAllSSR(nnn, n)
                    NumAllSR(3, n) = NumAllSR(3, n) + NumAllSR(nnn, n)
                    NumSubSSR(3, n) = NumSubSSR(3, n) + NumSubSSR(nnn, n)
                    NumAllSSR(nnn, 4) = NumAllSSR(nnn, 4) + NumAllSSR(nnn, n)
                    NumAllSR(nnn, 4) = NumAllSR(nnn, 4) + NumAllSR(nnn, n)
                    NumSubSSR(nnn, 4) = NumSubSSR(nnn, 4) + NumSubSSR(nnn, n)
                    NumAllSSR(3, 4) = NumAllSSR(3, 4) + NumAllSSR(nnn, n)
                    NumAllSR(3, 4) = NumAllSR(3, 4) + NumAllSR(nnn, n)
                    NumSubSSR(3, 4) = NumSubSSR(3, 4) + NumSubSSR(nnn, n)
                Next

                ' The per-type totals are added into index 3 only after the inner loop, when they
                ' are complete.
                NumAllSSRTotal(3) = NumAllSSRTotal(3) + NumAllSSRTotal(nnn)
                NumAllSRTotal(3) = NumAllSRTotal(3) + NumAllSRTotal(nnn)
                NumAllSRSSRTotal(3) = NumAllSRSSRTotal(3) + NumAllSRSSRTotal(nnn)
            Next

            ' NumAllSRSSRTotal(3) counts SR and SSR rows that have one of the four skill targets.
            ' When it is zero and no center is fixed there is nothing to build on. Exit Sub still
            ' runs the Finally block, so the controls are re-enabled.
            If NumAllSRSSRTotal(3) <= 0 And CenterFixFlg = 0 Then '対象のセンター候補がいない場合はメッセージを表示し、処理を終了。
                MessageBox.Show("センター候補がいないため編成できませんでした。" & System.Environment.NewLine & "(SR以上かつセンター効果がアピール値アップのアイドルが所属している必要があります。" & System.Environment.NewLine & "センター固定機能を利用すろと、それ以外のアイドルをセンターに指定できます。)", "編成エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Dim ScFix As String = "((SklType = 'Cuプリンセス' OR SklType = 'Coプリンセス' OR SklType = 'Paプリンセス') OR SklTgt = 'ボーカル' OR SklTgt = 'ダンス' OR SklTgt = 'ビジュアル')"
            ' This center filter is used by the candidate ladder below. It is redefined with a
            ' narrower princess rule before the guest pool is queried.
            Dim SearchScFix As String = "(SklTgt = '全アピール' OR SklTgt = 'ボーカル' OR SklTgt = 'ダンス' OR SklTgt = 'ビジュアル')"

            ' The ability filter opens a parenthesis that is closed only after the optional terms
            ' have been appended, so any new OR term must be added before the closing step. For
            ' example, heal on, guard off, a limit above zero and concentration allowed give the
            ' seven base terms plus life recovery, overload and concentration.
            Dim SearchAblFix As String = "(AblTgt = 'スコアアップ' OR AblTgt = 'コンボボーナス' OR AblTgt = 'オールラウンド' OR AblTgt = 'キュートフォーカス' OR AblTgt = 'クールフォーカス' OR AblTgt = 'パッションフォーカス' OR AblTgt = 'スキルブースト'"

            If HealFlg = 1 Then
                SearchAblFix = SearchAblFix & " OR AblTgt = 'ライフ回復'"
            End If
            If GuardFlg = 1 Then
                SearchAblFix = SearchAblFix & " OR AblTgt = 'ダメージガード'"
            End If

            If MaxOverLoad = 0 Then
                SearchAblFix = SearchAblFix & " OR AblTgt = 'オーバーロード'"
            End If
            If IgnoreCoFlg = 0 Then
                SearchAblFix = SearchAblFix & " OR AblTgt = 'コンセントレーション'"
            End If

            SearchAblFix = SearchAblFix & ")"
            ' Ladder level for the center query. Level 0 keeps the strict SSR filter, and each
            ' higher level drops one restriction: SR allowed, then the ability filter, then the
            ' type, then the skill target. The If blocks below run in order and each may raise the
            ' level set by the one before, so a single run can fall through several levels.
            Dim AppealDevFlg As Integer = 0 'アピール差をつけて編成をやめたいときに1にする

            Dim query As String = "IdolNum >= '1' AND Rarity = 'SSR' AND " & SearchScFix & " AND " & SearchAblFix

            ' For all types, seven or fewer SSRs with a listed target send the run straight to
            ' level 1. The Else branch rebuilds the same query the declaration already holds.
            If MusicType = "全タイプ" Then
                MusicTypeNum = 3
                'SSRが6人以下しかいない場合はアピール差をつけて編成をやめる
                If NumAllSSR(3, 4) <= 6 Then
                    AppealDevFlg = 1
                Else
                    query = "IdolNum >= '1' AND Rarity = 'SSR' AND " & SearchScFix & " AND " & SearchAblFix
                End If
            Else
                Select Case MusicType
                    Case "キュート" : MusicTypeNum = 0
                    Case "クール" : MusicTypeNum = 1
                    Case "パッション" : MusicTypeNum = 2
                End Select
                ' For a single type, the run starts at level 1 when there are two or fewer SSRs of
                ' that type, or ten or fewer SSR plus SR. For example, 4 Cute SSRs but only 9 Cute
                ' SSR plus SR give level 1.
                If NumAllSSR(MusicTypeNum, 4) <= 2 OrElse NumSubSSR(MusicTypeNum, 4) <= 10 Then
                    AppealDevFlg = 1
                Else
                    query = "IdolNum >= '1' AND Rarity = 'SSR' AND IdolType = " & StrIdolType(MusicTypeNum) & " AND " & SearchScFix & " AND " & SearchAblFix
                End If
            End If

            If AppealDevFlg = 0 Then
                ' This is a probe only: the strict query must return more than three rows for the
                ' run to stay at level 0.
                Dim QueryIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(query)
                If QueryIdol.Length <= 3 Then '編成条件に当てはまるアイドルが3人以下の場合はアピール差をつけて編成をやめる
                    AppealDevFlg = 1
                End If
            End If

            If GuestHoldFlg = 1 OrElse GuestSupFlg = 0 Then 'ゲスト固定か、サポートしないときは全てのSSRの中から候補を探し、アピール差をつけて編成をやめる
                AppealDevFlg = 1
            End If

            If AppealDevFlg = 1 Then
                If MusicTypeNum = 3 Then 'キュート、クール、パッションアイドルのSSRとSRを残りに追加して候補を探す
                    ' Level 1 admits SR rows. With seven or fewer matches for all types, or five
                    ' or fewer for one type, the run moves to level 2.
                    query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR Rarity = 'SR') AND " & SearchScFix & " AND " & SearchAblFix
                    Dim QueryIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(query)
                    If QueryIdol.Length <= 7 Then '編成条件に当てはまるアイドルが7人以下の場合はアピール不足列を無視する
                        AppealDevFlg = 2
                    End If
                Else 'MusicTypeのSSR、SRを残りに追加して候補を探す（タイプ効果を自分しかサポートしないヤツ）
                    ' In the single-type branch, SR rows must also match the music type.
                    query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR Rarity = 'SR') AND IdolType = " & StrIdolType(MusicTypeNum) & "AND " & SearchScFix & " AND " & SearchAblFix
                    Dim QueryIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(query)
                    If QueryIdol.Length <= 5 Then 'MusicTypeの候補が5人以下の場合はアピール不足列を無視する
                        AppealDevFlg = 2
                    End If
                End If
            End If

            If AppealDevFlg = 2 Then 'アピール低下列を無視
                If MusicTypeNum = 3 Then 'キュート、クール、パッションアイドルのSSRとSRを残りに追加して候補を探す
                    ' At level 2 the all-types branch drops SearchAblFix. The single-type branch
                    ' keeps SearchAblFix and allows SR only of the music type. Ten or fewer
                    ' matches (all types) or five or fewer (one type) move the run to level 3.
                    query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR Rarity = 'SR') AND " & SearchScFix
                    Dim QueryIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(query)
                    If QueryIdol.Length <= 10 Then '編成条件に当てはまるアイドルが10人以下の場合は検索を終了
                        AppealDevFlg = 3
                    End If
                Else 'MusicTypeのSSR、SRを残りに追加して候補を探す（タイプ効果を自分しかサポートしないヤツ）
                    query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR (Rarity = 'SR' AND IdolType = " & StrIdolType(MusicTypeNum) & ")) AND " & SearchScFix & " AND " & SearchAblFix
                    Dim QueryIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(query)
                    If QueryIdol.Length <= 5 Then 'MusicTypeの候補が5人以下の場合はスキル効果条件を無視する
                        AppealDevFlg = 3
                    End If
                End If
            End If

            If AppealDevFlg = 3 Then 'スキル効果条件を無視
                ' Level 3 forces the all-types index and drops the ability filter. SSRs pass
                ' whatever their skill target is, while SRs need one of the four targets. Five or
                ' fewer rows move the run to level 4.
                MusicTypeNum = 3 'キュート、クール、パッションアイドルのSSRとSRを残りに追加して候補を探す
                query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR (Rarity = 'SR' AND " & SearchScFix & "))"
                Dim QueryIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(query)
                If QueryIdol.Length <= 5 Then 'SSRとスキル効果のあるSRの候補が5人以下の場合はSR条件を無視する
                    AppealDevFlg = 4
                End If
            End If

            If AppealDevFlg = 4 Then 'SR条件を無視
                MusicTypeNum = 3 'キュート、クール、パッションアイドルのSSRとSRを残りに追加して候補を探す
                ' Level 4 keeps only the IdolNum and rarity conditions.
                query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR Rarity = 'SR')"
                Dim QueryIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(query)
            End If

            Dim StrRate As Integer
            Dim AppealDevStr As String

            If AppealDevFlg >= 1 Then
                ' From level 1 upward, the SR part of the query is capped by a RevtotalApl
                ' threshold. The threshold rises 100 at a time from 10100 until the pool shrinks
                ' to 20 rows or fewer, or the threshold reaches 40000. SSR rows are never subject
                ' to the threshold.
                StrRate = 10000
                Do
                    StrRate = StrRate + 100
                    AppealDevStr = "'" & StrRate & "'"
                    ' Each level's threshold query is its probe query from above, with the SR
                    ' clause also required to reach the threshold.
                    Select Case AppealDevFlg
                        Case 1
                            If MusicTypeNum = 3 Then
                                query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR (Rarity = 'SR' AND RevtotalApl >=" & AppealDevStr & ")) AND " & SearchScFix & " AND " & SearchAblFix
                            Else
                                query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR (Rarity = 'SR' AND RevtotalApl >=" & AppealDevStr & ")) AND IdolType = " & StrIdolType(MusicTypeNum) & "AND " & SearchScFix & " AND " & SearchAblFix
                            End If
                        Case 2
                            If MusicTypeNum = 3 Then
                                query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR (Rarity = 'SR' AND RevtotalApl >=" & AppealDevStr & ")) AND " & SearchScFix
                            Else
                                query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR (Rarity = 'SR' AND IdolType = " & StrIdolType(MusicTypeNum) & " AND RevtotalApl >=" & AppealDevStr & ")) AND " & SearchScFix & " AND " & SearchAblFix
                            End If
                        Case 3
                            query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR (Rarity = 'SR' AND " & SearchScFix & " AND RevtotalApl >=" & AppealDevStr & "))"
                        Case 4
                            query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR (Rarity = 'SR' AND RevtotalApl >=" & AppealDevStr & "))"
                    End Select
                    Dim QueryIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(query)
                    ' The loop stops at the first threshold that leaves at most 20 rows, or at
                    ' 40000 whatever the count.
                    If QueryIdol.Length <= 20 OrElse StrRate >= 40000 Then
                        Exit Do
                    End If
                Loop
                ' Steps back one increment to the last threshold that still left more than 20
                ' rows. For example, 23 rows at 12200 and 20 rows at 12300 end the loop at 12300,
                ' and the query is rebuilt with 12200. If the very first pass already gives 20 or
                ' fewer, the rebuilt threshold is 10000.
                StrRate = StrRate - 100
                AppealDevStr = "'" & StrRate & "'"
                ' This Select Case must stay identical to the one inside the loop; only the
                ' threshold value differs.
                Select Case AppealDevFlg
                    Case 1
                        If MusicTypeNum = 3 Then
                            query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR (Rarity = 'SR' AND RevtotalApl >=" & AppealDevStr & ")) AND " & SearchScFix & " AND " & SearchAblFix
                        Else
                            query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR (Rarity = 'SR' AND RevtotalApl >=" & AppealDevStr & ")) AND IdolType = " & StrIdolType(MusicTypeNum) & "AND " & SearchScFix & " AND " & SearchAblFix
                        End If
                    Case 2
                        If MusicTypeNum = 3 Then
                            query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR (Rarity = 'SR' AND RevtotalApl >=" & AppealDevStr & ")) AND " & SearchScFix
                        Else
                            query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR (Rarity = 'SR' AND IdolType = " & StrIdolType(MusicTypeNum) & " AND RevtotalApl >=" & AppealDevStr & ")) AND " & SearchScFix & " AND " & SearchAblFix
                        End If
                    Case 3
                        query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR (Rarity = 'SR' AND " & SearchScFix & " AND RevtotalApl >=" & AppealDevStr & "))"
                    Case 4
                        query = "IdolNum >= '1' " & " AND (Rarity = 'SSR' OR (Rarity = 'SR' AND RevtotalApl >=" & AppealDevStr & "))"
                End Select
            End If

            'オーバーロードやコンセントレーション排除処理
            If IgnoreCoFlg = 1 Then
                ' Every branch wraps the current query in parentheses and ORs in rows whose
                ' SklType is all-types or tricolor, so those centers are considered even when the
                ' ladder left them out. Overload, concentration or both are stripped from both
                ' parts, as the two flags require. With more than six SSRs in total the extra rows
                ' must be SSR; otherwise any rarity is accepted.
                If MaxOverLoad = 1 Then
                    If NumAllSSRTotal(3) > 6 Then
                        query = "(" & query & " AND AblTgt <> 'オーバーロード' AND AblTgt <> 'コンセントレーション') OR (IdolNum >= '1' AND Rarity = 'SSR' AND (SklType = '全タイプ' OR SklType = 'トリコロール') AND AblTgt <> 'オーバーロード' AND AblTgt <> 'コンセントレーション')"
                    Else
                        query = "(" & query & " AND AblTgt <> 'オーバーロード' AND AblTgt <> 'コンセントレーション') OR (IdolNum >= '1' AND (SklType = '全タイプ' OR SklType = 'トリコロール') AND AblTgt <> 'オーバーロード' AND AblTgt <> 'コンセントレーション')"
                    End If
                Else
                    If NumAllSSRTotal(3) > 6 Then
                        query = "(" & query & " AND AblTgt <> 'コンセントレーション') OR (IdolNum >= '1' AND Rarity = 'SSR' AND (SklType = '全タイプ' OR SklType = 'トリコロール') AND AblTgt <> 'コンセントレーション')"
                    Else
                        query = "(" & query & " AND AblTgt <> 'コンセントレーション') OR (IdolNum >= '1' AND (SklType = '全タイプ' OR SklType = 'トリコロール') AND AblTgt <> 'コンセントレーション')"
                    End If
                End If
            Else
                If MaxOverLoad = 1 Then
                    If NumAllSSRTotal(3) > 6 Then
                        query = "(" & query & " AND AblTgt <> 'オーバーロード') OR (IdolNum >= '1' AND Rarity = 'SSR' AND (SklType = '全タイプ' OR SklType = 'トリコロール') AND AblTgt <> 'オーバーロード')"
                    Else
                        query = "(" & query & " AND AblTgt <> 'オーバーロード') OR (IdolNum >= '1' AND (SklType = '全タイプ' OR SklType = 'トリコロール') AND AblTgt <> 'オーバーロード')"
                    End If
                Else
                    If NumAllSSRTotal(3) > 6 Then
                        query = "(" & query & ") OR (IdolNum >= '1' AND Rarity = 'SSR' AND (SklType = '全タイプ' OR SklType = 'トリコロール'))"
                    Else
                        query = "(" & query & ") OR (IdolNum >= '1' AND (SklType = '全タイプ' OR SklType = 'トリコロール'))"
                    End If
                End If
            End If

            ' ForIdol is the center candidate list and GeusIdol is the guest candidate list. Their
            ' product sets the number of pairs the main loop visits.
            Dim ForIdol As IdolDBDataSet.IdolListRow()
            Dim GeusIdol As IdolDBDataSet.IdolListRow()

            ' This is the ladder result. The princess switch and the fixed-center branch below may
            ' replace it.
            ForIdol = Me.IdolDBDataSet.IdolList.Select(query)

            ' FixSc is set to 1 when ForIdol is replaced by princess SSRs. This later narrows the
            ' guest query to princesses as well.
            Dim FixSc As Integer = 0

            ' The princess switch is tried only when the guest contributes and neither the center
            ' nor the guest is fixed.
            If GuestSupFlg = 1 AndAlso CenterFixFlg = 0 AndAlso GuestHoldFlg = 0 Then
                Select Case MusicType
                    Case "キュート"
                        Dim CuTaipuFix As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'キュート' AND SklType = 'Cuプリンセス' AND " & SearchAblFix
                        Dim CuAtaQueryIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(CuTaipuFix)
                        ' The switch needs at least eight Cute SSRs that pass the ability filter.
                        ' It then happens if a Cute SSR with skill boost exists, or if no SSR of
                        ' any type has skill boost. Count on these arrays is the LINQ extension
                        ' and equals Length.
                        If CuAtaQueryIdol.Count >= 1 Then '残り候補の中にCuプリンセスが存在する場合
                            Dim QueryIdol As String = "IdolNum >= '1' AND Rarity = 'SSR' AND  IdolType = 'キュート' AND " & SearchAblFix
                            Dim QueryIdolRow As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdol)
                            If QueryIdolRow.Count >= 8 Then 'キュートアイドルが8人以上いる場合は、スキルブーストアイドルが存在するか判定。
                                Dim QueryIdolSk As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'キュート' AND AblTgt = 'スキルブースト' AND " & SearchAblFix
                                Dim QueryIdolSkRow As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdolSk)
                                If QueryIdolSkRow.Count >= 1 Then 'いる場合は、強制的にCuプリンセスにスイッチ
                                    Dim CuTaipuFixSw As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'キュート' AND SklType = 'Cuプリンセス' AND " & SearchAblFix
                                    ForIdol = Me.IdolDBDataSet.IdolList.Select(CuTaipuFixSw)
                                    FixSc = 1
                                Else
                                    ' This branch is reached when there are eight or more Cute
                                    ' SSRs but none with skill boost. The switch still happens if
                                    ' no SSR of any type carries skill boost; otherwise ForIdol
                                    ' keeps the ladder result.
                                    Dim QueryIdolSk2 As String = "Rarity = 'SSR' AND IdolNum >= '1' AND AblTgt = 'スキルブースト' AND " & SearchAblFix
                                    Dim QueryIdolSkRow2 As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdolSk2)
                                    If QueryIdolSkRow2.Count = 0 Then '全体エリアにスキルブースト持ちのSSRが所属していない場合キュートプリンセスを発動
                                        Dim CuTaipuFixSw2 As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'キュート' AND SklType = 'Cuプリンセス' AND " & SearchAblFix
                                        ForIdol = Me.IdolDBDataSet.IdolList.Select(CuTaipuFixSw2)
                                        FixSc = 1
                                    End If
                                End If
                            End If
                        End If
                    ' Same rules as the Cute case, applied to Cool SSRs and the Cool princess
                    ' skill type.
                    Case "クール"
                        Dim CoTaipuFix As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'クール' AND SklType = 'Coプリンセス' AND " & SearchAblFix
                        Dim CoAtaQueryIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(CoTaipuFix)
                        If CoAtaQueryIdol.Count >= 1 Then '残り候補の中にCoプリンセスが存在する場合
                            Dim QueryIdol As String = "IdolNum >= '1' AND Rarity = 'SSR' AND  IdolType = 'クール' AND " & SearchAblFix
                            Dim QueryIdolRow As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdol)
                            If QueryIdolRow.Count >= 8 Then 'クールアイドルが8人以上いる場合は、スキルブーストアイドルが存在するか判定。
                                Dim QueryIdolSk As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'クール' AND AblTgt = 'スキルブースト' AND " & SearchAblFix
                                Dim QueryIdolSkRow As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdolSk)
                                If QueryIdolSkRow.Count >= 1 Then 'いる場合は、強制的にCoプリンセスにスイッチ
                                    Dim CoTaipuFixSw As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'クール' AND SklType = 'Coプリンセス' AND " & SearchAblFix
                                    ForIdol = Me.IdolDBDataSet.IdolList.Select(CoTaipuFixSw)
                                    FixSc = 1
                                Else
                                    Dim QueryIdolSk2 As String = "Rarity = 'SSR' AND IdolNum >= '1' AND AblTgt = 'スキルブースト' AND " & SearchAblFix
                                    Dim QueryIdolSkRow2 As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdolSk2)
                                    If QueryIdolSkRow2.Count = 0 Then '全体エリアにスキルブースト持ちのSSRが所属していない場合Coプリンセスを発動
                                        Dim CoTaipuFixSw2 As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'クール' AND SklType = 'Coプリンセス' AND " & SearchAblFix
                                        ForIdol = Me.IdolDBDataSet.IdolList.Select(CoTaipuFixSw2)
                                        FixSc = 1
                                    End If
                                End If
                            End If
                        End If
                    ' Same rules as the Cute case, applied to Passion SSRs and the Passion
                    ' princess skill type.
                    Case "パッション"
                        Dim PaTaipuFix As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'パッション' AND SklType = 'Paプリンセス' AND " & SearchAblFix
                        Dim PaAtaQueryIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(PaTaipuFix)
                        If PaAtaQueryIdol.Count >= 1 Then '残り候補の中にPaプリンセスが存在する場合
                            Dim QueryIdol As String = "IdolNum >= '1' AND Rarity = 'SSR' AND  IdolType = 'パッション' AND " & SearchAblFix
                            Dim QueryIdolRow As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdol)
                            If QueryIdolRow.Count >= 8 Then 'パッションアイドルが8人以上いる場合は、スキルブーストアイドルが存在するか判定。
                                Dim QueryIdolSk As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'パッション' AND AblTgt = 'スキルブースト' AND " & SearchAblFix
                                Dim QueryIdolSkRow As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdolSk)
                                If QueryIdolSkRow.Count >= 1 Then 'いる場合は、強制的にPaプリンセスにスイッチ
                                    Dim PaTaipuFixSw As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'パッション' AND SklType = 'Paプリンセス' AND " & SearchAblFix
                                    ForIdol = Me.IdolDBDataSet.IdolList.Select(PaTaipuFixSw)
                                    FixSc = 1
                                Else
                                    Dim QueryIdolSk2 As String = "Rarity = 'SSR' AND IdolNum >= '1' AND AblTgt = 'スキルブースト' AND " & SearchAblFix
                                    Dim QueryIdolSkRow2 As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdolSk2)
                                    If QueryIdolSkRow2.Count = 0 Then '全体エリアにスキルブースト持ちのSSRが所属していない場合Paプリンセスを発動
                                        Dim PaTaipuFixSw2 As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'パッション' AND SklType = 'Paプリンセス' AND " & SearchAblFix
                                        ForIdol = Me.IdolDBDataSet.IdolList.Select(PaTaipuFixSw2)
                                        FixSc = 1
                                    End If
                                End If
                            End If
                        End If
                    Case "全タイプ"
                        '3種のプリンセススイッチ条件に合致するSSRがいる場合、検索を行い、それに該当するアイドル数を数える
                        Dim ForPri As Integer = 0
                        ' ForPri records which types qualify as decimal digits: Cute adds 1, Cool
                        ' 10 and Passion 100, so each combination has its own value. Only the
                        ' same-type skill-boost test is applied here; there is no branch for a
                        ' pool without any skill-boost SSR.
                        Dim CuTaipuFix As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'キュート' AND SklType = 'Cuプリンセス' AND " & SearchAblFix
                        Dim CuAtaQueryIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(CuTaipuFix)
                        If CuAtaQueryIdol.Count >= 1 Then
                            Dim QueryIdol As String = "IdolNum >= '1' AND Rarity = 'SSR' AND  IdolType = 'キュート' AND " & SearchAblFix
                            Dim QueryIdolRow As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdol)
                            If QueryIdolRow.Count >= 8 Then
                                Dim QueryIdolSk As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'キュート' AND AblTgt = 'スキルブースト' AND " & SearchAblFix
                                Dim QueryIdolSkRow As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdolSk)
                                If QueryIdolSkRow.Count >= 1 Then
                                    Dim CuTaipuFixSw As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'キュート' AND SklType = 'Cuプリンセス' AND " & SearchAblFix
                                    ForPri += 1
                                End If
                            End If
                        End If
                        Dim CoTaipuFix As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'クール' AND SklType = 'Coプリンセス' AND " & SearchAblFix
                        Dim CoAtaQueryIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(CoTaipuFix)
                        If CoAtaQueryIdol.Count >= 1 Then
                            Dim QueryIdol As String = "IdolNum >= '1' AND Rarity = 'SSR' AND  IdolType = 'クール' AND " & SearchAblFix
                            Dim QueryIdolRow As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdol)
                            If QueryIdolRow.Count >= 8 Then
                                Dim QueryIdolSk As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'クール' AND AblTgt = 'スキルブースト' AND " & SearchAblFix
                                Dim QueryIdolSkRow As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdolSk)
                                If QueryIdolSkRow.Count >= 1 Then
                                    Dim CoTaipuFixSw As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'クール' AND SklType = 'Coプリンセス' AND " & SearchAblFix
                                    ForPri += 10
                                End If
                            End If
                        End If
                        Dim PaTaipuFix As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'パッション' AND SklType = 'Paプリンセス' AND " & SearchAblFix
                        Dim PaAtaQueryIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(PaTaipuFix)
                        If PaAtaQueryIdol.Count >= 1 Then
                            Dim QueryIdol As String = "IdolNum >= '1' AND Rarity = 'SSR' AND  IdolType = 'パッション' AND " & SearchAblFix
                            Dim QueryIdolRow As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdol)
                            If QueryIdolRow.Count >= 8 Then
                                Dim QueryIdolSk As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'パッション' AND AblTgt = 'スキルブースト' AND " & SearchAblFix
                                Dim QueryIdolSkRow As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(QueryIdolSk)
                                If QueryIdolSkRow.Count >= 1 Then
                                    Dim PaTaipuFixSw As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'パッション' AND SklType = 'Paプリンセス' AND " & SearchAblFix
                                    ForPri += 100
                                End If
                            End If
                        End If

                        ' For example, Cool and Passion both qualifying give 110, and the center
                        ' pool becomes Cool or Passion princess SSRs. Case 0 leaves ForIdol
                        ' unchanged. In the two- and three-type cases the type and princess
                        ' conditions are independent, so any listed type with any listed princess
                        ' kind matches.
                        Select Case ForPri
                            Case 0
                            Case 1
                                Dim CuTaipuFixSw As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'キュート' AND SklType = 'Cuプリンセス' AND " & SearchAblFix
                                ForIdol = Me.IdolDBDataSet.IdolList.Select(CuTaipuFixSw)
                                FixSc = 1
                            Case 10
                                Dim CoTaipuFixSw As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'クール' AND SklType = 'Coプリンセス' AND " & SearchAblFix
                                ForIdol = Me.IdolDBDataSet.IdolList.Select(CoTaipuFixSw)
                                FixSc = 1
                            Case 11
                                Dim CuTaipuFixSw As String = "Rarity = 'SSR' AND IdolNum >= '1' AND (IdolType = 'キュート' OR IdolType = 'クール') AND (SklType = 'Cuプリンセス' OR SklType = 'Coプリンセス') AND " & SearchAblFix
                                ForIdol = Me.IdolDBDataSet.IdolList.Select(CuTaipuFixSw)
                                FixSc = 1
                            Case 100
                                Dim PaTaipuFixSw As String = "Rarity = 'SSR' AND IdolNum >= '1' AND IdolType = 'パッション' AND SklType = 'Paプリンセス' AND " & SearchAblFix
                                ForIdol = Me.IdolDBDataSet.IdolList.Select(PaTaipuFixSw)
                                FixSc = 1
                            Case 101
                                Dim CuTaipuFixSw As String = "Rarity = 'SSR' AND IdolNum >= '1' AND (IdolType = 'キュート' OR IdolType = 'パッション') AND (SklType = 'Cuプリンセス' OR SklType = 'Paプリンセス') AND " & SearchAblFix
                                ForIdol = Me.IdolDBDataSet.IdolList.Select(CuTaipuFixSw)
                                FixSc = 1
                            Case 110
                                Dim CoTaipuFixSw As String = "Rarity = 'SSR' AND IdolNum >= '1' AND (IdolType = 'クール' OR IdolType = 'パッション') AND (SklType = 'Coプリンセス' OR SklType = 'Paプリンセス') AND " & SearchAblFix
                                ForIdol = Me.IdolDBDataSet.IdolList.Select(CoTaipuFixSw)
                                FixSc = 1
                            Case 111
                                Dim CuTaipuFixSw As String = "Rarity = 'SSR' AND IdolNum >= '1' AND (IdolType = 'キュート' OR IdolType = 'クール' OR IdolType = 'パッション') AND (SklType = 'Cuプリンセス' OR SklType = 'Coプリンセス' OR SklType = 'Paプリンセス') AND " & SearchAblFix
                                ForIdol = Me.IdolDBDataSet.IdolList.Select(CuTaipuFixSw)
                                FixSc = 1
                        End Select

                End Select
            End If

            If CenterFixFlg = 1 Then 'センター固定の場合の処理
                ' A fixed center replaces ForIdol with the single row whose SearchName equals the
                ' name read from grid row 0. Apostrophes are doubled because a quote inside a
                ' DataTable filter literal must be written twice. This lookup does not test
                ' IdolNum.
                ForIdol = Me.IdolDBDataSet.IdolList.Select("SearchName = '" & Replace(CenterFix, "'", "''") & "'")
                If ForIdol.Length <= 0 Then
                    MessageBox.Show("センター候補が見つからないため編成できませんでした。" & System.Environment.NewLine & "(センター固定時はメイン&ゲストタブでセンターに指名しているアイドルがセンターに選ばれます。)", "編成エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            End If

            ' Reached when the ladder and the princess switch left no center. With a fixed center,
            ' the check just above already handled an empty result.
            If ForIdol.Length <= 0 AndAlso CenterFixFlg = 0 Then
                MessageBox.Show("センター候補が見つからないため編成できませんでした。", "編成エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' From here on, SearchScFix accepts princess skill types only with the all-appeal
            ' target, plus any vocal, dance or visual target. Every later use, including the guest
            ' query, sees this version.
            SearchScFix = "(((SklType = 'Cuプリンセス' OR SklType = 'Coプリンセス'  OR SklType = 'Paプリンセス') AND SklTgt = '全アピール') OR SklTgt = 'ボーカル' OR SklTgt = 'ダンス' OR SklTgt = 'ビジュアル')"

            Dim SearchTrico As String
            Dim TrikoRow As IdolDBDataSet.IdolListRow()
            ' Owning any tricolor SSR moves the run to the all-types index. The guest and member
            ' queries below then use their all-types branches, and the count lookups read the type
            ' totals.
            SearchTrico = "IdolNum >= '1' AND Rarity = 'SSR' AND SklType = 'トリコロール'"
            TrikoRow = Me.IdolDBDataSet.IdolList.Select(SearchTrico)
            If TrikoRow.Length >= 1 Then
                MusicTypeNum = 3
            End If

            'センター対象候補のタイプを指定
            If AppealDevFlg >= 1 Then
                ' Any ladder level above 0 leaves the guest pool unrestricted by type. At level 0
                ' the guest must match the music type or its princess skill, or be tricolor.
                query = "Rarity = 'SSR' AND " & SearchScFix
            Else
                Select Case MusicTypeNum
                    Case 0
                        query = "Rarity = 'SSR' AND (IdolType = 'キュート' OR SklType = 'Cuプリンセス' OR SklType = 'トリコロール') AND " & SearchScFix
                    Case 1
                        query = "Rarity = 'SSR' AND (IdolType = 'クール' OR SklType = 'Coプリンセス' OR SklType = 'トリコロール') AND " & SearchScFix
                    Case 2
                        query = "Rarity = 'SSR' AND (IdolType = 'パッション' OR SklType = 'Paプリンセス' OR SklType = 'トリコロール') AND " & SearchScFix
                    Case 3
                        query = "Rarity = 'SSR' AND " & SearchScFix
                        ' When the type index is 3 only because a tricolor SSR was found, a
                        ' specific music type still limits guests to that type or tricolor.
                        Select Case MusicType
                            Case "キュート"
                                query = "Rarity = 'SSR' AND (IdolType = 'キュート' OR SklType = 'トリコロール') AND " & SearchScFix
                            Case "クール"
                                query = "Rarity = 'SSR' AND (IdolType = 'クール' OR SklType = 'トリコロール') AND " & SearchScFix
                            Case "パッション"
                                query = "Rarity = 'SSR' AND (IdolType = 'パッション' OR SklType = 'トリコロール') AND " & SearchScFix
                        End Select
                End Select
            End If

            ' A fixed center lifts the type restriction on guests. FixSc is checked next and wins
            ' if both apply, although FixSc is only set when the center is not fixed.
            If CenterFixFlg = 1 Then
                query = "Rarity = 'SSR' AND " & SearchScFix
            End If

            If FixSc = 1 Then
                query = "Rarity = 'SSR' AND (SklType = 'Cuプリンセス' OR SklType = 'Coプリンセス' OR SklType = 'Paプリンセス') AND " & SearchScFix
            End If

            GeusIdol = Me.IdolDBDataSet.IdolList.Select(query)

            If GuestHoldFlg = 1 Then
                ' A held guest replaces the pool with the single row named in grid row 5 before
                ' that row was cleared. The name is quoted the same way as the fixed center.
                GeusIdol = Me.IdolDBDataSet.IdolList.Select("SearchName = '" & Replace(GuestFix, "'", "''") & "'")
                If GeusIdol.Length <= 0 Then
                    MessageBox.Show("ゲスト候補が見つからないため編成できませんでした。" & System.Environment.NewLine & "(ゲスト固定時はメイン&ゲストタブでゲストに指名しているアイドルがゲストに選ばれます。)", "編成エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            End If

            If GeusIdol.Length <= 0 Then
                MessageBox.Show("ゲスト候補が見つからないため編成できませんでした。" & System.Environment.NewLine & "(SSRのセンター効果がアピール値アップのアイドルが存在している必要があります。)", "編成エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' From here on, CenterQuery holds the member pool filter.
            Dim CenterQuery As String = ""

            'キュート、クール、パッションアイドル単独編成&その数を数える
            Dim CuStrRate As Integer
            Dim CoStrRate As Integer
            Dim PaStrRate As Integer
            Dim Idol1String As String
            Dim Idol2String As String
            Dim Idol3String As String

            Dim masterstr1 As String
            Dim masterstr2 As String
            Dim masterstr3 As String

            ' For each type, the RevtotalApl threshold rises by 200 from 5200 until three or fewer
            ' idols of that type reach it, or it reaches 40000. masterstr1, masterstr2 and
            ' masterstr3 keep the threshold at which each loop stopped, so they select the top few
            ' idols of each type for the member pool. For example, 5 Cute rows at 12000 and 3 at
            ' 12200 stop the loop with masterstr1 at 12200.
            Idol1String = "IdolNum >= '1' AND IdolType = " & "'キュート'" & " AND RevtotalApl >="
            CuStrRate = 5000
            Do
                CuStrRate = CuStrRate + 200
                AppealDevStr = "'" & CuStrRate & "'"
                masterstr1 = Idol1String & AppealDevStr
                Dim QueryMemberIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(masterstr1)
                If QueryMemberIdol.Length <= 3 OrElse CuStrRate >= 40000 Then
                    Exit Do
                End If
            Loop
            ' The step-back changes only the counter. masterstr1 was built before it and keeps the
            ' stopping threshold.
            CuStrRate = CuStrRate - 200
            Idol2String = "IdolNum >= '1' AND IdolType = " & "'クール'" & " AND RevtotalApl >="
            CoStrRate = 5000
            Do
                CoStrRate = CoStrRate + 200
                AppealDevStr = "'" & CoStrRate & "'"
                masterstr2 = Idol2String & AppealDevStr
                Dim QueryMemberIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(masterstr2)
                If QueryMemberIdol.Length <= 3 OrElse CoStrRate >= 40000 Then
                    Exit Do
                End If
            Loop
            CoStrRate = CoStrRate - 200
            Idol3String = "IdolNum >= '1' AND IdolType = " & "'パッション'" & " AND RevtotalApl >="
            PaStrRate = 5000
            Do
                PaStrRate = PaStrRate + 200
                AppealDevStr = "'" & PaStrRate & "'"
                masterstr3 = Idol3String & AppealDevStr
                Dim QueryMemberIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(masterstr3)
                If QueryMemberIdol.Length <= 3 OrElse PaStrRate >= 40000 Then
                    Exit Do
                End If
            Loop
            PaStrRate = PaStrRate - 200

            'SSRとプリンセス枠以外の検索
            '相方アイドルはSSRかプリンセス
            Select Case MusicTypeNum
                ' The member filter is left open at RevtotalApl >= and is completed below by
                ' AppealDevStr, which supplies the value and the closing parentheses. In these
                ' branches SSRs pass without a threshold, while SR and R rows must match the type
                ' or its princess and reach the threshold.
                Case 0
                    query = "IdolNum >= '1' AND (Rarity = 'SSR' OR ((Rarity = 'SR' OR Rarity = 'R') AND (IdolType = 'キュート' OR SklType = 'Cuプリンセス') AND RevtotalApl >="
                Case 1
                    query = "IdolNum >= '1' AND (Rarity = 'SSR' OR ((Rarity = 'SR' OR Rarity = 'R') AND (IdolType = 'クール' OR SklType = 'Coプリンセス') AND RevtotalApl >="
                Case 2
                    query = "IdolNum >= '1' AND (Rarity = 'SSR' OR ((Rarity = 'SR' OR Rarity = 'R') AND (IdolType = 'パッション' OR SklType = 'Paプリンセス') AND RevtotalApl >="
                Case 3
                    ' In the all-types case, SR and R rows only need to reach the threshold. When
                    ' a specific music type has ten or more SSR plus SR, SSRs too must match that
                    ' type or its princess and reach the threshold.
                    query = "IdolNum >= '1' AND (Rarity = 'SSR' OR ((Rarity = 'SR' OR Rarity = 'R') AND RevtotalApl >="
                    Select Case MusicType
                        Case "キュート"
                            If NumSubSSR(0, 4) >= 10 Then 'SRいる
                                query = "IdolNum >= '1' AND (((Rarity = 'SSR' OR Rarity = 'SR' OR Rarity = 'R') AND (IdolType = 'キュート' OR SklType = 'Cuプリンセス') AND RevtotalApl >="
                            End If
                        Case "クール"
                            If NumSubSSR(1, 4) >= 10 Then 'SRいる
                                query = "IdolNum >= '1' AND (((Rarity = 'SSR' OR Rarity = 'SR' OR Rarity = 'R') AND (IdolType = 'クール' OR SklType = 'Coプリンセス') AND RevtotalApl >="
                            End If
                        Case "パッション"
                            If NumSubSSR(2, 4) >= 10 Then 'SRいる
                                query = "IdolNum >= '1' AND (((Rarity = 'SSR' OR Rarity = 'SR' OR Rarity = 'R') AND (IdolType = 'パッション' OR SklType = 'Paプリンセス') AND RevtotalApl >="
                            End If
                    End Select
            End Select
            ' Raises the shared threshold by 200 from 5200 until 25 or fewer rows pass, or it
            ' reaches 50000. When the current type index has more than 20 SSR plus SR, the
            ' thresholded rows must also pass SearchAblFix. For example, MusicTypeNum 0 with
            ' NumSubSSR(0,4)=24 adds the ability filter.
            StrRate = 5000
            Do
                StrRate = StrRate + 200
                If NumSubSSR(MusicTypeNum, 4) > 20 Then
                    AppealDevStr = "'" & StrRate & "' AND " & SearchAblFix & "))"
                Else
                    AppealDevStr = "'" & StrRate & "'))"
                End If
                CenterQuery = query & AppealDevStr
                Dim QueryMemberIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(CenterQuery)
                If QueryMemberIdol.Length <= 25 OrElse StrRate >= 50000 Then
                    Exit Do
                End If
            Loop
            ' Steps back one increment so the rebuilt filter keeps the last threshold that still
            ' let more than 25 rows through.
            StrRate = StrRate - 200

            If NumSubSSR(MusicTypeNum, 4) > 20 Then
                AppealDevStr = "'" & StrRate & "' AND " & SearchAblFix & "))"
            Else
                AppealDevStr = "'" & StrRate & "'))"
            End If
            CenterQuery = query & AppealDevStr
            ' The final member pool is the union of the threshold filter, the top idols of each
            ' type, and every owned skill-boost idol regardless of rarity or appeal.
            CenterQuery = "(" & CenterQuery & ") OR (" & masterstr1 & ") OR (" & masterstr2 & ") OR (" & masterstr3 & ") OR (IdolNum >= '1' AND AblTgt = 'スキルブースト')"

            Dim QueryMemberForIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(CenterQuery)
            ' With the heal option, life-recovery and all-round idols are added. Only SR and SSR
            ' are added when at least three such SR or SSR exist; otherwise they are added at any
            ' rarity. Guard idols follow the same rule. For example, two SSR healers and one R
            ' healer make fewer than three SR or SSR healers, so all three join.
            If HealFlg = 1 Then
                Dim HealIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("IdolNum >= '1' AND (AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド') And (Rarity = 'SSR' OR Rarity = 'SR')")
                If HealIdol.Length >= 3 Then
                    If GuardFlg = 1 Then
                        Dim GardIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("IdolNum >= '1' AND AblTgt = 'ダメージガード' And (Rarity = 'SSR' OR Rarity = 'SR')")
                        If GardIdol.Length >= 3 Then
                            QueryMemberForIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND (AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド') And (Rarity = 'SSR' OR Rarity = 'SR')) OR (IdolNum >= '1' AND AblTgt = 'ダメージガード' And (Rarity = 'SSR' OR Rarity = 'SR'))")
                        Else
                            QueryMemberForIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND (AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド') And (Rarity = 'SSR' OR Rarity = 'SR')) OR (IdolNum >= '1' AND AblTgt = 'ダメージガード')")
                        End If
                    Else
                        QueryMemberForIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND (AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド') And (Rarity = 'SSR' OR Rarity = 'SR'))")
                    End If
                Else
                    If GuardFlg = 1 Then
                        Dim GardIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("IdolNum >= '1' AND AblTgt = 'ダメージガード' And (Rarity = 'SSR' OR Rarity = 'SR')")
                        If GardIdol.Length >= 3 Then
                            QueryMemberForIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND (AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド')) OR (IdolNum >= '1' AND AblTgt = 'ダメージガード' And (Rarity = 'SSR' OR Rarity = 'SR'))")
                        Else
                            QueryMemberForIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND (AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド')) OR (IdolNum >= '1' AND AblTgt = 'ダメージガード')")
                        End If
                    Else
                        QueryMemberForIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND (AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド'))")
                    End If
                End If
            Else
                If GuardFlg = 1 Then
                    Dim GardIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("IdolNum >= '1' AND AblTgt = 'ダメージガード' And (Rarity = 'SSR' OR Rarity = 'SR')")
                    If GardIdol.Length >= 3 Then
                        QueryMemberForIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND AblTgt = 'ダメージガード' And (Rarity = 'SSR' OR Rarity = 'SR'))")
                    Else
                        QueryMemberForIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND AblTgt = 'ダメージガード')")
                    End If
                End If
            End If

            ' The pool must hold at least five rows. One of them may be the center, which the
            ' member loop skips.
            If QueryMemberForIdol.Length <= 4 Then
                MessageBox.Show("メンバー候補が不足しているため編成できませんでした。", "編成エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' A second, wider member pool is built the same way for pairs that involve a tricolor
            ' skill. Its per-type loops stop at ten or fewer rows instead of three.
            CenterQuery = ""

            'キュート、クール、パッションアイドル単独編成&その数を数える
            Idol1String = "IdolNum >= '1' AND IdolType = " & "'キュート'" & " AND RevtotalApl >="
            CuStrRate = 5000
            Do
                CuStrRate = CuStrRate + 200
                AppealDevStr = "'" & CuStrRate & "'"
                masterstr1 = Idol1String & AppealDevStr
                Dim QueryMemberIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(masterstr1)
                If QueryMemberIdol.Length <= 10 OrElse CuStrRate >= 40000 Then
                    Exit Do
                End If
            Loop
            CuStrRate = CuStrRate - 200
            Idol2String = "IdolNum >= '1' AND IdolType = " & "'クール'" & " AND RevtotalApl >="
            CoStrRate = 5000
            Do
                CoStrRate = CoStrRate + 200
                AppealDevStr = "'" & CoStrRate & "'"
                masterstr2 = Idol2String & AppealDevStr
                Dim QueryMemberIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(masterstr2)
                If QueryMemberIdol.Length <= 10 OrElse CoStrRate >= 40000 Then
                    Exit Do
                End If
            Loop
            CoStrRate = CoStrRate - 200
            Idol3String = "IdolNum >= '1' AND IdolType = " & "'パッション'" & " AND RevtotalApl >="
            PaStrRate = 5000
            Do
                PaStrRate = PaStrRate + 200
                AppealDevStr = "'" & PaStrRate & "'"
                masterstr3 = Idol3String & AppealDevStr
                Dim QueryMemberIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(masterstr3)
                If QueryMemberIdol.Length <= 10 OrElse PaStrRate >= 40000 Then
                    Exit Do
                End If
            Loop
            PaStrRate = PaStrRate - 200

            'SSRとプリンセス枠以外の検索
            query = "IdolNum >= '1' AND (Rarity = 'SSR' OR Rarity = 'SR' OR Rarity = 'R') AND RevtotalApl >="
            StrRate = 5000
            Do
                StrRate = StrRate + 200
                ' The shared threshold here covers SSR, SR and R alike and stops at 40 rows or
                ' 80000. The filter has no open parentheses, so AppealDevStr appends only the
                ' value, plus the ability filter when the type index has more than 20 SSR plus SR.
                If NumSubSSR(MusicTypeNum, 4) > 20 Then
                    AppealDevStr = "'" & StrRate & "' AND " & SearchAblFix
                Else
                    AppealDevStr = "'" & StrRate & "'"
                End If
                CenterQuery = query & AppealDevStr
                Dim QueryMemberIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(CenterQuery)
                If QueryMemberIdol.Length <= 40 OrElse StrRate >= 80000 Then
                    Exit Do
                End If
            Loop
            StrRate = StrRate - 200

            If NumSubSSR(MusicTypeNum, 4) > 20 Then
                AppealDevStr = "'" & StrRate & "' AND " & SearchAblFix
            Else
                AppealDevStr = "'" & StrRate & "'"
            End If
            CenterQuery = query & AppealDevStr
            ' This is the same union as the first pool: threshold rows, the top idols of each
            ' type, and every owned skill-boost idol.
            CenterQuery = "(" & CenterQuery & ") OR (" & masterstr1 & ") OR (" & masterstr2 & ") OR (" & masterstr3 & ") OR (IdolNum >= '1' AND AblTgt = 'スキルブースト')"

            Dim QueryMemberNolIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select(CenterQuery)

            ' Heal and guard idols are added under the same three-or-more rule as for the first
            ' pool.
            If HealFlg = 1 Then
                Dim HealIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("IdolNum >= '1' AND (AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド') And (Rarity = 'SSR' OR Rarity = 'SR')")
                If HealIdol.Length >= 3 Then
                    If GuardFlg = 1 Then
                        Dim GardIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("IdolNum >= '1' AND AblTgt = 'ダメージガード' And (Rarity = 'SSR' OR Rarity = 'SR')")
                        If GardIdol.Length >= 3 Then
                            QueryMemberNolIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND (AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド') And (Rarity = 'SSR' OR Rarity = 'SR')) OR (IdolNum >= '1' AND AblTgt = 'ダメージガード' And (Rarity = 'SSR' OR Rarity = 'SR'))")
                        Else
                            QueryMemberNolIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND (AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド') And (Rarity = 'SSR' OR Rarity = 'SR')) OR (IdolNum >= '1' AND AblTgt = 'ダメージガード')")
                        End If
                    Else
                        QueryMemberNolIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND (AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド') And (Rarity = 'SSR' OR Rarity = 'SR'))")
                    End If
                Else
                    If GuardFlg = 1 Then
                        Dim GardIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("IdolNum >= '1' AND AblTgt = 'ダメージガード' And (Rarity = 'SSR' OR Rarity = 'SR')")
                        If GardIdol.Length >= 3 Then
                            QueryMemberNolIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND (AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド')) OR (IdolNum >= '1' AND AblTgt = 'ダメージガード' And (Rarity = 'SSR' OR Rarity = 'SR'))")
                        Else
                            QueryMemberNolIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND (AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド')) OR (IdolNum >= '1' AND AblTgt = 'ダメージガード')")
                        End If
                    Else
                        QueryMemberNolIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND (AblTgt = 'ライフ回復' OR AblTgt = 'オールラウンド'))")
                    End If
                End If
            Else
                If GuardFlg = 1 Then
                    Dim GardIdol As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("IdolNum >= '1' AND AblTgt = 'ダメージガード' And (Rarity = 'SSR' OR Rarity = 'SR')")
                    If GardIdol.Length >= 3 Then
                        QueryMemberNolIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND AblTgt = 'ダメージガード' And (Rarity = 'SSR' OR Rarity = 'SR'))")
                    Else
                        QueryMemberNolIdol = Me.IdolDBDataSet.IdolList.Select("(" & CenterQuery & ") OR (IdolNum >= '1' AND AblTgt = 'ダメージガード')")
                    End If
                End If
            End If

            If QueryMemberNolIdol.Length <= 4 Then
                MessageBox.Show("メンバー候補が不足しているため編成できませんでした。", "編成エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' One row per scored center and guest pair, indexed by MemberCount: column 0 is the
            ' center, 1 to 4 are the slots and 5 is the guest. MemberEvaScore holds raw appeal and
            ' GuestEvaScore holds computed appeal. TotalRevScoreLine and CuTeScoreLine hold their
            ' sums, and CuTeScoreLine is the ranking key. Rows 0 to 10000 give room for 10001
            ' pairs; one more raises IndexOutOfRangeException.
            Dim TotalRevScoreLine(10000) As Decimal
            Dim CuTeScoreLine(10000) As Decimal
            Dim MemberEvaScore(10000, 5) As Decimal
            Dim GuestEvaScore(10000, 5) As Decimal
            Dim MemberName(10000, 5) As String
            Dim MemberCount As Integer = 0

            ' Per-slot state for the four members, index 0 to 3. MemberDe holds raw appeal,
            ' MemberDe2 computed appeal, MemberDe4 the raw appeal passed to TrueAppeal, MemberDe5
            ' the skill level, MemberDe6 the skill effect and MemberDe7 the ability target.
            ' MemberDe3 carries five names for the support calculation.
            Dim MemberDe(3) As Decimal
            Dim MemberDe2(3) As Decimal
            Dim MemberDe3(4) As String
            Dim MemberDe4(3) As Decimal
            Dim MemberDe5(3) As Decimal
            Dim MemberDe6(3) As Decimal
            Dim MemberDe7(3) As String
            ' These lists are indexed by unit position: 0 is the center, 1 to 4 are the slots
            ' (slot index plus one), and 5 is the candidate being tried. TypeList adds index 6 for
            ' the guest.
            Dim AblIntList(6) As Decimal
            Dim AblTgtList(6) As String
            Dim AblRateList(6) As String
            Dim AblOverlap(6) As Decimal
            Dim TypeMatchList(6) As Integer

            Dim TestCounter As Integer = 0
            Dim AbLvl As Integer = 1
            Dim TypeList(6) As String
            ' Multiplier passed to TrueAppeal. The loop sets it to 1, or to 0.1 or 0.01 for
            ' off-type idols under a princess, and scales it by 0, 2 or 2.5 for focus skills.
            Dim ConcentRate As Decimal = 8

            ConcentRate = 8

            ' Counts of ability categories in the unit being built, including the candidate under
            ' test. Overload counts as score up and judgment, all-round as combo and heal, and
            ' focus as score up and combo.
            Dim ScoreUpCount As Integer
            Dim ComboCount As Integer
            Dim OverLoadCount As Integer
            Dim JudgeCount As Integer
            Dim HealCount As Integer
            Dim GuardCount As Integer
            Dim BoostCount As Integer
            ' Per-type counters used while the slots are filled. After filling they are reset and
            ' reused as 0 or 1 presence flags.
            Dim CuLeTotal As Integer
            Dim CoLeTotal As Integer
            Dim PaLeTotal As Integer
            Dim TrikoFlg As Integer
            Dim JUSwitch As Integer
            Dim MemberTrueAppeal As Decimal
            Dim CenterTrueAppeal As Decimal
            Dim SupportAppeal As Decimal

            ' The bar advances one step per pair. When the guest does not contribute, the inner
            ' loop exits after its first guest but adds the whole guest count, so the bar still
            ' reaches the center count times the guest count.
            AutoFormationProgressBar.Maximum = ForIdol.Length * GeusIdol.Length
            AutoFormationProgressBar.Value = 0

            Dim StartSkillTypeNum As Integer = 0
            Dim BasicAppeal As Decimal = 0
            Dim counter As Integer = 0
            For Each MainRow As IdolDBDataSet.IdolListRow In ForIdol

                ' Declared inside the center loop, so it starts at zero for each center. It keeps
                ' the best guest support value seen for each (type, target) pair.
                Dim SetAblMem(2, 2) As Decimal

                For Each GuestRow As IdolDBDataSet.IdolListRow In GeusIdol

                    ' Processes pending window messages once per pair, so the progress bar
                    ' repaints during the long loop.
                    System.Windows.Forms.Application.DoEvents()

                    If GuestSupFlg = 0 Then
                        AutoFormationProgressBar.Value = AutoFormationProgressBar.Value + GeusIdol.Length
                    Else
                        AutoFormationProgressBar.Value = AutoFormationProgressBar.Value + 1
                    End If
                    System.Diagnostics.Debug.WriteLine("C:" & MainRow.SearchName & "M:" & GuestRow.SearchName)

                    ' Pair pruning applies only when the guest contributes and is not held.
                    ' StartSkillTypeNum takes the guest's skill target. An all-appeal or unknown
                    ' target gives 0, and such a guest is pruned only when the center is a
                    ' princess.
                    If GuestSupFlg <> 0 AndAlso GuestHoldFlg <> 1 Then
                        Dim SklTypeStr As String = GuestRow.SklTgt & ""
                        Select Case SklTypeStr
                            Case "全アピール" : StartSkillTypeNum = 0
                            Case "ボーカル" : StartSkillTypeNum = 1
                            Case "ダンス" : StartSkillTypeNum = 2
                            Case "ビジュアル" : StartSkillTypeNum = 3
                            Case Else : StartSkillTypeNum = 0
                        End Select
                        If CenterFixFlg = 1 Then
                            System.Diagnostics.Debug.WriteLine("○――Calc センター固定のため")
                        Else
                            ' A princess center is paired only with guests of its own idol type.
                            If MainRow.SklType = "Cuプリンセス" OrElse MainRow.SklType = "Coプリンセス" OrElse MainRow.SklType = "Paプリンセス" Then '①
                                If MainRow.IdolType <> GuestRow.IdolType Then
                                    System.Diagnostics.Debug.WriteLine("○×―Skip　プリンセス、属性が違うゲストのため")
                                    Continue For
                                End If
                                System.Diagnostics.Debug.WriteLine("○○―Calc プリンセス、属性一致のため")
                            ElseIf StartSkillTypeNum <> 0 Then
                                ' This branch handles pairs where neither side is tricolor or
                                ' all-type. Take Cute music with a vocal guest: three or more Cute
                                ' vocal SSRs require the center to share both skill type and
                                ' target. Failing that, five or more Cute SSRs require the same
                                ' skill type only. Otherwise the pair is scored.
                                If MainRow.SklType <> "トリコロール" AndAlso GuestRow.SklType <> "トリコロール" AndAlso MainRow.SklType <> "全タイプ" AndAlso GuestRow.SklType <> "全タイプ" Then
                                    If NumAllSSR(MusicTypeNum, StartSkillTypeNum) >= 3 Then '②
                                        If MainRow.SklType <> GuestRow.SklType OrElse MainRow.SklTgt <> GuestRow.SklTgt Then
                                            System.Diagnostics.Debug.WriteLine("○×―Skip　トリコ以外、タイプ一致アピール特化型SSRがいるため")
                                            Continue For
                                        End If
                                        System.Diagnostics.Debug.WriteLine("○○―Calc タイプ、スキルが一致SSR")
                                    ElseIf NumAllSSR(MusicTypeNum, 4) >= 5 Then '③
                                        If MainRow.SklType <> GuestRow.SklType Then
                                            System.Diagnostics.Debug.WriteLine("○×―Skip　トリコ以外、タイプ一致が多くいるため")
                                            Continue For
                                        End If
                                        System.Diagnostics.Debug.WriteLine("○○―Calc タイプが一致SSR")
                                    ElseIf NumSubSSR(MusicTypeNum, 4) < 10 Then '④
                                        System.Diagnostics.Debug.WriteLine("○○○Calc 所持数が少ないため")
                                    End If
                                Else
                                    ' With tricolor or all-type on either side, the pair is
                                    ' skipped only when both the skill type and the target differ.
                                    ' AndAlso here, unlike the OrElse above, makes this test
                                    ' looser.
                                    If NumAllSSR(MusicTypeNum, StartSkillTypeNum) >= 3 Then '⑤
                                        If MainRow.SklType <> GuestRow.SklType AndAlso MainRow.SklTgt <> GuestRow.SklTgt Then
                                            System.Diagnostics.Debug.WriteLine("○×―Skip　トリコ、タイプ違いとスキル対象違い")
                                            Continue For
                                        End If
                                        System.Diagnostics.Debug.WriteLine("○○―Calc タイプ一致かアピール特化型SSRがいるため")
                                    ElseIf NumSubSSR(MusicTypeNum, StartSkillTypeNum) >= 10 Then '⑥
                                        If MainRow.SklType <> GuestRow.SklType AndAlso MainRow.SklTgt <> GuestRow.SklTgt Then
                                            System.Diagnostics.Debug.WriteLine("○×―Skip　トリコ、タイプ違いとスキル対象違いSR")
                                            Continue For
                                        End If
                                        System.Diagnostics.Debug.WriteLine("○○―Calc タイプ一致SSR、SRがいるため")
                                    Else
                                        System.Diagnostics.Debug.WriteLine("○○○Calc 所持数が少ないため")
                                    End If
                                End If
                            End If
                        End If
                    End If

                    ' counter only feeds the debug output. MemberCount advances only when a pair
                    ' has been fully scored.
                    counter = counter + 1
                    System.Diagnostics.Debug.WriteLine("カウンター" & counter)
                    TrikoFlg = 0
                    ' Row MemberCount is written before the guest checks below. A pair skipped
                    ' there leaves its names behind, and the next pair overwrites the row because
                    ' MemberCount has not advanced.
                    MemberName(MemberCount, 0) = MainRow(SearchName.Name)
                    ' The center and guest skill labels are filled before AppealCalc runs for this
                    ' pair. TrikoFlg is 1 when either of them has the tricolor skill type.
                    If IsDBNull(MainRow(SklType.Name)) = False Then
                        CenterTypeLabel.Text = MainRow(SklType.Name) & ""
                        CenterTargetLabel.Text = MainRow(SklTgt.Name) & ""
                        CenterEffectLabel.Text = MainRow(SklEff.Name) & ""
                        If MainRow(SklType.Name) & "" = "トリコロール" Then TrikoFlg = 1
                    End If
                    BasicAppeal = 0
                    If GuestSupFlg = 1 Then
                        MemberName(MemberCount, 5) = GuestRow(SearchName.Name)
                        BasicAppeal = GuestRow.SupTotalGr
                        If IsDBNull(GuestRow(SklType.Name)) = False Then
                            GuestTypeLabel.Text = GuestRow(SklType.Name) & ""
                            GuestTargetLabel.Text = GuestRow(SklTgt.Name) & ""
                            GuestEffectLabel.Text = GuestRow(SklEff.Name) & ""
                            If GuestRow(SklType.Name) & "" = "トリコロール" Then TrikoFlg = 1
                        End If
                    End If
                    AppealCalc(SetPtType, TrikoFlg)
                    If GuestSupFlg = 1 Then
                        ' BasicAppeal is read again after AppealCalc, so the value used in the
                        ' guest filter and in the totals is the one the row holds after that call.
                        BasicAppeal = GuestRow.SupTotalGr
                    End If

                    Dim GuestTypeNum As Integer
                    Select Case GuestRow.SklType
                        Case "キュート", "Cuプリンセス"
                            GuestTypeNum = 0
                        Case "クール", "Coプリンセス"
                            GuestTypeNum = 1
                        Case "パッション", "Paプリンセス"
                            GuestTypeNum = 2
                        Case "トリコロール"
                            GuestTypeNum = 3
                        Case Else
                            GuestTypeNum = 4
                    End Select

                    'タイプとスキル対象が同じゲストは、サポート値が最も高いものだけを計算する
                    If GuestSupFlg = 1 Then
                        ' For each center, a guest is scored only if its support value beats the
                        ' best already seen for the same type and the same vocal, dance or visual
                        ' target; ties are skipped. Order matters: if GeusIdol lists Cute vocal
                        ' guests at 8000, 7500 and 9000, the 7500 guest is skipped and the other
                        ' two are scored. All-appeal targets and other skill types are not
                        ' filtered here.
                        Select Case GuestRow.SklType
                            Case "キュート", "Cuプリンセス"
                                Select Case GuestRow.SklTgt
                                    Case "ボーカル"
                                        If SetAblMem(0, 0) < BasicAppeal Then
                                            SetAblMem(0, 0) = BasicAppeal
                                        Else
                                            System.Diagnostics.Debug.WriteLine("○○×Skip　より優秀なゲストが存在")
                                            Continue For
                                        End If
                                    Case "ダンス"
                                        If SetAblMem(0, 1) < BasicAppeal Then
                                            SetAblMem(0, 1) = BasicAppeal
                                        Else
                                            System.Diagnostics.Debug.WriteLine("○○×Skip　より優秀なゲストが存在")
                                            Continue For
                                        End If
                                    Case "ビジュアル"
                                        If SetAblMem(0, 2) < BasicAppeal Then
                                            SetAblMem(0, 2) = BasicAppeal
                                        Else
                                            System.Diagnostics.Debug.WriteLine("○○×Skip　より優秀なゲストが存在")
                                            Continue For
                                        End If
                                End Select
                            Case "クール", "Coプリンセス"
                                Select Case GuestRow.SklTgt
                                    Case "ボーカル"
                                        If SetAblMem(1, 0) < BasicAppeal Then
                                            SetAblMem(1, 0) = BasicAppeal
                                        Else
                                            System.Diagnostics.Debug.WriteLine("○○×Skip　より優秀なゲストが存在")
                                            Continue For
                                        End If
                                    Case "ダンス"
                                        If SetAblMem(1, 1) < BasicAppeal Then
                                            SetAblMem(1, 1) = BasicAppeal
                                        Else
                                            System.Diagnostics.Debug.WriteLine("○○×Skip　より優秀なゲストが存在")
                                            Continue For
                                        End If
                                    Case "ビジュアル"
                                        If SetAblMem(1, 2) < BasicAppeal Then
                                            SetAblMem(1, 2) = BasicAppeal
                                        Else
                                            System.Diagnostics.Debug.WriteLine("○○×Skip　より優秀なゲストが存在")
                                            Continue For
                                        End If
                                End Select
                            Case "パッション", "Paプリンセス"
                                Select Case GuestRow.SklTgt
                                    Case "ボーカル"
                                        If SetAblMem(2, 0) < BasicAppeal Then
                                            SetAblMem(2, 0) = BasicAppeal
                                        Else
                                            System.Diagnostics.Debug.WriteLine("○○×Skip　より優秀なゲストが存在")
                                            Continue For
                                        End If
                                    Case "ダンス"
                                        If SetAblMem(2, 1) < BasicAppeal Then
                                            SetAblMem(2, 1) = BasicAppeal
                                        Else
                                            System.Diagnostics.Debug.WriteLine("○○×Skip　より優秀なゲストが存在")
                                            Continue For
                                        End If
                                    Case "ビジュアル"
                                        If SetAblMem(2, 2) < BasicAppeal Then
                                            SetAblMem(2, 2) = BasicAppeal
                                        Else
                                            System.Diagnostics.Debug.WriteLine("○○×Skip　より優秀なゲストが存在")
                                            Continue For
                                        End If
                                End Select
                        End Select
                    End If

                    ' All per-pair state is reset here, because these arrays and counters are
                    ' declared once, outside the loops.
                    ScoreUpCount = 0
                    ComboCount = 0
                    OverLoadCount = 0
                    JudgeCount = 0
                    HealCount = 0
                    GuardCount = 0
                    BoostCount = 0
                    ' Empty slots start with raw appeal 1 and no ability target. After re-scoring
                    ' they are worth 1, and the strict lowest-score search fills them in slot
                    ' order, 0 to 3.
                    MemberDe = {0, 0, 0, 0}
                    MemberDe4 = {1, 1, 1, 1}
                    MemberDe5 = {0, 0, 0, 0}
                    MemberDe7 = {"", "", "", ""}
                    MemberDe6 = {0, 0, 0, 0}
                    MemberDe2 = {0, 0, 0, 0}
                    MemberTrueAppeal = 0
                    SupportAppeal = 0
                    MemberDe3 = {"", "", "", "", ""}
                    ' The placeholder intervals 100 to 600 all differ from one another, and the
                    ' placeholder targets A to F match no skill name. As a result, empty positions
                    ' never count as overlapping skills.
                    AblIntList = {100, 200, 300, 400, 500, 600}
                    AblTgtList = {"A", "B", "C", "D", "E", "F"}
                    AblRateList = {"A", "B", "C", "D", "E", "F"}
                    AblOverlap = {0, 0, 0, 0, 0, 0}
                    TypeMatchList = {0, 0, 0, 0, 0, 0}
                    CuLeTotal = 0
                    CoLeTotal = 0
                    PaLeTotal = 0
                    TrikoFlg = 0
                    JUSwitch = 0
                    ' The placeholders A to G match no type name, so empty positions are ignored
                    ' when types are counted.
                    TypeList = {"A", "B", "C", "D", "E", "F", "G"}

                    ' The center's type is counted first and recorded at TypeList(0). The guest's
                    ' type goes to TypeList(6), and only when the guest contributes.
                    Select Case MainRow.IdolType
                        Case "キュート"
                            CuLeTotal = CuLeTotal + 1
                            TypeList(0) = "キュート"
                        Case "クール"
                            CoLeTotal = CoLeTotal + 1
                            TypeList(0) = "クール"
                        Case "パッション"
                            PaLeTotal = PaLeTotal + 1
                            TypeList(0) = "パッション"
                    End Select

                    If GuestSupFlg = 1 Then
                        Select Case GuestRow.IdolType
                            Case "キュート"
                                CuLeTotal = CuLeTotal + 1
                                TypeList(6) = "キュート"
                            Case "クール"
                                CoLeTotal = CoLeTotal + 1
                                TypeList(6) = "クール"
                            Case "パッション"
                                PaLeTotal = PaLeTotal + 1
                                TypeList(6) = "パッション"
                        End Select
                    End If

                    ' The center's ability is counted in the category counters before any member
                    ' is tried. The guest's ability is not counted.
                    Select Case MainRow(AblTgt.Name) & ""
                        Case "スコアアップ", "コンセントレーション"
                            ScoreUpCount = ScoreUpCount + 1
                        Case "コンボボーナス"
                            ComboCount = ComboCount + 1
                        Case "オーバーロード"
                            ScoreUpCount = ScoreUpCount + 1
                            JudgeCount = JudgeCount + 1
                            OverLoadCount = OverLoadCount + 1
                        Case "判定強化"
                            JudgeCount = JudgeCount + 1
                        Case "コンボ継続"
                            JudgeCount = JudgeCount + 1
                        Case "ライフ回復"
                            HealCount = HealCount + 1
                        Case "ダメージガード"
                            GuardCount = GuardCount + 1
                        Case "オールラウンド"
                            ComboCount = ComboCount + 1
                            HealCount = HealCount + 1
                        Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                            ScoreUpCount = ScoreUpCount + 1
                            ComboCount = ComboCount + 1
                        Case "スキルブースト"
                            BoostCount = BoostCount + 1
                    End Select

                    ' A null interval is stored as 0.
                    If IsDBNull(MainRow(AblInt.Name)) Then
                        AblIntList(0) = 0
                    Else
                        AblIntList(0) = MainRow(AblInt.Name)
                    End If
                    AblTgtList(0) = MainRow(AblTgt.Name) & ""
                    AblRateList(0) = MainRow(AblRate.Name) & ""
                    ' TypeMatchList marks an idol whose type equals the music type, or every idol
                    ' when the music type is all types.
                    If MusicType = MainRow(IdolType.Name) OrElse MusicType = "全タイプ" Then
                        TypeMatchList(0) = 1
                    Else
                        TypeMatchList(0) = 0
                    End If

                    System.Diagnostics.Debug.WriteLine("M:" & MainRow(IdolName.Name) & " G:" & GuestRow(IdolName.Name))

                    Dim MemberCandidate As IdolDBDataSet.IdolListRow()
                    ' Pairs with a tricolor center or guest draw members from the wider second
                    ' pool; all other pairs use the first pool.
                    If MainRow(SklType.Name) & "" = "トリコロール" OrElse GuestRow(SklType.Name) & "" = "トリコロール" Then
                        MemberCandidate = QueryMemberNolIdol
                    Else
                        MemberCandidate = QueryMemberForIdol
                    End If

                    ' Greedy fill. Each candidate is counted into the unit, scored, and compared
                    ' with the weakest slot it may replace. On replacement the old slot's counts
                    ' are removed; otherwise the candidate's own counts are removed. Either way,
                    ' after each candidate the counters describe the center, the guest type and
                    ' the four slots. Candidates are tried in the order Select returned them.
                    For Each MemberRow As IdolDBDataSet.IdolListRow In MemberCandidate
                        TestCounter = TestCounter + 1

                        ' The center is excluded by name. Otherwise a candidate is eligible when
                        ' its IdolNum is above 0.
                        If (MemberRow(IdolNum.Name) > 0 OrElse GuestFlg = 1) AndAlso MemberRow(SearchName.Name) <> MemberName(MemberCount, 0) Then

                            ' The candidate is counted tentatively, and TypeList(5) is scratch
                            ' space for its type.
                            Select Case MemberRow.IdolType
                                Case "キュート"
                                    CuLeTotal = CuLeTotal + 1
                                    TypeList(5) = "キュート"
                                Case "クール"
                                    CoLeTotal = CoLeTotal + 1
                                    TypeList(5) = "クール"
                                Case "パッション"
                                    PaLeTotal = PaLeTotal + 1
                                    TypeList(5) = "パッション"
                            End Select

                            Select Case MemberRow(AblTgt.Name) & ""
                                Case "スコアアップ", "コンセントレーション"
                                    ScoreUpCount = ScoreUpCount + 1
                                Case "コンボボーナス"
                                    ComboCount = ComboCount + 1
                                Case "オーバーロード"
                                    ScoreUpCount = ScoreUpCount + 1
                                    JudgeCount = JudgeCount + 1
                                    OverLoadCount = OverLoadCount + 1
                                Case "判定強化"
                                    JudgeCount = JudgeCount + 1
                                Case "コンボ継続"
                                    JudgeCount = JudgeCount + 1
                                Case "ライフ回復"
                                    HealCount = HealCount + 1
                                Case "ダメージガード"
                                    GuardCount = GuardCount + 1
                                Case "オールラウンド"
                                    ComboCount = ComboCount + 1
                                    HealCount = HealCount + 1
                                Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                                    ScoreUpCount = ScoreUpCount + 1
                                    ComboCount = ComboCount + 1
                                Case "スキルブースト"
                                    BoostCount = BoostCount + 1
                            End Select

                            ' A null interval is stored as 0, the same as for the center.
                            If IsDBNull(MemberRow(AblInt.Name)) Then
                                AblIntList(5) = 0
                            Else
                                AblIntList(5) = MemberRow(AblInt.Name)
                            End If
                            AblTgtList(5) = MemberRow(AblTgt.Name) & ""
                            AblRateList(5) = MemberRow(AblRate.Name) & ""
                            If MusicType = MemberRow(IdolType.Name) OrElse MusicType = "全タイプ" Then
                                TypeMatchList(5) = 1
                            Else
                                TypeMatchList(5) = 0
                            End If

                            '発動間隔が重なるスキルを数える
                            AblOverlap = {0, 0, 0, 0, 0, 0}
                            ' For each of the six positions, counts how many positions share its
                            ' interval with a compatible skill, including the position itself.
                            ' Score-up skills match score-up, overload, concentration and focus;
                            ' combo skills match combo, all-round and focus; focus matches all of
                            ' these. For example, a score-up candidate at interval 7 with a focus
                            ' slot at 7 gets AblOverlap(5)=2. Heal, guard and boost get 0.
                            For OverlapCount1 = 0 To 5
                                For OverlapCount2 = 0 To 5
                                    If AblIntList(OverlapCount1) = AblIntList(OverlapCount2) Then
                                        Select Case AblTgtList(OverlapCount1)
                                            Case "スコアアップ", "オーバーロード", "コンセントレーション"
                                                If AblTgtList(OverlapCount2) = "スコアアップ" OrElse AblTgtList(OverlapCount2) = "オーバーロード" OrElse AblTgtList(OverlapCount2) = "キュートフォーカス" OrElse AblTgtList(OverlapCount2) = "クールフォーカス" OrElse AblTgtList(OverlapCount2) = "パッションフォーカス" OrElse AblTgtList(OverlapCount2) = "コンセントレーション" Then
                                                    AblOverlap(OverlapCount1) = AblOverlap(OverlapCount1) + 1
                                                End If
                                            Case "コンボボーナス", "オールラウンド"
                                                If AblTgtList(OverlapCount2) = "コンボボーナス" OrElse AblTgtList(OverlapCount2) = "オールラウンド" OrElse AblTgtList(OverlapCount2) = "キュートフォーカス" OrElse AblTgtList(OverlapCount2) = "クールフォーカス" OrElse AblTgtList(OverlapCount2) = "パッションフォーカス" Then
                                                    AblOverlap(OverlapCount1) = AblOverlap(OverlapCount1) + 1
                                                End If
                                            Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                                                If AblTgtList(OverlapCount2) = "スコアアップ" OrElse AblTgtList(OverlapCount2) = "オーバーロード" OrElse AblTgtList(OverlapCount2) = "コンセントレーション" OrElse AblTgtList(OverlapCount2) = "コンボボーナス" OrElse AblTgtList(OverlapCount2) = "オールラウンド" OrElse AblTgtList(OverlapCount2) = "キュートフォーカス" OrElse AblTgtList(OverlapCount2) = "クールフォーカス" OrElse AblTgtList(OverlapCount2) = "パッションフォーカス" Then
                                                    AblOverlap(OverlapCount1) = AblOverlap(OverlapCount1) + 1
                                                End If
                                        End Select
                                    End If
                                Next
                            Next

                            ' A null level becomes 0. With the level-max option, any level of 10
                            ' or less is raised to 10: 7 becomes 10, while 12 stays 12.
                            If IsDBNull(MemberRow(AblLv.Name)) Then
                                AbLvl = 0
                            Else
                                If SetAblLvMax = 0 Then
                                    AbLvl = MemberRow(AblLv.Name)
                                Else
                                    AbLvl = MemberRow(AblLv.Name)
                                    If AbLvl <= 10 Then
                                        AbLvl = 10
                                    End If
                                End If
                            End If

                            '相方アイドル、サポート中のアピール計算
                            ConcentRate = 1

                            ' Under a princess center or guest, a candidate of the princess's type
                            ' keeps rate 1 and any other type drops to 0.1. The Cute princess is
                            ' checked first, so it governs when the center and guest carry
                            ' different princess kinds.
                            If MainRow.SklType & "" = "Cuプリンセス" OrElse GuestRow.SklType & "" = "Cuプリンセス" Then
                                If MemberRow(IdolType.Name) & "" = "キュート" Then
                                    ConcentRate = 1
                                Else
                                    ConcentRate = 0.1D
                                End If
                            ElseIf MainRow.SklType & "" = "Coプリンセス" OrElse GuestRow.SklType & "" = "Coプリンセス" Then
                                If MemberRow(IdolType.Name) & "" = "クール" Then
                                    ConcentRate = 1
                                Else
                                    ConcentRate = 0.1D
                                End If
                            ElseIf MainRow.SklType & "" = "Paプリンセス" OrElse GuestRow.SklType & "" = "Paプリンセス" Then
                                If MemberRow(IdolType.Name) & "" = "パッション" Then
                                    ConcentRate = 1
                                Else
                                    ConcentRate = 0.1D
                                End If
                            Else
                                ConcentRate = 1
                            End If

                            ' The candidate's computed appeal. Score-up skills pass ScoreUpCount
                            ' and combo skills pass ComboCount, both of which already include the
                            ' candidate. AblOverlap(5) and TypeMatchList(5) are the candidate's
                            ' own entries.
                            Select Case MemberRow(AblTgt.Name) & ""
                                Case "スコアアップ", "オーバーロード", "コンセントレーション"

                                    MemberTrueAppeal = TrueAppeal(MemberRow(RevTotalApl.Name), AbLvl, MemberRow(AblEff.Name), ConcentRate, MemberRow(AblRate.Name), ScoreUpCount, CInt(AblOverlap(5)), TypeMatchList(5))

                                Case "コンボボーナス", "オールラウンド"

                                    MemberTrueAppeal = TrueAppeal(MemberRow(RevTotalApl.Name), AbLvl, MemberRow(AblEff.Name), ConcentRate, MemberRow(AblRate.Name), ComboCount, CInt(AblOverlap(5)), TypeMatchList(5))

                                Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"

                                    ' A focus candidate's rate becomes 0 when any other type is in
                                    ' the unit, and doubles when only its own type is present. For
                                    ' example, a Cute focus in an all-Cute unit under a Cute
                                    ' princess gets 1 x 2 = 2.
                                    Select Case MemberRow.IdolType
                                        Case "キュート"
                                            If CoLeTotal >= 1 OrElse PaLeTotal >= 1 Then
                                                ConcentRate = ConcentRate * 0
                                            ElseIf CuLeTotal >= 1 Then
                                                ConcentRate = ConcentRate * 2
                                            End If
                                        Case "クール"
                                            If CuLeTotal >= 1 OrElse PaLeTotal >= 1 Then
                                                ConcentRate = ConcentRate * 0
                                            ElseIf CoLeTotal >= 1 Then
                                                ConcentRate = ConcentRate * 2
                                            End If
                                        Case "パッション"
                                            If CuLeTotal >= 1 OrElse CoLeTotal >= 1 Then
                                                ConcentRate = ConcentRate * 0
                                            ElseIf PaLeTotal >= 1 Then
                                                ConcentRate = ConcentRate * 2
                                            End If
                                    End Select

                                    MemberTrueAppeal = TrueAppeal(MemberRow(RevTotalApl.Name), AbLvl, MemberRow(AblEff.Name), ConcentRate, MemberRow(AblRate.Name), ScoreUpCount, CInt(AblOverlap(5)), TypeMatchList(5))

                                Case "スキルブースト"

                                    ' Skill boost is valued as raw appeal plus (0.65 + 0.015 x
                                    ' level) squared x 0.12 of each slot's TrueAppeal. For
                                    ' example, level 10 gives 0.8 x 0.8 x 0.12 = 0.0768, about
                                    ' 7.7% of each slot. Under a princess, only boosters of the
                                    ' princess's type get this bonus.
                                    If MainRow.SklType & "" = "Cuプリンセス" OrElse GuestRow.SklType & "" = "Cuプリンセス" Then
                                        If MemberRow(IdolType.Name) & "" = "キュート" Then
                                            MemberTrueAppeal = MemberRow(RevTotalApl.Name)
                                            For membernumber = 0 To 3
                                                MemberTrueAppeal = MemberTrueAppeal + (0.65 + 0.015 * AbLvl) * (0.65 + 0.015 * AbLvl) * 0.12 * TrueAppeal(MemberDe4(membernumber), MemberDe5(membernumber), MemberDe6(membernumber), ConcentRate, AblRateList(membernumber), ComboCount, CInt(AblOverlap(membernumber + 1)), TypeMatchList(membernumber + 1))
                                            Next
                                        Else
                                            MemberTrueAppeal = MemberRow(RevTotalApl.Name)
                                        End If
                                    ElseIf MainRow.SklType & "" = "Coプリンセス" OrElse GuestRow.SklType & "" = "Coプリンセス" Then
                                        MemberTrueAppeal = MemberRow(RevTotalApl.Name)
                                        If MemberRow(IdolType.Name) & "" = "クール" Then
                                            For membernumber = 0 To 3
                                                MemberTrueAppeal = MemberTrueAppeal + (0.65 + 0.015 * AbLvl) * (0.65 + 0.015 * AbLvl) * 0.12 * TrueAppeal(MemberDe4(membernumber), MemberDe5(membernumber), MemberDe6(membernumber), ConcentRate, AblRateList(membernumber), ComboCount, CInt(AblOverlap(membernumber + 1)), TypeMatchList(membernumber + 1))
                                            Next
                                        Else
                                            MemberTrueAppeal = MemberRow(RevTotalApl.Name)
                                        End If
                                    ElseIf MainRow.SklType & "" = "Paプリンセス" OrElse GuestRow.SklType & "" = "Paプリンセス" Then
                                        MemberTrueAppeal = MemberRow(RevTotalApl.Name)
                                        If MemberRow(IdolType.Name) & "" = "パッション" Then
                                            For membernumber = 0 To 3
                                                MemberTrueAppeal = MemberTrueAppeal + (0.65 + 0.015 * AbLvl) * (0.65 + 0.015 * AbLvl) * 0.12 * TrueAppeal(MemberDe4(membernumber), MemberDe5(membernumber), MemberDe6(membernumber), ConcentRate, AblRateList(membernumber), ComboCount, CInt(AblOverlap(membernumber + 1)), TypeMatchList(membernumber + 1))
                                            Next
                                        Else
                                            MemberTrueAppeal = MemberRow(RevTotalApl.Name)
                                        End If
                                    Else
                                        MemberTrueAppeal = MemberRow(RevTotalApl.Name)
                                        For membernumber = 0 To 3
                                            MemberTrueAppeal = MemberTrueAppeal + (0.65 + 0.015 * AbLvl) * (0.65 + 0.015 * AbLvl) * 0.12 * TrueAppeal(MemberDe4(membernumber), MemberDe5(membernumber), MemberDe6(membernumber), ConcentRate, AblRateList(membernumber), ComboCount, CInt(AblOverlap(membernumber + 1)), TypeMatchList(membernumber + 1))
                                        Next
                                    End If

                                ' Heal, guard, judgment and any other abilities count at raw
                                ' appeal.
                                Case Else

                                    MemberTrueAppeal = MemberRow(RevTotalApl.Name)
                            End Select

                            ' Every slot is re-scored because the candidate has changed the
                            ' category counts. Under a princess, off-type slots use 0.01 here,
                            ' against 0.1 for the candidate.
                            ConcentRate = 1

                            For membernumber = 0 To 3

                                If MainRow.SklType & "" = "Cuプリンセス" OrElse GuestRow.SklType & "" = "Cuプリンセス" Then
                                    If TypeList(membernumber + 1) = "キュート" Then
                                        ConcentRate = 1
                                    Else
                                        ConcentRate = 0.01D
                                    End If
                                ElseIf MainRow.SklType & "" = "Coプリンセス" OrElse GuestRow.SklType & "" = "Coプリンセス" Then
                                    If TypeList(membernumber + 1) = "クール" Then
                                        ConcentRate = 1
                                    Else
                                        ConcentRate = 0.01D
                                    End If
                                ElseIf MainRow.SklType & "" = "Paプリンセス" OrElse GuestRow.SklType & "" = "Paプリンセス" Then
                                    If TypeList(membernumber + 1) = "パッション" Then
                                        ConcentRate = 1
                                    Else
                                        ConcentRate = 0.01D
                                    End If
                                Else
                                    ConcentRate = 1
                                End If

                                ' Empty slots fall to Case Else and score 1 from their placeholder
                                ' raw appeal.
                                Select Case MemberDe7(membernumber)
                                    Case "スコアアップ", "オーバーロード", "コンセントレーション"
                                        MemberDe2(membernumber) = TrueAppeal(MemberDe4(membernumber), MemberDe5(membernumber), MemberDe6(membernumber), ConcentRate, AblRateList(membernumber), ScoreUpCount, CInt(AblOverlap(membernumber + 1)), TypeMatchList(membernumber + 1))
                                    Case "コンボボーナス", "オールラウンド"
                                        MemberDe2(membernumber) = TrueAppeal(MemberDe4(membernumber), MemberDe5(membernumber), MemberDe6(membernumber), ConcentRate, AblRateList(membernumber), ComboCount, CInt(AblOverlap(membernumber + 1)), TypeMatchList(membernumber + 1))

                                    ' A focus slot uses 2.5 for a single-type unit, whereas the
                                    ' candidate's focus used 2.
                                    Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                                        Select Case TypeList(membernumber + 1)
                                            Case "キュート"
                                                If CoLeTotal >= 1 OrElse PaLeTotal >= 1 Then
                                                    ConcentRate = ConcentRate * 0
                                                ElseIf CuLeTotal >= 1 Then
                                                    ConcentRate = ConcentRate * 2.5
                                                End If
                                            Case "クール"
                                                If CuLeTotal >= 1 OrElse PaLeTotal >= 1 Then
                                                    ConcentRate = ConcentRate * 0
                                                ElseIf CoLeTotal >= 1 Then
                                                    ConcentRate = ConcentRate * 2.5
                                                End If
                                            Case "パッション"
                                                If CuLeTotal >= 1 OrElse CoLeTotal >= 1 Then
                                                    ConcentRate = ConcentRate * 0
                                                ElseIf PaLeTotal >= 1 Then
                                                    ConcentRate = ConcentRate * 2.5
                                                End If
                                        End Select

                                        MemberDe2(membernumber) = TrueAppeal(MemberDe4(membernumber), MemberDe5(membernumber), MemberDe6(membernumber), ConcentRate, AblRateList(membernumber), ScoreUpCount, CInt(AblOverlap(membernumber + 1)), TypeMatchList(membernumber + 1))

                                    Case "スキルブースト"

                                        ' A boost slot adds the bonus for the other three slots
                                        ' and for the candidate's computed appeal, using its own
                                        ' stored level.
                                        If MainRow.SklType & "" = "Cuプリンセス" OrElse GuestRow.SklType & "" = "Cuプリンセス" Then
                                            If TypeList(membernumber + 1) = "キュート" Then
                                                MemberDe2(membernumber) = MemberDe4(membernumber)
                                                For membernumber2 = 0 To 3
                                                    If membernumber = membernumber2 Then
                                                    Else
                                                        MemberDe2(membernumber) = MemberDe2(membernumber) + (0.65 + 0.015 * MemberDe5(membernumber)) * (0.65 + 0.015 * MemberDe5(membernumber)) * 0.12 * TrueAppeal(MemberDe4(membernumber2), MemberDe5(membernumber2), MemberDe6(membernumber2), ConcentRate, AblRateList(membernumber2), ComboCount, CInt(AblOverlap(membernumber2 + 1)), TypeMatchList(membernumber2 + 1))
                                                    End If
                                                Next
                                                MemberDe2(membernumber) = MemberDe2(membernumber) + (0.65 + 0.015 * MemberDe5(membernumber)) * (0.65 + 0.015 * MemberDe5(membernumber)) * 0.12 * MemberTrueAppeal
                                            Else
                                                MemberDe2(membernumber) = MemberDe4(membernumber)
                                            End If
                                        ElseIf MainRow.SklType & "" = "Coプリンセス" OrElse GuestRow.SklType & "" = "Coプリンセス" Then
                                            If TypeList(membernumber + 1) = "クール" Then
                                                MemberDe2(membernumber) = MemberDe4(membernumber)
                                                For membernumber2 = 0 To 3
                                                    If membernumber = membernumber2 Then
                                                    Else
                                                        MemberDe2(membernumber) = MemberDe2(membernumber) + (0.65 + 0.015 * MemberDe5(membernumber)) * (0.65 + 0.015 * MemberDe5(membernumber)) * 0.12 * TrueAppeal(MemberDe4(membernumber2), MemberDe5(membernumber2), MemberDe6(membernumber2), ConcentRate, AblRateList(membernumber2), ComboCount, CInt(AblOverlap(membernumber2 + 1)), TypeMatchList(membernumber2 + 1))
                                                    End If
                                                Next
                                                MemberDe2(membernumber) = MemberDe2(membernumber) + (0.65 + 0.015 * MemberDe5(membernumber)) * (0.65 + 0.015 * MemberDe5(membernumber)) * 0.12 * MemberTrueAppeal
                                            Else
                                                MemberDe2(membernumber) = MemberDe4(membernumber)
                                            End If
                                        ElseIf MainRow.SklType & "" = "Paプリンセス" OrElse GuestRow.SklType & "" = "Paプリンセス" Then
                                            If TypeList(membernumber + 1) = "パッション" Then
                                                MemberDe2(membernumber) = MemberDe4(membernumber)
                                                For membernumber2 = 0 To 3
                                                    If membernumber = membernumber2 Then
                                                    Else
                                                        MemberDe2(membernumber) = MemberDe2(membernumber) + (0.65 + 0.015 * MemberDe5(membernumber)) * (0.65 + 0.015 * MemberDe5(membernumber)) * 0.12 * TrueAppeal(MemberDe4(membernumber2), MemberDe5(membernumber2), MemberDe6(membernumber2), ConcentRate, AblRateList(membernumber2), ComboCount, CInt(AblOverlap(membernumber2 + 1)), TypeMatchList(membernumber2 + 1))
                                                    End If
                                                Next
                                                MemberDe2(membernumber) = MemberDe2(membernumber) + (0.65 + 0.015 * MemberDe5(membernumber)) * (0.65 + 0.015 * MemberDe5(membernumber)) * 0.12 * MemberTrueAppeal
                                            Else
                                                MemberDe2(membernumber) = MemberDe4(membernumber)
                                            End If
                                        Else
                                            MemberDe2(membernumber) = MemberDe4(membernumber)
                                            For membernumber2 = 0 To 3
                                                If membernumber = membernumber2 Then
                                                Else
                                                    MemberDe2(membernumber) = MemberDe2(membernumber) + (0.65 + 0.015 * MemberDe5(membernumber)) * (0.65 + 0.015 * MemberDe5(membernumber)) * 0.12 * TrueAppeal(MemberDe4(membernumber2), MemberDe5(membernumber2), MemberDe6(membernumber2), ConcentRate, AblRateList(membernumber2), ComboCount, CInt(AblOverlap(membernumber2 + 1)), TypeMatchList(membernumber2 + 1))
                                                End If
                                            Next
                                            MemberDe2(membernumber) = MemberDe2(membernumber) + (0.65 + 0.015 * MemberDe5(membernumber)) * (0.65 + 0.015 * MemberDe5(membernumber)) * 0.12 * MemberTrueAppeal
                                        End If

                                    Case Else
                                        MemberDe2(membernumber) = MemberDe4(membernumber)
                                End Select

                            Next

                            ' OverAppeal starts above any expected slot score; if no slot is
                            ' eligible it stays there, and the candidate cannot win the comparison
                            ' below. DeleteOneTickCounter has no initializer, so, as VB does for
                            ' block locals, it keeps its value from the previous candidate until a
                            ' slot is chosen.
                            Dim OverAppeal As Decimal = 1000000
                            Dim DeleteOneTickCounter As Integer

                            ' Finds the lowest-scoring slot that may be replaced. Protected slots
                            ' are: the only healer or only guard when those options are on; any
                            ' non-overload slot while overload exceeds the limit; every slot when
                            ' the candidate has concentration and concentration is excluded; and
                            ' any non-boost slot while more than one booster is present. Ties go
                            ' to the earliest slot because the comparison is strict.
                            For A1 = 0 To 3
                                If OverAppeal > MemberDe2(A1) Then
                                    If HealFlg = 1 AndAlso HealCount = 1 AndAlso (MemberDe7(A1) = "ライフ回復" OrElse MemberDe7(A1) = "オールラウンド") Then
                                        '回復維持
                                        System.Diagnostics.Debug.WriteLine("回復維持" & MemberRow(SearchName.Name) & "")
                                    ElseIf GuardFlg = 1 AndAlso GuardCount = 1 AndAlso MemberDe7(A1) = "ダメージガード" Then
                                        'ガード維持
                                        System.Diagnostics.Debug.WriteLine("ダメガ維持" & MemberRow(SearchName.Name) & "")
                                    ElseIf OverLoadCount > AutoFormationMaxOverloadUpDown.Value AndAlso MemberDe7(A1) <> "オーバーロード" Then
                                        'オバロ弾く
                                        System.Diagnostics.Debug.WriteLine("オバロ回避 " & MemberRow(SearchName.Name) & "")
                                    ElseIf IgnoreCoFlg = 1 AndAlso MemberRow(AblTgt.Name) & "" = "コンセントレーション" Then
                                        'コンセントレーション弾く
                                        System.Diagnostics.Debug.WriteLine("コンセ回避 " & MemberRow(SearchName.Name) & "")
                                    ElseIf BoostCount > 1 AndAlso MemberDe7(A1) <> "スキルブースト" Then
                                        'スキルブースト使用制限
                                        System.Diagnostics.Debug.WriteLine("スキブ制限 " & MemberRow(SearchName.Name) & "")
                                    Else
                                        'トリプル検索
                                        If MainRow(SklType.Name) & "" = "トリコロール" OrElse GuestRow(SklType.Name) & "" = "トリコロール" Then
                                            ' With a tricolor skill in the pair, a slot holding
                                            ' the unit's only idol of a type is not replaced, so
                                            ' all three types stay present.
                                            If CuLeTotal = 1 And TypeList(A1 + 1) = "キュート" Then
                                                '意図的にキュートトリプルの場合スキップ
                                            ElseIf CoLeTotal = 1 And TypeList(A1 + 1) = "クール" Then
                                                '意図的にクールトリプルの場合スキップ
                                            ElseIf PaLeTotal = 1 And TypeList(A1 + 1) = "パッション" Then
                                                '意図的にパッショントリプルの場合スキップ
                                            Else
                                                OverAppeal = MemberDe2(A1)
                                                DeleteOneTickCounter = A1
                                            End If
                                        Else
                                            OverAppeal = MemberDe2(A1)
                                            DeleteOneTickCounter = A1
                                        End If
                                    End If
                                End If
                            Next

                            ' The candidate replaces the chosen slot only when it scores strictly
                            ' higher. With MaxOverLoad 1, an overload candidate goes to SkipMem
                            ' instead.
                            If OverAppeal < MemberTrueAppeal Then
                                If IsDBNull(MemberRow(AblTgt.Name)) = False Then
                                    If MaxOverLoad = 1 AndAlso MemberRow(AblTgt.Name) = "オーバーロード" Then
                                        GoTo SkipMem
                                    End If
                                End If
NonSkip:
                                ' NonSkip applies the replacement. The removed slot's type and
                                ' categories are subtracted, while the candidate's tentative
                                ' counts stay. The placeholder types A to D match no case here.
                                Select Case TypeList(DeleteOneTickCounter + 1)
                                    Case "キュート"
                                        CuLeTotal = CuLeTotal - 1
                                    Case "クール"
                                        CoLeTotal = CoLeTotal - 1
                                    Case "パッション"
                                        PaLeTotal = PaLeTotal - 1
                                End Select

                                ' The slot's type entry becomes the candidate's type, so later
                                ' type checks see the new occupant.
                                TypeList(DeleteOneTickCounter + 1) = MemberRow.IdolType & ""

                                Select Case MemberDe7(DeleteOneTickCounter)
                                    Case "スコアアップ", "コンセントレーション"
                                        ScoreUpCount = ScoreUpCount - 1
                                    Case "コンボボーナス"
                                        'コンボボーナス
                                        ComboCount = ComboCount - 1
                                    Case "オーバーロード"
                                        ScoreUpCount = ScoreUpCount - 1
                                        JudgeCount = JudgeCount - 1
                                        OverLoadCount = OverLoadCount - 1
                                    Case "判定強化"
                                        '判定強化
                                        JudgeCount = JudgeCount - 1
                                    Case "コンボ継続"
                                        JudgeCount = JudgeCount - 1
                                    Case "ライフ回復"
                                        'ライフ回復
                                        HealCount = HealCount - 1
                                    Case "ダメージガード"
                                        'ダメージガード
                                        GuardCount = GuardCount - 1
                                    Case "オールラウンド"
                                        'オールラウンド
                                        ComboCount = ComboCount - 1
                                        HealCount = HealCount - 1
                                    Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                                        'フォーカス
                                        ScoreUpCount = ScoreUpCount - 1
                                        ComboCount = ComboCount - 1
                                    Case "スキルブースト"
                                        BoostCount = BoostCount - 1
                                End Select

                                ' The slot takes the candidate's raw appeal, its level after the
                                ' level-max rule, its effect, its target and its computed appeal.
                                MemberDe(DeleteOneTickCounter) = MemberRow(RevTotalApl.Name)
                                MemberDe4(DeleteOneTickCounter) = MemberRow(RevTotalApl.Name)
                                If IsDBNull(MemberRow(AblLv.Name)) Then
                                    MemberDe5(DeleteOneTickCounter) = 0
                                Else
                                    MemberDe5(DeleteOneTickCounter) = AbLvl
                                End If
                                MemberDe7(DeleteOneTickCounter) = MemberRow(AblTgt.Name) & ""

                                If IsDBNull(MemberRow(AblEff.Name)) Then
                                    MemberDe6(DeleteOneTickCounter) = 0
                                Else
                                    MemberDe6(DeleteOneTickCounter) = MemberRow(AblEff.Name)
                                End If

                                MemberDe2(DeleteOneTickCounter) = MemberTrueAppeal
                                System.Diagnostics.Debug.WriteLine(MemberName(MemberCount, DeleteOneTickCounter + 1) & " → " & MemberRow(SearchName.Name))
                                ' Slot index plus one gives the MemberName column, so slots 0 to 3
                                ' fill columns 1 to 4.
                                MemberName(MemberCount, DeleteOneTickCounter + 1) = MemberRow(SearchName.Name)
                                System.Diagnostics.Debug.WriteLine(MemberName(MemberCount, 0) & " , " & MemberName(MemberCount, 1) & " , " & MemberName(MemberCount, 2) & " , " & MemberName(MemberCount, 3) & " , " & MemberName(MemberCount, 4))

                                ' The candidate's interval, target, rate and type match move from
                                ' position 5 to the slot's position.
                                AblIntList(DeleteOneTickCounter + 1) = AblIntList(5)
                                AblTgtList(DeleteOneTickCounter + 1) = AblTgtList(5)
                                AblRateList(DeleteOneTickCounter + 1) = AblRateList(5)
                                TypeMatchList(DeleteOneTickCounter + 1) = TypeMatchList(5)
                            Else
                                '何も起きなかった場合
                                If IsDBNull(MemberRow(AblTgt.Name)) = False Then
                                    ' A losing candidate is still forced in when it is the unit's
                                    ' only healer or only guard. The counts already include the
                                    ' candidate, so a value of 1 means there is no other.
                                    If HealFlg = 1 AndAlso HealCount = 1 AndAlso (MemberRow(AblTgt.Name) = "ライフ回復" OrElse MemberRow(AblTgt.Name) = "オールラウンド") Then
                                        GoTo NonSkip
                                    ElseIf GuardFlg = 1 AndAlso GuardCount = 1 AndAlso MemberRow(AblTgt.Name) = "ダメージガード" Then
                                        GoTo NonSkip
                                    End If
                                End If

                                ' For tricolor pairs, the chosen slot is kept if it is the only
                                ' healer or guard. Otherwise, a candidate that is the only idol of
                                ' its type is forced in to complete the three types.
                                If MainRow(SklType.Name) & "" = "トリコロール" OrElse GuestRow(SklType.Name) & "" = "トリコロール" Then
                                    If HealFlg = 1 AndAlso HealCount = 1 AndAlso (MemberDe7(DeleteOneTickCounter) = "ライフ回復" OrElse MemberDe7(DeleteOneTickCounter) = "オールラウンド") Then
                                        GoTo SkipMem
                                    End If
                                    If GuardFlg = 1 AndAlso GuardCount = 1 AndAlso MemberDe7(DeleteOneTickCounter) = "ダメージガード" Then
                                        GoTo SkipMem
                                    End If
                                    If CuLeTotal = 1 AndAlso MemberRow.IdolType = "キュート" Then
                                        GoTo NonSkip
                                    End If
                                    If CoLeTotal = 1 AndAlso MemberRow.IdolType = "クール" Then
                                        GoTo NonSkip
                                    End If
                                    If PaLeTotal = 1 AndAlso MemberRow.IdolType = "パッション" Then
                                        GoTo NonSkip
                                    End If
                                End If
' SkipMem undoes the candidate's tentative type and category counts.
SkipMem:
                                Select Case MemberRow.IdolType & ""
                                    Case "キュート"
                                        CuLeTotal = CuLeTotal - 1
                                    Case "クール"
                                        CoLeTotal = CoLeTotal - 1
                                    Case "パッション"
                                        PaLeTotal = PaLeTotal - 1
                                End Select

                                Select Case MemberRow(AblTgt.Name) & ""
                                    Case "スコアアップ", "コンセントレーション"
                                        ScoreUpCount = ScoreUpCount - 1
                                    Case "コンボボーナス"
                                        'コンボボーナス
                                        ComboCount = ComboCount - 1
                                    Case "オーバーロード"
                                        ScoreUpCount = ScoreUpCount - 1
                                        JudgeCount = JudgeCount - 1
                                        OverLoadCount = OverLoadCount - 1
                                    Case "判定強化"
                                        '判定強化
                                        JudgeCount = JudgeCount - 1
                                    Case "コンボ継続"
                                        JudgeCount = JudgeCount - 1
                                    Case "ライフ回復"
                                        'ライフ回復
                                        HealCount = HealCount - 1
                                    Case "ダメージガード"
                                        'ダメージガード
                                        GuardCount = GuardCount - 1
                                    Case "オールラウンド"
                                        'オールラウンド
                                        ComboCount = ComboCount - 1
                                        HealCount = HealCount - 1
                                    Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                                        ScoreUpCount = ScoreUpCount - 1
                                        ComboCount = ComboCount - 1
                                    Case "スキルブースト"
                                        BoostCount = BoostCount - 1
                                End Select
                            End If
                        End If
                    Next

                    '編成を終えたらユニットの属性を数え直す
                    CuLeTotal = 0
                    ' After filling, the type counters are rebuilt as presence flags from
                    ' TypeList, skipping the sixth entry, which is the candidate scratch position.
                    ' For example, a Cute center, Cute and Cool slots and a Passion guest set all
                    ' three flags and give TrikoFlg 1. Only Cute and Cool give 2, and a single
                    ' type gives 0.
                    CoLeTotal = 0
                    PaLeTotal = 0
                    TrikoFlg = 0
                    JUSwitch = 0
                    Dim TypeCount As Integer = 0
                    For Each SlotType As String In TypeList
                        TypeCount = TypeCount + 1
                        If TypeCount = 6 Then
                        Else
                            Select Case SlotType
                                Case "キュート"
                                    CuLeTotal = 1
                                Case "クール"
                                    CoLeTotal = 1
                                Case "パッション"
                                    PaLeTotal = 1
                            End Select
                        End If
                    Next

                    If CuLeTotal >= 1 AndAlso CoLeTotal >= 1 AndAlso PaLeTotal >= 1 Then
                        TrikoFlg = 1
                    ElseIf CuLeTotal + CoLeTotal + PaLeTotal >= 2 Then
                        TrikoFlg = 2
                    End If
                    ' AppealCalc is run again with the final type mix, before the support value
                    ' and the final scores are computed.
                    AppealCalc(SetPtType, TrikoFlg)

                    ' MemberDe3 receives the center and the four slot names, but not the guest.
                    ' The returned support appeal is added to both totals.
                    For SupCount = 0 To 4
                        MemberDe3(SupCount) = MemberName(MemberCount, SupCount)
                    Next
                    SupportAppeal = ReSelectSuppportForAutoSelect(MemberDe3)

                    ' The final overlap uses only positions 0 to 4 and requires both the same
                    ' interval and the same ability target. This is stricter than the category
                    ' matching used while filling.
                    AblOverlap = {0, 0, 0, 0, 0, 0}
                    For OverlapCount1 = 0 To 4
                        For OverlapCount2 = 0 To 4
                            If AblIntList(OverlapCount1) = AblIntList(OverlapCount2) AndAlso AblTgtList(OverlapCount1) = AblTgtList(OverlapCount2) Then
                                AblOverlap(OverlapCount1) = AblOverlap(OverlapCount1) + 1
                            End If
                        Next
                    Next

                    ' Final re-score of the four slots with rate 1, the presence flags and the
                    ' final counts. The boost bonus uses MemberTrueAppeal as left by the last
                    ' candidate tried.
                    For A3 = 0 To 3
                        ConcentRate = 1
                        Select Case MemberDe7(A3)
                            Case "スコアアップ", "オーバーロード", "コンセントレーション"
                                MemberDe2(A3) = TrueAppeal(MemberDe4(A3), MemberDe5(A3), MemberDe6(A3), ConcentRate, AblRateList(A3), ScoreUpCount, CInt(AblOverlap(A3 + 1)), TypeMatchList(A3 + 1))
                            Case "コンボボーナス", "オールラウンド"
                                MemberDe2(A3) = TrueAppeal(MemberDe4(A3), MemberDe5(A3), MemberDe6(A3), ConcentRate, AblRateList(A3), ComboCount, CInt(AblOverlap(A3 + 1)), TypeMatchList(A3 + 1))
                            Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                                Select Case TypeList(A3 + 1)
                                    Case "キュート"
                                        If CoLeTotal >= 1 OrElse PaLeTotal >= 1 Then
                                            ConcentRate = ConcentRate * 0
                                        ElseIf CuLeTotal >= 1 Then
                                            ConcentRate = ConcentRate * 2.5
                                        End If
                                    Case "クール"
                                        If CuLeTotal >= 1 OrElse PaLeTotal >= 1 Then
                                            ConcentRate = ConcentRate * 0
                                        ElseIf CoLeTotal >= 1 Then
                                            ConcentRate = ConcentRate * 2.5
                                        End If
                                    Case "パッション"
                                        If CuLeTotal >= 1 OrElse CoLeTotal >= 1 Then
                                            ConcentRate = ConcentRate * 0
                                        ElseIf PaLeTotal >= 1 Then
                                            ConcentRate = ConcentRate * 2.5
                                        End If
                                End Select
                                MemberDe2(A3) = TrueAppeal(MemberDe4(A3), MemberDe5(A3), MemberDe6(A3), ConcentRate, AblRateList(A3), ScoreUpCount, CInt(AblOverlap(A3 + 1)), TypeMatchList(A3 + 1))
                            Case "スキルブースト"
                                MemberDe2(A3) = MemberDe4(A3)
                                For membernumber2 = 0 To 3
                                    If A3 = membernumber2 Then
                                    Else
                                        MemberDe2(A3) = MemberDe2(A3) + (0.65 + 0.015 * MemberDe5(A3)) * (0.65 + 0.015 * MemberDe5(A3)) * 0.12 * TrueAppeal(MemberDe4(membernumber2), MemberDe5(membernumber2), MemberDe6(membernumber2), ConcentRate, AblRateList(membernumber2), ComboCount, CInt(AblOverlap(membernumber2 + 1)), TypeMatchList(membernumber2 + 1))
                                    End If
                                Next
                                MemberDe2(A3) = MemberDe2(A3) + (0.65 + 0.015 * MemberDe5(A3)) * (0.65 + 0.015 * MemberDe5(A3)) * 0.12 * MemberTrueAppeal
                            Case Else
                                MemberDe2(A3) = MemberDe4(A3)
                        End Select
                    Next

                    'センターのアピール計算
                    Dim CenterRevAppeal As Decimal = MainRow(RevTotalApl.Name)
                    ' The center's level follows the same null and level-max rules as the members'
                    ' levels.
                    If IsDBNull(MainRow(AblLv.Name)) Then
                        AbLvl = 0
                    Else
                        If SetAblLvMax = 0 Then
                            AbLvl = MainRow(AblLv.Name)
                        Else
                            AbLvl = MainRow(AblLv.Name)
                            If AbLvl <= 10 Then
                                AbLvl = 10
                            End If
                        End If
                    End If
                    ConcentRate = 1

                    ' The center's computed appeal uses position 0 for overlap and type match. A
                    ' boost center adds the bonus for all four slots and for MemberTrueAppeal.
                    Select Case MainRow(AblTgt.Name) & ""
                        Case "スコアアップ", "オーバーロード", "コンセントレーション"
                            CenterTrueAppeal = TrueAppeal(MainRow(RevTotalApl.Name), AbLvl, MainRow(AblEff.Name), ConcentRate, MainRow(AblRate.Name), ScoreUpCount, CInt(AblOverlap(0)), TypeMatchList(0))
                        Case "コンボボーナス", "オールラウンド"
                            CenterTrueAppeal = TrueAppeal(MainRow(RevTotalApl.Name), AbLvl, MainRow(AblEff.Name), ConcentRate, MainRow(AblRate.Name), ComboCount, CInt(AblOverlap(0)), TypeMatchList(0))
                        Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                            Select Case MainRow(IdolType.Name) & ""
                                Case "キュート"
                                    If CoLeTotal >= 1 OrElse PaLeTotal >= 1 Then
                                        ConcentRate = ConcentRate * 0
                                    ElseIf CuLeTotal >= 1 Then
                                        ConcentRate = ConcentRate * 2.5
                                    End If
                                Case "クール"
                                    If CuLeTotal >= 1 OrElse PaLeTotal >= 1 Then
                                        ConcentRate = ConcentRate * 0
                                    ElseIf CoLeTotal >= 1 Then
                                        ConcentRate = ConcentRate * 2.5
                                    End If
                                Case "パッション"
                                    If CuLeTotal >= 1 OrElse CoLeTotal >= 1 Then
                                        ConcentRate = ConcentRate * 0
                                    ElseIf PaLeTotal >= 1 Then
                                        ConcentRate = ConcentRate * 2.5
                                    End If
                            End Select
                            CenterTrueAppeal = TrueAppeal(MainRow(RevTotalApl.Name), AbLvl, MainRow(AblEff.Name), ConcentRate, MainRow(AblRate.Name), ScoreUpCount, CInt(AblOverlap(0)), TypeMatchList(0))
                        Case "スキルブースト"
                            CenterTrueAppeal = MainRow(RevTotalApl.Name)
                            For membernumber = 0 To 3
                                CenterTrueAppeal = CenterTrueAppeal + (0.65 + 0.015 * AbLvl) * (0.65 + 0.015 * AbLvl) * 0.12 * TrueAppeal(MemberDe4(membernumber), MemberDe5(membernumber), MemberDe6(membernumber), ConcentRate, AblRateList(membernumber), ComboCount, CInt(AblOverlap(membernumber + 1)), TypeMatchList(membernumber + 1))
                            Next
                            CenterTrueAppeal = CenterTrueAppeal + (0.65 + 0.015 * AbLvl) * (0.65 + 0.015 * AbLvl) * 0.12 * MemberTrueAppeal
                        Case Else
                            CenterTrueAppeal = MainRow(RevTotalApl.Name)
                    End Select

                    ' The score rows start at zero, so these additions build each total from
                    ' scratch. TotalRevScoreLine sums support, raw center, the guest support value
                    ' and raw slots. CuTeScoreLine sums support, computed center, guest support
                    ' and computed slots. For example, support 3000, center 20000, guest 8000 and
                    ' four slots of 15000 give 91000.
                    Dim TotalBasicAppeal As Decimal
                    Dim GuestBasicAppeal As Decimal
                    TotalBasicAppeal = BasicAppeal
                    GuestBasicAppeal = BasicAppeal
                    TotalRevScoreLine(MemberCount) = TotalRevScoreLine(MemberCount) + SupportAppeal
                    TotalRevScoreLine(MemberCount) = TotalRevScoreLine(MemberCount) + CenterRevAppeal
                    CuTeScoreLine(MemberCount) = CuTeScoreLine(MemberCount) + SupportAppeal
                    CuTeScoreLine(MemberCount) = CuTeScoreLine(MemberCount) + CenterTrueAppeal
                    MemberEvaScore(MemberCount, 0) = CenterRevAppeal
                    GuestEvaScore(MemberCount, 0) = CenterTrueAppeal

                    If GuestSupFlg = 1 Then
                        MemberEvaScore(MemberCount, 5) = TotalBasicAppeal
                        GuestEvaScore(MemberCount, 5) = GuestBasicAppeal
                        TotalRevScoreLine(MemberCount) = TotalRevScoreLine(MemberCount) + TotalBasicAppeal
                        CuTeScoreLine(MemberCount) = CuTeScoreLine(MemberCount) + GuestBasicAppeal
                    End If

                    For RevCounterInt = 0 To 3
                        TotalRevScoreLine(MemberCount) = TotalRevScoreLine(MemberCount) + MemberDe(RevCounterInt)
                        CuTeScoreLine(MemberCount) = CuTeScoreLine(MemberCount) + MemberDe2(RevCounterInt)
                        MemberEvaScore(MemberCount, 1 + RevCounterInt) = MemberDe(RevCounterInt)
                        GuestEvaScore(MemberCount, 1 + RevCounterInt) = MemberDe2(RevCounterInt)
                    Next

                    System.Diagnostics.Debug.WriteLine("C:" & MemberName(MemberCount, 0) & " 2:" & MemberName(MemberCount, 1) & " 3:" & MemberName(MemberCount, 2))
                    System.Diagnostics.Debug.WriteLine("4:" & MemberName(MemberCount, 3) & " 5:" & MemberName(MemberCount, 4) & " G:" & GuestRow(IdolName.Name))
                    System.Diagnostics.Debug.WriteLine(" U:" & TotalRevScoreLine(MemberCount) & " T:" & CuTeScoreLine(MemberCount))

                    ' Only here is the row committed. Any Continue For above leaves MemberCount
                    ' unchanged.
                    MemberCount = MemberCount + 1

                    ' Without guest support, one guest per center is enough, because the guest's
                    ' support value is not added.
                    If GuestSupFlg = 0 Then
                        Exit For
                    End If
                Next

            Next

            ' Top-30 ranking. EvaMemberSupportRate2 holds the scores in descending order,
            ' SearchMemberNum the matching rows, and EvaMemberName the concatenated names. Index
            ' 30 is spare: it absorbs the entry shifted off the end and serves as a swap slot.
            Dim EvaMemberSupportRate2(30) As Decimal
            Dim SearchMemberNum(30) As Integer
            Dim EvaMemberName(30) As String

            Dim StrMemberSearchName(4) As String
            Dim NowMemberName2 As String

            NowMemberName2 = ""

            Dim CountLoopHien As Integer

            For CountLoopHien = 0 To 30
                EvaMemberName(CountLoopHien) = ""
            Next

            ' Scans every row. Unused rows hold Nothing, which VB treats as equal to an empty
            ' string, so they are skipped, along with rows whose fourth slot is empty.
            For CountLoopHien = 0 To 10000
                If MemberName(CountLoopHien, 0) = "" OrElse MemberName(CountLoopHien, 4) = "" Then
                Else
                    NowMemberName2 = ""
                    Dim CountLoopHien2 As Integer
                    For CountLoopHien2 = 0 To 4
                        StrMemberSearchName(CountLoopHien2) = MemberName(CountLoopHien, CountLoopHien2)
                        NowMemberName2 = NowMemberName2 & MemberName(CountLoopHien, CountLoopHien2)
                    Next
                    Dim CloneCounter As Integer = -1
                    Dim CloneCounter2 As Integer = 0

                    For CloneCounter3 = 0 To 10
                        For CloneCounter4 = 0 To 4
                            If EvaMemberName(CloneCounter3).Contains(StrMemberSearchName(CloneCounter4)) Then
                                CloneCounter2 = CloneCounter2 + 1
                            End If
                        Next
                        If CloneCounter2 = 5 Then
                            CloneCounter = CloneCounter3
                            Exit For
                        End If
                        CloneCounter2 = 0
                    Next

                    ' Inserts the row's computed total at the first position holding a lower score
                    ' and shifts the rest down one. An equal score does not insert; it replaces
                    ' that entry only if this row's raw center appeal is higher. For example,
                    ' scores 90, 85, 80 and a new 86 become 90, 86, 85, 80.
                    For MemberCounnnt = 0 To 29
                        If EvaMemberSupportRate2(MemberCounnnt) < CuTeScoreLine(CountLoopHien) Then
                            For CountMemberCount = 30 To MemberCounnnt + 1 Step -1
                                EvaMemberSupportRate2(CountMemberCount) = EvaMemberSupportRate2(CountMemberCount - 1)
                                SearchMemberNum(CountMemberCount) = SearchMemberNum(CountMemberCount - 1)
                                EvaMemberName(CountMemberCount) = EvaMemberName(CountMemberCount - 1)
                            Next
                            EvaMemberSupportRate2(MemberCounnnt) = CuTeScoreLine(CountLoopHien)
                            SearchMemberNum(MemberCounnnt) = CountLoopHien
                            EvaMemberName(MemberCounnnt) = NowMemberName2
                            Exit For
                        ElseIf EvaMemberSupportRate2(MemberCounnnt) = CuTeScoreLine(CountLoopHien) Then
                            If MemberEvaScore(SearchMemberNum(MemberCounnnt), 0) < MemberEvaScore(CountLoopHien, 0) Then
                                SearchMemberNum(MemberCounnnt) = CountLoopHien
                                EvaMemberName(MemberCounnnt) = NowMemberName2
                            End If
                            Exit For
                        End If
                    Next
                End If
            Next

            ' Orders the scores and row indices in descending order, using index 30 as the swap
            ' slot. EvaMemberName is not reordered.
            For MemberCount3 = 0 To 28
                For MemberCount4 = MemberCount3 + 1 To 29
                    If EvaMemberSupportRate2(MemberCount3) < EvaMemberSupportRate2(MemberCount4) Then
                        '対象リストを移動
                        EvaMemberSupportRate2(30) = EvaMemberSupportRate2(MemberCount3)
                        EvaMemberSupportRate2(MemberCount3) = EvaMemberSupportRate2(MemberCount4)
                        EvaMemberSupportRate2(MemberCount4) = EvaMemberSupportRate2(30)
                        SearchMemberNum(30) = SearchMemberNum(MemberCount3)
                        SearchMemberNum(MemberCount3) = SearchMemberNum(MemberCount4)
                        SearchMemberNum(MemberCount4) = SearchMemberNum(30)
                    End If
                Next
            Next

            ' The full name strings, guest included, are used to spot identical units.
            Dim StrMemberString(30) As String

            For A9 = 0 To 29
                For A10 = 0 To 5
                    If MemberName(SearchMemberNum(A9), A10) <> "" Then
                        StrMemberString(A9) = StrMemberString(A9) & MemberName(SearchMemberNum(A9), A10)
                    End If
                Next
            Next

            ' The evaluation options are set to match the formation options before UnitEVA runs,
            ' and all locks are cleared.
            If AutoFormationSkillLvMaxBox.Checked = True Then
                EvaAbl10CheckBox.Checked = True
            Else
                EvaAbl10CheckBox.Checked = False
            End If
            EvaMaxCheckBox.Checked = False
            For A14 = 0 To EvaLockCheckedListBox.Items.Count - 1
                EvaLockCheckedListBox.SetItemChecked(A14, False)
            Next

            '配列の宣言
            Dim EvaArySc(7) As Double
            Dim EvaMemberData(6) As IdolDBDataSet.IdolListRow
            Dim AllEvaSearch2(30) As Decimal
            Dim AllEvaSearch3(30) As Integer

            ' AllEvaSearch3 starts as a copy of the row indices, so the second ranking can be
            ' reordered without disturbing SearchMemberNum. Unfilled ranking entries hold row 0
            ' and so repeat the first unit.
            For A20 = 0 To 29
                AllEvaSearch3(A20) = SearchMemberNum(A20)
            Next

            ' Each of the top 30 is loaded into the member grid, recalculated and rated by
            ' UnitEVA, and element 7 of the result becomes the unit's score. EvaMemberData
            ' position 5 is left empty, and the guest goes in position 6.
            If AutoFormationIgnoreSkillCheckBox.Checked = False Then
                'スキルをものさしに上位30組を導き出した場合、真の総合スコアをユニット評価から取得する
                For A5 = 0 To 29
                    For A6 = 0 To 5
                        If MemberName(SearchMemberNum(A5), A6) <> "" Then
                            AppointMemberFromDB(MemberName(SearchMemberNum(A5), A6), A6)
                        End If
                    Next
                    AppealCalcFlow({1, 1, 1, 1, 1, 1, 1, 1}, SetPtType)
                    ' The rows are looked up by the SearchName now in each grid row, so positions
                    ' match what AppointMemberFromDB placed there.
                    EvaMemberData(0) = Me.IdolDBDataSet.IdolList.FindBySearchName(MemberDataGridView.Rows(0).Cells(MemberSearchName.Name).Value)
                    For A8 = 1 To 4
                        EvaMemberData(A8) = Me.IdolDBDataSet.IdolList.FindBySearchName(MemberDataGridView.Rows(A8).Cells(MemberSearchName.Name).Value)
                    Next
                    EvaMemberData(6) = Me.IdolDBDataSet.IdolList.FindBySearchName(MemberDataGridView.Rows(5).Cells(MemberSearchName.Name).Value)
                    EvaArySc = UnitEVA(EvaMemberData, 1)
                    AllEvaSearch2(A5) = EvaArySc(7)
                Next
            Else
                '他のスキルを完全無視して育成理論値が高いユニットを求める場合、初期の計算で真の総合スコアを取得しているのでそれを取得する
                For A22 = 0 To 29
                    ' When skills are ignored, the greedy totals are used directly as the scores.
                    AllEvaSearch2(A22) = EvaMemberSupportRate2(A22)
                Next
            End If

            '同じユニットがある場合は外す
            For A3 = 0 To 28
                ' A later duplicate's score is set to 0 so that it sinks to the bottom in the sort
                ' below. For example, repeated row-0 entries keep only their first copy.
                For A4 = A3 + 1 To 29
                    If StrMemberString(A3) = StrMemberString(A4) Then
                        AllEvaSearch2(A4) = 0
                    End If
                Next
            Next
            '順位の入れ替え
            For A3 = 0 To 28
                ' Sorts the re-rated units in descending order, moving the row indices with them.
                For A4 = A3 + 1 To 29
                    If AllEvaSearch2(A3) < AllEvaSearch2(A4) Then
                        AllEvaSearch2(30) = AllEvaSearch2(A3)
                        AllEvaSearch2(A3) = AllEvaSearch2(A4)
                        AllEvaSearch2(A4) = AllEvaSearch2(30)
                        AllEvaSearch3(30) = AllEvaSearch3(A3)
                        AllEvaSearch3(A3) = AllEvaSearch3(A4)
                        AllEvaSearch3(A4) = AllEvaSearch3(30)
                    End If
                Next
            Next

            ' The five best rows after re-rating. The first is shown, and the other four feed the
            ' optional second stage.
            Dim AutoMemberNum1 As Integer = AllEvaSearch3(0)
            Dim AutoMemberNum2 As Integer = AllEvaSearch3(1)
            Dim AutoMemberNum3 As Integer = AllEvaSearch3(2)
            Dim AutoMemberNum4 As Integer = AllEvaSearch3(3)
            Dim AutoMemberNum5 As Integer = AllEvaSearch3(4)

            '1番編成のメンバーをアピール値順に並べる
            Dim EvaMemberSupportRate4 As Decimal
            Dim EvaMemberSupportRate6 As String
            ' Exchange sort on positions 1 to 4 of the best unit, descending by computed appeal,
            ' moving raw appeal and names in step. The center and guest stay in place.
            For A11 = 1 To 4
                For A12 = 1 To 4
                    If GuestEvaScore(AutoMemberNum1, A11) > GuestEvaScore(AutoMemberNum1, A12) Then
                        EvaMemberSupportRate4 = GuestEvaScore(AutoMemberNum1, A11)
                        GuestEvaScore(AutoMemberNum1, A11) = GuestEvaScore(AutoMemberNum1, A12)
                        GuestEvaScore(AutoMemberNum1, A12) = EvaMemberSupportRate4
                        EvaMemberSupportRate4 = MemberEvaScore(AutoMemberNum1, A11)
                        MemberEvaScore(AutoMemberNum1, A11) = MemberEvaScore(AutoMemberNum1, A12)
                        MemberEvaScore(AutoMemberNum1, A12) = EvaMemberSupportRate4
                        EvaMemberSupportRate6 = MemberName(AutoMemberNum1, A11)
                        MemberName(AutoMemberNum1, A11) = MemberName(AutoMemberNum1, A12)
                        MemberName(AutoMemberNum1, A12) = EvaMemberSupportRate6
                    End If
                Next
            Next

            '成績の良い順に並び替え実施
            For A2 = 0 To 9
                ' Rows 0 to 9 show the greedy ranking and rows 10 to 19 the re-rated ranking.
                ' Scores are divided by 4000 and rounded to two decimals, so 91000 becomes 22.75.
                Me.AutoFormationDataGridView.Rows(A2).Cells(1).Value = Math.Round(EvaMemberSupportRate2(A2) / 4000, 2)
                Me.AutoFormationDataGridView.Rows(A2).Cells(2).Value = MemberName(SearchMemberNum(A2), 0)
                Me.AutoFormationDataGridView.Rows(A2).Cells(3).Value = MemberName(SearchMemberNum(A2), 1)
                Me.AutoFormationDataGridView.Rows(A2).Cells(4).Value = MemberName(SearchMemberNum(A2), 2)
                Me.AutoFormationDataGridView.Rows(A2).Cells(5).Value = MemberName(SearchMemberNum(A2), 3)
                Me.AutoFormationDataGridView.Rows(A2).Cells(6).Value = MemberName(SearchMemberNum(A2), 4)
                Me.AutoFormationDataGridView.Rows(A2).Cells(7).Value = MemberName(SearchMemberNum(A2), 5)
            Next

            For A13 = 10 To 19
                Me.AutoFormationDataGridView.Rows(A13).Cells(1).Value = Math.Round(AllEvaSearch2(A13 - 10) / 4000, 2)
                Me.AutoFormationDataGridView.Rows(A13).Cells(2).Value = MemberName(AllEvaSearch3(A13 - 10), 0)
                Me.AutoFormationDataGridView.Rows(A13).Cells(3).Value = MemberName(AllEvaSearch3(A13 - 10), 1)
                Me.AutoFormationDataGridView.Rows(A13).Cells(4).Value = MemberName(AllEvaSearch3(A13 - 10), 2)
                Me.AutoFormationDataGridView.Rows(A13).Cells(5).Value = MemberName(AllEvaSearch3(A13 - 10), 3)
                Me.AutoFormationDataGridView.Rows(A13).Cells(6).Value = MemberName(AllEvaSearch3(A13 - 10), 4)
                Me.AutoFormationDataGridView.Rows(A13).Cells(7).Value = MemberName(AllEvaSearch3(A13 - 10), 5)
            Next

            '1番編成は実際に参照したメンバーのステータスを表示別枠でサマリする
            CenterTypeLabel.Text = ""
            CenterTargetLabel.Text = ""
            CenterEffectLabel.Text = ""
            'アピール対象スキル計算系
            GuestTypeLabel.Text = ""
            GuestTargetLabel.Text = ""
            GuestEffectLabel.Text = ""

            Dim CountMember As Integer

            ' The best re-rated unit is loaded into grid rows 0 to 5, skipping empty names.
            For CountMember = 0 To 5
                If MemberName(AutoMemberNum1, CountMember) <> "" Then
                    AppointMemberFromDB(MemberName(AutoMemberNum1, CountMember), CountMember)
                End If
            Next

            AppealCalcFlow({1, 1, 1, 1, 1, 1, 1, 1}, SetPtType)
            ' SetAblLvButton.Tag is converted to Integer, and the level-max option overrides it
            ' with 1.
            Dim CalcScoreScoreUp As Integer = SetAblLvButton.Tag
            If AutoFormationSkillLvMaxBox.Checked = True Then
                CalcScoreScoreUp = 1
            End If
            CalcScore(CalcScoreScoreUp)

            Dim TimeDoubleNum2 As Double
            Dim TimeDoubleNum3 As Double
            Dim TimeDoubleNum4 As Double
            Dim TimeSpanNum3 As TimeSpan

            sw.Stop()

            TimeSpanNum3 = sw.Elapsed
            ' Under a minute, the label shows seconds plus tenths: milliseconds are divided by
            ' 100, rounded, then divided by 10. For example, 7.46 s gives 7 + Round(4.6)/10 = 7.5,
            ' and 7.96 s gives 7 + 1.0 = 8. Math.Round rounds halves to even, so 7.45 s shows 7.4.
            ' From one minute up, only minutes and whole seconds are shown.
            TimeDoubleNum2 = TimeSpanNum3.Minutes
            TimeDoubleNum3 = TimeSpanNum3.Seconds
            TimeDoubleNum4 = Math.Round(TimeSpanNum3.Milliseconds / 100) / 10
            Dim TimeSpanNum4 As TimeSpan

            ' Holds the first-stage time, so the second stage can add its own elapsed time after
            ' the stopwatch is reset.
            TimeSpanNum4 = TimeSpanNum3

            If TimeDoubleNum2 = 0 Then
                TimeDoubleNum3 = TimeDoubleNum3 + TimeDoubleNum4
                TestTimeLabel.Text = TimeDoubleNum3 & "秒"
            Else
                TestTimeLabel.Text = TimeDoubleNum2 & "分" & TimeDoubleNum3 & "秒"
            End If
            sw.Reset()

            ' TestCounter counts every candidate examined, across all pairs.
            TestCountLabel.Text = TestCounter
            EvaluationValueLabel.Text = Math.Round(AllEvaSearch2(0) / 4000, 2)
            AutoFormationProgressBar.Value = AutoFormationProgressBar.Maximum

            ' The multi-stage search runs only with the guard, heal and ignore-skill options off
            ' and CheckBox6 checked. Before it starts, the evaluation options and the potential
            ' button are set from the formation options.
            If AutoFormationGuardCheckBox.Checked = False AndAlso AutoFormationHealCheckBox.Checked = False AndAlso AutoFormationIgnoreSkillCheckBox.Checked = False AndAlso CheckBox6.Checked = True Then
                '自動編成V2
                If AutoFormationSkillLvMaxBox.Checked = True Then
                    EvaAbl10CheckBox.Checked = True
                Else
                    EvaAbl10CheckBox.Checked = False
                End If
                If AutoFormationMaxOverloadUpDown.Value = 0 Then
                    EvaIgnoreOLCheckBox.Checked = True
                Else
                    EvaIgnoreOLCheckBox.Checked = False
                End If
                If AutoFormationIgnoreConceCheckBox.Checked = True Then
                    EvaIgnoreConceCheckBox.Checked = True
                Else
                    EvaIgnoreConceCheckBox.Checked = False
                End If
                If AutoFormationPotentialSetBox.Checked = True Then
                    SetPotentialButton.Tag = 1
                    SetPotentialButton.Text = "ポテンシャル" & System.Environment.NewLine & SetPtVoUpDown.Value & "/" & SetPtDaUpDown.Value & "/" & SetPtViUpDown.Value & "/" & SetPtLifeUpDown.Value
                    SetPotentialButton.BackColor = Color.GreenYellow
                Else
                    SetPotentialButton.Tag = 0
                    SetPotentialButton.Text = "ポテンシャル" & System.Environment.NewLine & "通常"
                    SetPotentialButton.BackColor = SystemColors.Control
                End If
                AutoFormationStartButton.Text = "多段階編成中"
                ' Repaints the button at once, so the new text shows while the rounds run.
                AutoFormationStartButton.Refresh()
                sw.Start()
                System.Diagnostics.Debug.WriteLine("多段階編成中")
                Dim SearchMemberListMax2(5) As String
                For A15 = 0 To 5
                    ' Snapshot of the current grid names. It is the fallback restored whenever a
                    ' later round does not improve enough.
                    SearchMemberListMax2(A15) = MemberDataGridView.Rows(A15).Cells(MemberSearchName.Name).Value
                Next
                'ここまで現在のメンバーをメンバーサーチ用配列に代入
                '最大スコア値
                Dim MaxScoreValue2 As Decimal = CDec(AverageScoreLabel.Text) + CDec(MaxScoreLabel.Text) / 2
                '最終総合得点と初期化
                System.Diagnostics.Debug.WriteLine("1週目")
                ' The baseline is the average score plus half the max score, parsed from the
                ' labels with CDec, which throws if a label does not hold a number. A round counts
                ' as a success only if EasyEvaSys leaves a total at least 3000 above the baseline.
                ' For example, with a baseline of 100000, a result of 102500 restores the
                ' snapshot, while 103500 becomes the new baseline and snapshot.
                EasyEvaSys("AutoF", Nothing)
                Dim LastEvaScore2 As Decimal = CDec(AverageScoreLabel.Text) + CDec(MaxScoreLabel.Text) / 2
                If LastEvaScore2 < MaxScoreValue2 + 3000 Then
                    '初期アップより伸びなかった場合メンバーグリッドを初期化
                    System.Diagnostics.Debug.WriteLine("失敗")
                    Dim CountSearch As Integer
                    For CountSearch = 0 To 5
                        If SearchMemberListMax2(CountSearch) = "" Then
                            'バグ回避
                        Else
                            AppointMemberFromDB(SearchMemberListMax2(CountSearch), CountSearch)
                        End If
                    Next
                Else
                    '伸びた場合メンバー2番目以降の検証を開始
                    System.Diagnostics.Debug.WriteLine("成功")
                    MaxScoreValue2 = LastEvaScore2
                    Dim CountSearch As Integer
                    For CountSearch = 0 To 5
                        ' On success, the grid becomes the new snapshot.
                        SearchMemberListMax2(CountSearch) = MemberDataGridView.Rows(CountSearch).Cells(MemberSearchName.Name).Value
                    Next
                End If

                Dim CountSearch2 As Integer

                ' The elapsed time shown is the first-stage time plus this stage's stopwatch.
                TimeSpanNum3 = sw.Elapsed + TimeSpanNum4
                TimeDoubleNum2 = TimeSpanNum3.Minutes
                TimeDoubleNum3 = TimeSpanNum3.Seconds
                TimeDoubleNum4 = Math.Round(TimeSpanNum3.Milliseconds / 100) / 10

                If TimeDoubleNum2 = 0 Then
                    TimeDoubleNum3 = TimeDoubleNum3 + TimeDoubleNum4
                    TestTimeLabel.Text = TimeDoubleNum3 & "秒"
                Else
                    TestTimeLabel.Text = TimeDoubleNum2 & "分" & TimeDoubleNum3 & "秒"
                End If

                ' SearchRandomMember decides whether the next ranked unit is tried. It is set
                ' after a success, or after a failure when the next unit's re-rated value is
                ' positive and within 0.1 of the previous unit's.
                Dim SearchRandomMember As Integer = 0
                For CountSearch2 = 0 To 5
                    ' Round two starts from the second-ranked unit.
                    If MemberName(AutoMemberNum2, CountSearch2) <> "" Then
                        AppointMemberFromDB(MemberName(AutoMemberNum2, CountSearch2), CountSearch2)
                    End If
                Next
                System.Diagnostics.Debug.WriteLine("2週目")
                EasyEvaSys("AutoF", Nothing)
                LastEvaScore2 = CDec(AverageScoreLabel.Text) + CDec(MaxScoreLabel.Text) / 2

                If LastEvaScore2 < MaxScoreValue2 + 3000 Then
                    System.Diagnostics.Debug.WriteLine("失敗")
                    For CountSearch2 = 0 To 5
                        If SearchMemberListMax2(CountSearch2) = "" Then
                            'バグ回避
                        Else
                            AppointMemberFromDB(SearchMemberListMax2(CountSearch2), CountSearch2)
                        End If
                    Next
                    ' For example, re-rated values of 91000 for the second unit and 90999.95 for
                    ' the third are within 0.1, so the third unit is still tried after this
                    ' failure.
                    If AllEvaSearch2(2) > AllEvaSearch2(1) - 0.1 AndAlso AllEvaSearch2(2) > 0 Then
                        System.Diagnostics.Debug.WriteLine("同率につき追加")
                        SearchRandomMember = 1
                    End If
                Else
                    System.Diagnostics.Debug.WriteLine("成功")
                    SearchRandomMember = 1
                    MaxScoreValue2 = LastEvaScore2
                    For CountSearch2 = 0 To 5
                        SearchMemberListMax2(CountSearch2) = MemberDataGridView.Rows(CountSearch2).Cells(MemberSearchName.Name).Value
                    Next
                End If

                TimeSpanNum3 = sw.Elapsed + TimeSpanNum4
                TimeDoubleNum2 = TimeSpanNum3.Minutes
                TimeDoubleNum3 = TimeSpanNum3.Seconds
                TimeDoubleNum4 = Math.Round(TimeSpanNum3.Milliseconds / 100) / 10

                If TimeDoubleNum2 = 0 Then
                    TimeDoubleNum3 = TimeDoubleNum3 + TimeDoubleNum4
                    TestTimeLabel.Text = TimeDoubleNum3 & "秒"
                Else
                    TestTimeLabel.Text = TimeDoubleNum2 & "分" & TimeDoubleNum3 & "秒"
                End If

                ' Rounds three to five repeat the same load, evaluate, and keep-or-restore step
                ' with the next ranked unit. Each runs only if the previous round set the flag.
                If SearchRandomMember = 1 Then
                    SearchRandomMember = 0
                    For CountSearch2 = 0 To 5
                        If MemberName(AutoMemberNum3, CountSearch2) <> "" Then
                            AppointMemberFromDB(MemberName(AutoMemberNum3, CountSearch2), CountSearch2)
                        End If
                    Next
                    System.Diagnostics.Debug.WriteLine("3週目")
                    EasyEvaSys("AutoF", Nothing)
                    LastEvaScore2 = CDec(AverageScoreLabel.Text) + CDec(MaxScoreLabel.Text) / 2
                    If LastEvaScore2 < MaxScoreValue2 + 3000 Then
                        System.Diagnostics.Debug.WriteLine("失敗")
                        For CountSearch2 = 0 To 5
                            If SearchMemberListMax2(CountSearch2) = "" Then
                                'バグ回避
                            Else
                                AppointMemberFromDB(SearchMemberListMax2(CountSearch2), CountSearch2)
                            End If
                        Next
                        If AllEvaSearch2(3) > AllEvaSearch2(2) - 0.1 AndAlso AllEvaSearch2(3) > 0 Then
                            System.Diagnostics.Debug.WriteLine("同率につき追加")
                            SearchRandomMember = 1
                        End If
                    Else
                        System.Diagnostics.Debug.WriteLine("成功")
                        SearchRandomMember = 1
                        MaxScoreValue2 = LastEvaScore2
                        For CountSearch2 = 0 To 5
                            SearchMemberListMax2(CountSearch2) = MemberDataGridView.Rows(CountSearch2).Cells(MemberSearchName.Name).Value
                        Next
                    End If

                    TimeSpanNum3 = sw.Elapsed + TimeSpanNum4
                    TimeDoubleNum2 = TimeSpanNum3.Minutes
                    TimeDoubleNum3 = TimeSpanNum3.Seconds
                    TimeDoubleNum4 = Math.Round(TimeSpanNum3.Milliseconds / 100) / 10

                    If TimeDoubleNum2 = 0 Then
                        TimeDoubleNum3 = TimeDoubleNum3 + TimeDoubleNum4
                        TestTimeLabel.Text = TimeDoubleNum3 & "秒"
                    Else
                        TestTimeLabel.Text = TimeDoubleNum2 & "分" & TimeDoubleNum3 & "秒"
                    End If
                End If

                If SearchRandomMember = 1 Then
                    SearchRandomMember = 0
                    For CountSearch2 = 0 To 5
                        If MemberName(AutoMemberNum4, CountSearch2) <> "" Then
                            AppointMemberFromDB(MemberName(AutoMemberNum4, CountSearch2), CountSearch2)
                        End If
                    Next
                    System.Diagnostics.Debug.WriteLine("4週目")
                    EasyEvaSys("AutoF", Nothing)
                    LastEvaScore2 = CDec(AverageScoreLabel.Text) + CDec(MaxScoreLabel.Text) / 2

                    If LastEvaScore2 < MaxScoreValue2 + 3000 Then
                        System.Diagnostics.Debug.WriteLine("失敗")
                        For CountSearch2 = 0 To 5
                            If SearchMemberListMax2(CountSearch2) = "" Then
                                'バグ回避
                            Else
                                AppointMemberFromDB(SearchMemberListMax2(CountSearch2), CountSearch2)
                            End If
                        Next
                        If AllEvaSearch2(4) > AllEvaSearch2(3) - 0.1 AndAlso AllEvaSearch2(4) > 0 Then
                            System.Diagnostics.Debug.WriteLine("同率につき追加")
                            SearchRandomMember = 1
                        End If
                    Else
                        System.Diagnostics.Debug.WriteLine("成功")
                        SearchRandomMember = 1
                        MaxScoreValue2 = LastEvaScore2
                        For CountSearch2 = 0 To 5
                            SearchMemberListMax2(CountSearch2) = MemberDataGridView.Rows(CountSearch2).Cells(MemberSearchName.Name).Value
                        Next
                    End If

                    TimeSpanNum3 = sw.Elapsed + TimeSpanNum4
                    TimeDoubleNum2 = TimeSpanNum3.Minutes
                    TimeDoubleNum3 = TimeSpanNum3.Seconds
                    TimeDoubleNum4 = Math.Round(TimeSpanNum3.Milliseconds / 100) / 10

                    If TimeDoubleNum2 = 0 Then
                        TimeDoubleNum3 = TimeDoubleNum3 + TimeDoubleNum4
                        TestTimeLabel.Text = TimeDoubleNum3 & "秒"
                    Else
                        TestTimeLabel.Text = TimeDoubleNum2 & "分" & TimeDoubleNum3 & "秒"
                    End If
                End If

                If SearchRandomMember = 1 Then
                    SearchRandomMember = 0
                    For CountSearch2 = 0 To 5
                        If MemberName(AutoMemberNum5, CountSearch2) <> "" Then
                            AppointMemberFromDB(MemberName(AutoMemberNum5, CountSearch2), CountSearch2)
                        End If
                    Next
                    System.Diagnostics.Debug.WriteLine("5週目")
                    EasyEvaSys("AutoF", Nothing)
                    LastEvaScore2 = CDec(AverageScoreLabel.Text) + CDec(MaxScoreLabel.Text) / 2

                    If LastEvaScore2 < MaxScoreValue2 + 3000 Then
                        System.Diagnostics.Debug.WriteLine("失敗")
                        For CountSearch2 = 0 To 5
                            If SearchMemberListMax2(CountSearch2) = "" Then
                                'バグ回避
                            Else
                                AppointMemberFromDB(SearchMemberListMax2(CountSearch2), CountSearch2)
                            End If
                        Next
                    Else
                        System.Diagnostics.Debug.WriteLine("成功")
                        SearchRandomMember = 1
                        MaxScoreValue2 = LastEvaScore2
                        For CountSearch = 0 To 5
                            SearchMemberListMax2(CountSearch) = MemberDataGridView.Rows(CountSearch).Cells(MemberSearchName.Name).Value
                        Next
                    End If

                End If

                AutoFormationProgressBar.Value = AutoFormationProgressBar.Maximum
                ' The button text is changed only inside this branch, so it is restored here. The
                ' grid now holds the best unit found; it is recalculated, scored and rated again
                ' so the labels match it.
                AutoFormationStartButton.Text = "自動編成開始"
                '1番編成は実際に参照したメンバーのステータスを表示別枠でサマリする
                AppealCalcFlow({1, 1, 1, 1, 1, 1, 1, 1}, SetPtType)
                CalcScore(CalcScoreScoreUp)
                EvaMemberData(0) = Me.IdolDBDataSet.IdolList.FindBySearchName(MemberDataGridView.Rows(0).Cells(MemberSearchName.Name).Value)
                For A16 = 1 To 4
                    EvaMemberData(A16) = Me.IdolDBDataSet.IdolList.FindBySearchName(MemberDataGridView.Rows(A16).Cells(MemberSearchName.Name).Value)
                Next
                EvaMemberData(6) = Me.IdolDBDataSet.IdolList.FindBySearchName(MemberDataGridView.Rows(5).Cells(MemberSearchName.Name).Value)
                EvaArySc = UnitEVA(EvaMemberData, 1)
                EvaluationValueLabel.Text = Math.Round(EvaArySc(7) / 4000, 2)

                sw.Stop()

                TimeSpanNum3 = sw.Elapsed + TimeSpanNum4
                TimeDoubleNum2 = TimeSpanNum3.Minutes
                TimeDoubleNum3 = TimeSpanNum3.Seconds
                TimeDoubleNum4 = Math.Round(TimeSpanNum3.Milliseconds / 100) / 10

                If TimeDoubleNum2 = 0 Then
                    TimeDoubleNum3 = TimeDoubleNum3 + TimeDoubleNum4
                    TestTimeLabel.Text = TimeDoubleNum3 & "秒"
                Else
                    TestTimeLabel.Text = TimeDoubleNum2 & "分" & TimeDoubleNum3 & "秒"
                End If
                sw.Reset()

            End If

            ' The summary lists grid rows 0 to 5, and the guest line appears only when the guest
            ' contributes.
            If GuestSupFlg = 1 Then
                MessageBox.Show("以下のメンバーでユニットを編成しました" & System.Environment.NewLine & System.Environment.NewLine & MemberDataGridView.Rows(0).Cells(MemberSearchName.Name).Value & " (センター)" & System.Environment.NewLine & MemberDataGridView.Rows(1).Cells(MemberSearchName.Name).Value & System.Environment.NewLine & MemberDataGridView.Rows(2).Cells(MemberSearchName.Name).Value & System.Environment.NewLine & MemberDataGridView.Rows(3).Cells(MemberSearchName.Name).Value & System.Environment.NewLine & MemberDataGridView.Rows(4).Cells(MemberSearchName.Name).Value & System.Environment.NewLine & MemberDataGridView.Rows(5).Cells(MemberSearchName.Name).Value & " (ゲスト)", "自動編成結果", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("以下のメンバーでユニットを編成しました" & System.Environment.NewLine & System.Environment.NewLine & MemberDataGridView.Rows(0).Cells(MemberSearchName.Name).Value & " (センター)" & System.Environment.NewLine & MemberDataGridView.Rows(1).Cells(MemberSearchName.Name).Value & System.Environment.NewLine & MemberDataGridView.Rows(2).Cells(MemberSearchName.Name).Value & System.Environment.NewLine & MemberDataGridView.Rows(3).Cells(MemberSearchName.Name).Value & System.Environment.NewLine & MemberDataGridView.Rows(4).Cells(MemberSearchName.Name).Value, "自動編成結果", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Finally
            ' Runs on every exit path, including the early Exit Sub calls and exceptions;
            ' exceptions still propagate afterwards, since there is no Catch.
            IdolDataGridView.Enabled = True

            ' Resumes drawing for the two controls suspended at the start.
            ResumeRedraw(CenterGroup)
            ResumeRedraw(IdolDataGridView)
            CenterGroup.Enabled = True
            EventGroup.Enabled = True
            MusicGroup.Enabled = True
            RoomGroup.Enabled = True
            AppealBox.Enabled = True
            SimpleScoreBox.Enabled = True
            DetailScoreBox.Enabled = True
            MemberTab.Enabled = True
            IdolListTab.Enabled = True
            VersionLabel.Enabled = True
            SetAblLvButton.Enabled = True
            SetPotentialButton.Enabled = True
            CaptureButton.Enabled = True
            CopyButton.Enabled = True
            CenterGroup.Refresh()

        End Try
    End Sub

End Class
