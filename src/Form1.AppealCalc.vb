' Recalculates the effective appeal and life figures for every idol in the idol list, then writes
' them back into the bound data rows. Each stat starts from the idol's base value plus a potential
' bonus looked up by potential level and rarity. The result is multiplied by a per-type factor
' built from the manager band, the center and guest skills, the room bonuses and the event bonus.
' The types present in the member grid decide whether tricolor and princess skills count. The
' grid's selected row is saved by name before the rewrite and selected again afterwards.
Imports System.IO.Compression
Imports System.Media
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SetPtFlg = 1 makes every idol use the potential levels from the set-point up-down controls
    ''' instead of each idol's stored potential. TriFlg = 1 treats the team as tricolor with all
    ''' three types present. TriFlg = 2 marks all three types as present but leaves the tricolor
    ''' flag as computed from the members.
    ''' </summary>
    Private Sub AppealCalc(Optional ByVal SetPtFlg As Int32 = 0, Optional ByVal TriFlg As Int32 = 0)
        'SetPttFlag:0ならゲスト値、1ならプレイヤーセット枠値を使用

        Dim sw As New Stopwatch
        ' Times the whole recalculation; the elapsed time is written to the console at the end.
        sw.Start()

        'status
        'Da:ダンス
        'Vo:ボーカル
        'Vi:ビジュアル
        'Life:ライフ

        'パラメータstring
        Dim val_Ce_Type As String
        Dim val_Ce_Target As String
        Dim val_Gu_Type As String
        Dim val_Gu_Target As String
        Dim val_Event_Target As String
        Dim val_Event_Type As String
        Dim val_Event_Groove As String
        Dim val_MusicType As String
        Dim val_Mband_Target As String
        'パラメータDecimal
        Dim val_Ce_Effect As Decimal
        ' The effect values become fractions after division by 100, so "30" in a label turns into
        ' 0.3 and is later added to a multiplier base of 1.
        Dim val_Gu_Effect As Decimal
        Dim val_Room_Cu As Decimal
        Dim val_Room_Co As Decimal
        Dim val_Room_Pa As Decimal
        Dim val_Event_Effect As Decimal
        Dim val_Mband_Effect As Decimal

        Dim TotalMemSts As Decimal = 0

        'カーソル選択保存
        Dim s As String = ""
        ' Remembers the name of the first selected idol, because rewriting the rows below can
        ' disturb the grid's selection. An empty string means nothing was selected, and the
        ' selection is then not restored.
        If Me.IdolDataGridView.SelectedRows.Count > 0 Then
            s = CStr(Me.IdolDataGridView.SelectedRows(0).Cells(SearchName.Name).Value)
        End If
        ' Selection is cleared before the bound rows change, and the saved name is used to
        ' reselect afterwards.
        Me.IdolDataGridView.ClearSelection()

        '補正の強さ修正
        Dim NdMgVo(3, 10) As Decimal
        Dim NdMgSup(3, 10) As Decimal
        ' The array literal replaces the declared shape, so the table is 11 rows (potential level
        ' 0 to 10) by 4 columns (rarity N, R, SR, SSR). For example, an SR idol (column 2) at
        ' potential 3 gets +180 added to an appeal stat before multipliers.
        NdMgVo = {{0, 0, 0, 0},
                  {80, 60, 60, 40},
                  {160, 120, 120, 80},
                  {250, 180, 180, 120},
                  {340, 255, 250, 170},
                  {440, 330, 320, 220},
                  {540, 405, 390, 270},
                  {650, 480, 460, 320},
                  {760, 570, 540, 380},
                  {880, 660, 620, 440},
                  {1000, 750, 700, 500}}

        ' Life bonus table with the same layout: rows are potential level 0 to 10, columns are
        ' rarity N to SSR. For example, an SSR idol at potential 7 gets +13 life.
        NdMgSup = {{0, 0, 0, 0},
                   {1, 1, 1, 1},
                   {2, 2, 2, 2},
                   {3, 3, 4, 4},
                   {4, 4, 6, 6},
                   {5, 5, 8, 8},
                   {6, 6, 10, 10},
                   {7, 8, 12, 13},
                   {9, 10, 14, 16},
                   {11, 12, 17, 19},
                   {13, 14, 20, 22}}

        'ゲストポイントの強さ修正
        Dim StsAddWnk(3) As Decimal

        ' StsAddWnk holds the potential levels (vocal, dance, visual, life) used for the
        ' guest-view columns SupVoGr, SupDaGr, SupViGr and Backup2. They come from the set-point
        ' controls when SetPtFlg = 1 and from the guest text boxes otherwise.
        If SetPtFlg = 1 Then
            StsAddWnk(0) = SetPtVoUpDown.Value
            StsAddWnk(1) = SetPtDaUpDown.Value
            StsAddWnk(2) = SetPtViUpDown.Value
            StsAddWnk(3) = SetPtLifeUpDown.Value
        Else
            'ゲストからWink
            Decimal.TryParse(GuestVoPtBox.Text, StsAddWnk(0))
            ' A box that does not parse leaves its level at 0, which selects the zero row of the
            ' bonus tables.
            Decimal.TryParse(GuestDaPtBox.Text, StsAddWnk(1))
            Decimal.TryParse(GuestViPtBox.Text, StsAddWnk(2))
            Decimal.TryParse(GuestLifePtBox.Text, StsAddWnk(3))
        End If

        '曲属性を設定：セトリ時はセトリの時に選ばれたグルーヴを優先
        val_MusicType = MusicTypeBox.Text
        ' A non-empty event groove overrides the song type. The chosen text decides which type
        ' rows receive the manager band bonus.
        If EventGrooveBox.Text <> "" Then
            val_MusicType = EventGrooveBox.Text
        End If

        'マネバン設定
        val_Mband_Target = "全アピール"
        ' The manager band always adds 0.3 to the three appeal columns of the matching type. The
        ' target string is stored, but the application below is hard-coded to the appeal columns.
        val_Mband_Effect = 0.3

        'トリコロール設定
        '全タイプ条件の特殊演算のためのフラグ
        Dim flgTric As Int32
        Dim flgCuType As Int32
        Dim flgCoType As Int32
        Dim flgPaType As Int32

        flgCuType = 0
        flgCoType = 0
        flgPaType = 0
        ' Scans the current members and raises a flag for each of the three types found. Rows with
        ' any other type text set no flag.
        For Each r As DataGridViewRow In MemberDataGridView.Rows
            If r.Cells(MemberIdolType.Name).Value = "キュート" Then
                flgCuType = 1
            ElseIf r.Cells(MemberIdolType.Name).Value = "クール" Then
                flgCoType = 1
            ElseIf r.Cells(MemberIdolType.Name).Value = "パッション" Then
                flgPaType = 1
            End If
        Next

        ' The product is 1 only when all three type flags are 1, so flgTric means the members
        ' cover every type.
        flgTric = flgCuType * flgCoType * flgPaType

        'トリコロール用
        If flgCuType = 1 AndAlso flgCoType = 1 AndAlso flgPaType = 1 Then
            flgTric = 1
        End If

        'タイプ数を要素設定
        If TriFlg = 1 Then
            'トリコロール計算の場合（ヘブンスタジオ～ピノプリのオープンハート）
            flgTric = 1
            ' TriFlg = 1 forces the tricolor state regardless of the actual members, so tricolor
            ' skills are always accepted and princess skills always fail.
            flgCuType = 1
            flgCoType = 1
            flgPaType = 1
        ElseIf TriFlg = 2 Then
            '全タイプの時
            flgCuType = 1
            flgCoType = 1
            flgPaType = 1
        End If

        'センターパラメータ――――――――――
        '効果を％から数値へ直す
        val_Ce_Type = CenterTypeLabel.Text
        val_Ce_Target = CenterTargetLabel.Text
        ' An unparsable effect label gives 0, so the center contributes nothing.
        Decimal.TryParse(CenterEffectLabel.Text, val_Ce_Effect)
        val_Ce_Effect = val_Ce_Effect / 100

        ' Colors are reset to black on every run, so a red warning from an earlier run disappears
        ' once the skill becomes valid again.
        CenterTypeLabel.ForeColor = Color.Black
        CenterTargetLabel.ForeColor = Color.Black
        CenterEffectLabel.ForeColor = Color.Black

        ' A tricolor center is valid only when all three types are present. It is then rewritten
        ' as 全タイプ so the generic branch below applies it to every type row. Otherwise its effect
        ' is zeroed and the labels turn red.
        If CenterTypeLabel.Text.Contains("トリコロール") Then
            If flgTric = 0 Then
                'トリコロール表記かつトリコロールメンバーでなかったら無効
                val_Ce_Effect = 0
                CenterTypeLabel.ForeColor = Color.Red
                CenterTargetLabel.ForeColor = Color.Red
                CenterEffectLabel.ForeColor = Color.Red
            Else
                val_Ce_Type = "全タイプ"
            End If

        ElseIf CenterTypeLabel.Text.Contains("プリンセス") Then
            ' A princess center requires that no member of another type is present. An empty
            ' member grid therefore keeps it valid. When valid, it is rewritten to its single
            ' type. A label that contains プリンセス but matches none of the three cases keeps its raw
            ' text, and that text matches no type case below, so it adds nothing.
            Select Case CenterTypeLabel.Text
                Case "Cuプリンセス"
                    If flgCoType = 1 OrElse flgPaType = 1 Then
                        'クール・パッションメンバーが含まれているときCuプリンセスは無効化
                        val_Ce_Effect = 0
                        CenterTypeLabel.ForeColor = Color.Red
                        CenterTargetLabel.ForeColor = Color.Red
                        CenterEffectLabel.ForeColor = Color.Red
                    Else
                        val_Ce_Type = "キュート"
                    End If
                Case "Coプリンセス"
                    If flgCuType = 1 OrElse flgPaType = 1 Then
                        'キュート・パッションメンバーが含まれているときCoプリンセスは無効化
                        val_Ce_Effect = 0
                        CenterTypeLabel.ForeColor = Color.Red
                        CenterTargetLabel.ForeColor = Color.Red
                        CenterEffectLabel.ForeColor = Color.Red
                    Else
                        val_Ce_Type = "クール"
                    End If
                Case "Paプリンセス"
                    If flgCuType = 1 OrElse flgCoType = 1 Then
                        'キュート・クールメンバーが含まれているときPaプリンセスは無効化
                        val_Ce_Effect = 0
                        CenterTypeLabel.ForeColor = Color.Red
                        CenterTargetLabel.ForeColor = Color.Red
                        CenterEffectLabel.ForeColor = Color.Red
                    Else
                        val_Ce_Type = "パッション"
                    End If
            End Select
        End If

        'ゲストパラメータ――――――――――
        '効果を％から数値へ直す
        val_Gu_Type = GuestTypeLabel.Text
        val_Gu_Target = GuestTargetLabel.Text
        ' The guest skill goes through the same parse, reset-to-black and validity rules as the
        ' center, and its validity is judged against the same member flags.
        Decimal.TryParse(GuestEffectLabel.Text, val_Gu_Effect)
        val_Gu_Effect = val_Gu_Effect / 100

        GuestTypeLabel.ForeColor = Color.Black
        GuestTargetLabel.ForeColor = Color.Black
        GuestEffectLabel.ForeColor = Color.Black

        '各パラメータ整え
        If GuestTypeLabel.Text.Contains("トリコロール") Then
            ' When the guest's tricolor condition fails, only the guest effect is zeroed. The
            ' center result computed above is unaffected.
            If flgTric = 0 Then
                '手入力でトリコロール表記かつトリコロールメンバーでなかったら無効
                val_Gu_Effect = 0
                GuestTypeLabel.ForeColor = Color.Red
                GuestTargetLabel.ForeColor = Color.Red
                GuestEffectLabel.ForeColor = Color.Red
            Else
                val_Gu_Type = "全タイプ"
            End If
        ElseIf GuestTypeLabel.Text.Contains("プリンセス") Then
            ' Same princess rule as the center: any member of another type zeroes the effect and
            ' marks the guest labels red.
            Select Case GuestTypeLabel.Text
                Case "Cuプリンセス"
                    If flgCoType = 1 OrElse flgPaType = 1 Then
                        'クール・パッションメンバーが含まれているときCuプリンセスは無効化
                        val_Gu_Effect = 0
                        GuestTypeLabel.ForeColor = Color.Red
                        GuestTargetLabel.ForeColor = Color.Red
                        GuestEffectLabel.ForeColor = Color.Red
                    Else
                        val_Gu_Type = "キュート"
                    End If
                Case "Coプリンセス"
                    If flgCuType = 1 OrElse flgPaType = 1 Then
                        'キュート・パッションメンバーが含まれているときCoプリンセスは無効化
                        val_Gu_Effect = 0
                        GuestTypeLabel.ForeColor = Color.Red
                        GuestTargetLabel.ForeColor = Color.Red
                        GuestEffectLabel.ForeColor = Color.Red
                    Else
                        val_Gu_Type = "クール"
                    End If
                Case "Paプリンセス"
                    If flgCuType = 1 OrElse flgCoType = 1 Then
                        'キュート・クールメンバーが含まれているときPaプリンセスは無効化
                        val_Gu_Effect = 0
                        GuestTypeLabel.ForeColor = Color.Red
                        GuestTargetLabel.ForeColor = Color.Red
                        GuestEffectLabel.ForeColor = Color.Red
                    Else
                        val_Gu_Type = "パッション"
                    End If
            End Select
        End If

        'ルームパラメータ――――――――――
        '全部％から数値へ直す
        val_Room_Cu = Me.RoomCuUpDown.Value / 100
        val_Room_Co = Me.RoomCoUpDown.Value / 100
        val_Room_Pa = Me.RoomPaUpDown.Value / 100

        'イベントパラメータ――――――――――
        '効果を％から数値へ直す
        val_Event_Type = Me.EventTypeBox.Text
        val_Event_Target = Me.EventTargetBox.Text
        ' The event effect is applied below only when its type and target are both filled in and
        ' the effect is above zero.
        val_Event_Effect = Me.EventEffectUpDown.Value / 100
        val_Event_Groove = Me.EventGrooveBox.Text

        '値の器を用意
        '0:キュート 1:クール 2:パッション
        '第二要素：0:ボーカル 1:ダンス 2:ビジュアル 3:ライフ
        Dim ValAddMem(2, 3) As Decimal
        Dim SupValAddMem(2, 3) As Decimal
        ' Every cell starts at 1, so each bonus below adds to a multiplier. For example, for a
        ' Cute idol on a Cute song with a Cute all-appeal center at 50% and a 10% cute room, the
        ' vocal multiplier becomes 1 + 0.3 + 0.5 + 0.1 = 1.9. SupValAddMem only ever receives the
        ' manager band and event bonuses.
        For i = 0 To 2
            For k = 0 To 3
                ValAddMem(i, k) = 1
                SupValAddMem(i, k) = 1
            Next
        Next
        ' Column 3 (life) is excluded from the manager band. A song type other than these four
        ' gives no manager band bonus to any row.
        Select Case val_MusicType
            Case "全タイプ"
                'マネバンのタイプ特効は無し
                For i = 0 To 2
                    For k = 0 To 2
                        ValAddMem(i, k) += val_Mband_Effect
                        SupValAddMem(i, k) += val_Mband_Effect
                    Next
                Next
            Case "キュート"
                For k = 0 To 2
                    ValAddMem(0, k) += val_Mband_Effect
                    SupValAddMem(0, k) += val_Mband_Effect
                Next
            Case "クール"
                For k = 0 To 2
                    ValAddMem(1, k) += val_Mband_Effect
                    SupValAddMem(1, k) += val_Mband_Effect
                Next
            Case "パッション"
                For k = 0 To 2
                    ValAddMem(2, k) += val_Mband_Effect
                    SupValAddMem(2, k) += val_Mband_Effect
                Next
        End Select

        'タイプ効果適応範囲によって条件場合分け：値の器へ
        'センター対象
        Select Case val_Ce_Type
            ' For 全タイプ the center effect is added to the targeted column of all three type rows.
            ' 全アピール covers columns 0 to 2, and ライフ covers column 3 only.
            Case "全タイプ"
                Select Case val_Ce_Target
                    Case "ボーカル"
                        For i = 0 To 2
                            ValAddMem(i, 0) += val_Ce_Effect
                        Next
                    Case "ダンス"
                        For i = 0 To 2
                            ValAddMem(i, 1) += val_Ce_Effect
                        Next
                    Case "ビジュアル"
                        For i = 0 To 2
                            ValAddMem(i, 2) += val_Ce_Effect
                        Next
                    Case "全アピール"
                        For i = 0 To 2
                            For k = 0 To 2
                                ValAddMem(i, k) += val_Ce_Effect
                            Next
                        Next
                    Case "ライフ"
                        For i = 0 To 2
                            ValAddMem(i, 3) += val_Ce_Effect
                        Next
                End Select
            ' For a single type, only that type's row is changed. A target text outside the five
            ' cases adds nothing.
            Case "キュート"
                Select Case val_Ce_Target
                    Case "ボーカル"
                        ValAddMem(0, 0) += val_Ce_Effect
                    Case "ダンス"
                        ValAddMem(0, 1) += val_Ce_Effect
                    Case "ビジュアル"
                        ValAddMem(0, 2) += val_Ce_Effect
                    Case "全アピール"
                        For k = 0 To 2
                            ValAddMem(0, k) += val_Ce_Effect
                        Next
                    Case "ライフ"
                        ValAddMem(0, 3) += val_Ce_Effect
                End Select
            Case "クール"
                Select Case val_Ce_Target
                    Case "ボーカル"
                        ValAddMem(1, 0) += val_Ce_Effect
                    Case "ダンス"
                        ValAddMem(1, 1) += val_Ce_Effect
                    Case "ビジュアル"
                        ValAddMem(1, 2) += val_Ce_Effect
                    Case "全アピール"
                        For k = 0 To 2
                            ValAddMem(1, k) += val_Ce_Effect
                        Next
                    Case "ライフ"
                        ValAddMem(1, 3) += val_Ce_Effect
                End Select
            Case "パッション"
                Select Case val_Ce_Target
                    Case "ボーカル"
                        ValAddMem(2, 0) += val_Ce_Effect
                    Case "ダンス"
                        ValAddMem(2, 1) += val_Ce_Effect
                    Case "ビジュアル"
                        ValAddMem(2, 2) += val_Ce_Effect
                    Case "全アピール"
                        For k = 0 To 2
                            ValAddMem(2, k) += val_Ce_Effect
                        Next
                    Case "ライフ"
                        ValAddMem(2, 3) += val_Ce_Effect
                End Select
        End Select

        'サポート対象
        Select Case val_Gu_Type
            ' The guest adds to ValAddMem only, so it does not raise the half-strength support
            ' values, which read SupValAddMem.
            Case "全タイプ"
                Select Case val_Gu_Target
                    Case "ボーカル"
                        For i = 0 To 2
                            ValAddMem(i, 0) += val_Gu_Effect
                        Next
                    Case "ダンス"
                        For i = 0 To 2
                            ValAddMem(i, 1) += val_Gu_Effect
                        Next
                    Case "ビジュアル"
                        For i = 0 To 2
                            ValAddMem(i, 2) += val_Gu_Effect
                        Next
                    Case "全アピール"
                        For i = 0 To 2
                            For k = 0 To 2
                                ValAddMem(i, k) += val_Gu_Effect
                            Next
                        Next
                    Case "ライフ"
                        For i = 0 To 2
                            ValAddMem(i, 3) += val_Gu_Effect
                        Next
                End Select
            Case "キュート"
                Select Case val_Gu_Target
                    Case "ボーカル"
                        ValAddMem(0, 0) += val_Gu_Effect
                    Case "ダンス"
                        ValAddMem(0, 1) += val_Gu_Effect
                    Case "ビジュアル"
                        ValAddMem(0, 2) += val_Gu_Effect
                    Case "全アピール"
                        For k = 0 To 2
                            ValAddMem(0, k) += val_Gu_Effect
                        Next
                    Case "ライフ"
                        ValAddMem(0, 3) += val_Gu_Effect
                End Select
            Case "クール"
                Select Case val_Gu_Target
                    Case "ボーカル"
                        ValAddMem(1, 0) += val_Gu_Effect
                    Case "ダンス"
                        ValAddMem(1, 1) += val_Gu_Effect
                    Case "ビジュアル"
                        ValAddMem(1, 2) += val_Gu_Effect
                    Case "全アピール"
                        For k = 0 To 2
                            ValAddMem(1, k) += val_Gu_Effect
                        Next
                    Case "ライフ"
                        ValAddMem(1, 3) += val_Gu_Effect
                End Select
            Case "パッション"
                Select Case val_Gu_Target
                    Case "ボーカル"
                        ValAddMem(2, 0) += val_Gu_Effect
                    Case "ダンス"
                        ValAddMem(2, 1) += val_Gu_Effect
                    Case "ビジュアル"
                        ValAddMem(2, 2) += val_Gu_Effect
                    Case "全アピール"
                        For k = 0 To 2
                            ValAddMem(2, k) += val_Gu_Effect
                        Next
                    Case "ライフ"
                        ValAddMem(2, 3) += val_Gu_Effect
                End Select
        End Select

        '他効果―――――――――
        'ルーム
        For i = 0 To 2
            ' Loops over the three appeal columns, adding each type's room bonus to its own row.
            ValAddMem(0, i) += val_Room_Cu
            ValAddMem(1, i) += val_Room_Co
            ValAddMem(2, i) += val_Room_Pa
        Next
        'イベント
        If val_Event_Type <> "" AndAlso val_Event_Target <> "" AndAlso val_Event_Effect > 0 Then
            ' Unlike center and guest, the event bonus goes into both arrays, so it also raises
            ' the support values.
            Select Case val_Event_Type
                Case "全タイプ"
                    Select Case val_Event_Target
                        Case "ボーカル"
                            For i = 0 To 2
                                ValAddMem(i, 0) += val_Event_Effect
                                SupValAddMem(i, 0) += val_Event_Effect
                            Next
                        Case "ダンス"
                            For i = 0 To 2
                                ValAddMem(i, 1) += val_Event_Effect
                                SupValAddMem(i, 1) += val_Event_Effect
                            Next
                        Case "ビジュアル"
                            For i = 0 To 2
                                ValAddMem(i, 2) += val_Event_Effect
                                SupValAddMem(i, 2) += val_Event_Effect
                            Next
                        Case "全アピール"
                            For i = 0 To 2
                                For k = 0 To 2
                                    ValAddMem(i, k) += val_Event_Effect
                                    SupValAddMem(i, k) += val_Event_Effect
                                Next
                            Next
                        Case "ライフ"
                            For i = 0 To 2
                                ValAddMem(i, 3) += val_Event_Effect
                                SupValAddMem(i, 3) += val_Event_Effect
                            Next
                    End Select
                Case "キュート"
                    Select Case val_Event_Target
                        Case "ボーカル"
                            ValAddMem(0, 0) += val_Event_Effect
                            SupValAddMem(0, 0) += val_Event_Effect
                        Case "ダンス"
                            ValAddMem(0, 1) += val_Event_Effect
                            SupValAddMem(0, 1) += val_Event_Effect
                        Case "ビジュアル"
                            ValAddMem(0, 2) += val_Event_Effect
                            SupValAddMem(0, 2) += val_Event_Effect
                        Case "全アピール"
                            For k = 0 To 2
                                ValAddMem(0, k) += val_Event_Effect
                                SupValAddMem(0, k) += val_Event_Effect
                            Next
                        Case "ライフ"
                            ValAddMem(0, 3) += val_Event_Effect
                            SupValAddMem(0, 3) += val_Event_Effect
                    End Select
                Case "クール"
                    Select Case val_Event_Target
                        Case "ボーカル"
                            ValAddMem(1, 0) += val_Event_Effect
                            SupValAddMem(1, 0) += val_Event_Effect
                        Case "ダンス"
                            ValAddMem(1, 1) += val_Event_Effect
                            SupValAddMem(1, 1) += val_Event_Effect
                        Case "ビジュアル"
                            ValAddMem(1, 2) += val_Event_Effect
                            SupValAddMem(1, 2) += val_Event_Effect
                        Case "全アピール"
                            For k = 0 To 2
                                ValAddMem(1, k) += val_Event_Effect
                                SupValAddMem(1, k) += val_Event_Effect
                            Next
                        Case "ライフ"
                            ValAddMem(1, 3) += val_Event_Effect
                            SupValAddMem(1, 3) += val_Event_Effect
                    End Select
                Case "パッション"
                    Select Case val_Event_Target
                        Case "ボーカル"
                            ValAddMem(2, 0) += val_Event_Effect
                            SupValAddMem(2, 0) += val_Event_Effect
                        Case "ダンス"
                            ValAddMem(2, 1) += val_Event_Effect
                            SupValAddMem(2, 1) += val_Event_Effect
                        Case "ビジュアル"
                            ValAddMem(2, 2) += val_Event_Effect
                            SupValAddMem(2, 2) += val_Event_Effect
                        Case "全アピール"
                            For k = 0 To 2
                                ValAddMem(2, k) += val_Event_Effect
                                SupValAddMem(2, k) += val_Event_Effect
                            Next
                        Case "ライフ"
                            ValAddMem(2, 3) += val_Event_Effect
                            SupValAddMem(2, 3) += val_Event_Effect

                    End Select
            End Select
        End If

        ' These hold the multipliers for the current row's type. They are declared outside the
        ' loop, so an idol whose type is none of the three keeps the previous row's multipliers,
        ' or 0 on the first row, which makes its results 0.
        Dim NMtypemod As Decimal
        Dim DMtypemod As Decimal
        Dim VMtypemod As Decimal
        Dim LifeTypeMod As Decimal
        Dim RarityMod As Decimal

        Dim SetVoPt As Decimal
        Dim SetDaPt As Decimal
        Dim SetViPt As Decimal
        Dim SetLifePt As Decimal

        'サポートの時ゲストのタイプ効果を受けるのであればLifeだけじゃなく他も
        Dim SupNMtypemod As Decimal
        ' The support multipliers carry only the manager band and event parts, matching what
        ' SupValAddMem received.
        Dim SupDMtypemod As Decimal
        Dim SupVMtypemod As Decimal

        Dim ifname As String
        Dim iftype As String

        ' Each idol row in the dataset is rewritten in place. The bound grid shows the new values
        ' once the binding source ends the edit.
        For Each row As IdolDBDataSet.IdolListRow In Me.IdolDBDataSet.IdolList.Rows
            iftype = row.IdolType
            ifname = row.IdolName

            ' Any runtime error in this row's statements is skipped and the next statement runs. A
            ' failing lookup or out-of-range potential level therefore leaves some columns with
            ' their earlier values instead of stopping the loop.
            On Error Resume Next

            ' Potentials and rarity are reset per row, so an idol with no stored potential gets
            ' level 0 rather than the previous idol's level.
            SetVoPt = 0
            SetDaPt = 0
            SetViPt = 0
            SetLifePt = 0
            RarityMod = 0

            ' Rarity text selects the table column. Any other text stays at column 0, the N
            ' column.
            Select Case row.Rarity
                Case "N"
                    RarityMod = 0
                Case "R"
                    RarityMod = 1
                Case "SR"
                    RarityMod = 2
                Case "SSR"
                    RarityMod = 3
            End Select


            ' With SetPtFlg = 1 every idol uses the same potential levels. Otherwise each idol's
            ' levels are looked up by name, and an idol with no entry keeps level 0.
            If SetPtFlg = 1 Then
                SetVoPt = SetPtVoUpDown.Value
                SetDaPt = SetPtDaUpDown.Value
                SetViPt = SetPtViUpDown.Value
                SetLifePt = SetPtLifeUpDown.Value
            Else
                '通常時
                Dim j As PotentialDBDataSet.IdolPotentialRow
                j = PotentialDBDataSet.IdolPotential.FindByPtIdolName(ifname)
                If j IsNot Nothing Then
                    SetVoPt = j.PtVocal
                    SetDaPt = j.PtDance
                    SetViPt = j.PtVisual
                    SetLifePt = j.PtLife

                End If
            End If

            '0:キュート 1:クール 2:パッション
            Select Case iftype
                ' Copies the type's row of both multiplier arrays into the per-stat modifiers used
                ' in the formulas below.
                Case "キュート"
                    NMtypemod = ValAddMem(0, 0)
                    DMtypemod = ValAddMem(0, 1)
                    VMtypemod = ValAddMem(0, 2)
                    LifeTypeMod = ValAddMem(0, 3)

                    SupNMtypemod = SupValAddMem(0, 0)
                    SupDMtypemod = SupValAddMem(0, 1)
                    SupVMtypemod = SupValAddMem(0, 2)
                Case "クール"
                    NMtypemod = ValAddMem(1, 0)
                    DMtypemod = ValAddMem(1, 1)
                    VMtypemod = ValAddMem(1, 2)
                    LifeTypeMod = ValAddMem(1, 3)

                    SupNMtypemod = SupValAddMem(1, 0)
                    SupDMtypemod = SupValAddMem(1, 1)
                    SupVMtypemod = SupValAddMem(1, 2)
                Case "パッション"
                    NMtypemod = ValAddMem(2, 0)
                    DMtypemod = ValAddMem(2, 1)
                    VMtypemod = ValAddMem(2, 2)
                    LifeTypeMod = ValAddMem(2, 3)

                    SupNMtypemod = SupValAddMem(2, 0)
                    SupDMtypemod = SupValAddMem(2, 1)
                    SupVMtypemod = SupValAddMem(2, 2)
            End Select


            ' Each value is (base + potential bonus) × type multiplier, rounded up. For example,
            ' base Vo 5000 for an SR idol at potential 3 gives (5000 + 180) × 1.3 = 6734.
            row.RevVo = Math.Ceiling((row.Vo + NdMgVo(SetVoPt, RarityMod)) * NMtypemod)
            row.RevDa = Math.Ceiling((row.Da + NdMgVo(SetDaPt, RarityMod)) * DMtypemod)
            row.RevVi = Math.Ceiling((row.Vi + NdMgVo(SetViPt, RarityMod)) * VMtypemod)
            row.RevLife = Math.Ceiling((row.Life + NdMgSup(SetLifePt, RarityMod)) * LifeTypeMod)


            ' Total appeal is the sum of the three rounded stats, so it can exceed the rounded-up
            ' sum of unrounded values by at most 2.
            row.RevTotalApl = row.RevVo + row.RevDa + row.RevVi

            'サポに乗らない場合この辺は除外
            row.SupVoGr = Math.Ceiling((row.Vo + NdMgVo(StsAddWnk(0), RarityMod)) * NMtypemod)
            ' The guest-view stats, starting with SupVoGr, use the same full multipliers as the
            ' center view but take the potential levels from StsAddWnk instead of the idol's own
            ' levels.
            row.SupDaGr = Math.Ceiling((row.Da + NdMgVo(StsAddWnk(1), RarityMod)) * DMtypemod)
            row.SupViGr = Math.Ceiling((row.Vi + NdMgVo(StsAddWnk(2), RarityMod)) * VMtypemod)
            ' Guest-view life is computed like RevLife with the StsAddWnk life level and stored as
            ' text in Backup2.
            row.Backup2 = CStr(Math.Ceiling((row.Life + NdMgSup(StsAddWnk(3), RarityMod)) * LifeTypeMod))

            row.SupTotalGr = row.SupVoGr + row.SupDaGr + row.SupViGr

            ' The support values are half of (base + own potential bonus) times the support
            ' multiplier, rounded up. For example, (5180 × 1.3) × 0.5 = 3367.
            row.SupVo = Math.Ceiling((row.Vo + NdMgVo(SetVoPt, RarityMod)) * SupNMtypemod * 0.5)
            row.SupDa = Math.Ceiling((row.Da + NdMgVo(SetDaPt, RarityMod)) * SupDMtypemod * 0.5)
            row.SupVi = Math.Ceiling((row.Vi + NdMgVo(SetViPt, RarityMod)) * SupVMtypemod * 0.5)

            ' The support total is the sum of the three rounded halves.
            row.SupTotalApl = row.SupVo + row.SupDa + row.SupVi

            ' Commits the pending edit on the binding source after each row, so the grid reflects
            ' the rewritten values.
            Me.IdolListBindingSource.EndEdit()

            ' Turns off the resume-next handling, so code after the loop raises errors normally.
            On Error GoTo 0
        Next

        'カーソル選択復元
        If s <> "" AndAlso Me.IdolDataGridView.Rows.GetRowCount(DataGridViewElementStates.Displayed) > 0 Then
            ' Reselection runs only if a name was saved and the grid has at least one displayed
            ' row. The loop then selects the first row whose name cell equals the saved name.
            Me.IdolDataGridView.ClearSelection()
            For Each r As DataGridViewRow In Me.IdolDataGridView.Rows
                If r.Cells(SearchName.Name).Value = s Then
                    r.Selected = True
                    ' Scrolls the grid only when the matched row is off-screen, so a visible
                    ' selection does not move the view.
                    If Not r.Displayed Then Me.IdolDataGridView.FirstDisplayedScrollingRowIndex = r.Index
                    Exit For
                End If
            Next
        End If

        ' Logs the recalculation time to the console, labelled アピール再計算.
        sw.Stop()
        Console.WriteLine("アピール再計算 " & sw.Elapsed.ToString)

    End Sub
End Class
