' Colour-codes the form's grids and event selectors by the game values stored in them: rarity,
' idol type, skill target and ability. The CellFormatting handlers restyle whole grids through
' each row's cell Style, so a colour persists until a later pass overwrites it. The favourites
' grid is owner-painted instead: each cell's text is looked up in IdolDBDataSet.IdolList, and
' three colours are drawn as bands of one gradient brush. The combo-box handler keeps each box and
' its label in the same colour, and hands the 'all' choices to DrawGradient. The same type palette
' (GhostWhite, LavenderBlush, AliceBlue, FloralWhite) recurs across every grid and selector.
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Threading.Thread
Imports System.ComponentModel.TypeDescriptor

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Although CellFormatting is raised for a single cell, this handler walks every row each time,
    ''' so the styles of all rows are reapplied on every formatting request.
    ''' </summary>
    Private Sub SupportDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles SupportDataGridView.CellFormatting
        'サポートアイドルのレアリティマルチカラム表示
        For Each row As DataGridViewRow In SupportDataGridView.Rows
            ' The rarity switch has no Case Else, so a row whose rarity matches none of the four
            ' values keeps whatever font and colour it had before.
            Select Case row.Cells(SupportRarity.Name).Value
                Case "SSR"
                    ' The grid's own font and the requested style flags are passed to
                    ' GetStyledFont; the result becomes the cell's Style.Font, which overrides the
                    ' grid font for that cell only.
                    row.Cells(SupportRarity.Name).Style.Font = GetStyledFont(SupportDataGridView.Font, FontStyle.Bold Or FontStyle.Italic)
                    row.Cells(SupportRarity.Name).Style.ForeColor = Color.Crimson
                Case "SR"
                    row.Cells(SupportRarity.Name).Style.Font = GetStyledFont(SupportDataGridView.Font, FontStyle.Bold)
                    row.Cells(SupportRarity.Name).Style.ForeColor = Color.Orange
                Case "R"
                    row.Cells(SupportRarity.Name).Style.Font = GetStyledFont(SupportDataGridView.Font, FontStyle.Bold)
                    row.Cells(SupportRarity.Name).Style.ForeColor = Color.RoyalBlue
                Case "N"
                    row.Cells(SupportRarity.Name).Style.Font = GetStyledFont(SupportDataGridView.Font, FontStyle.Regular)
                    row.Cells(SupportRarity.Name).Style.ForeColor = Color.Black
            End Select
            'IdolTypeに色付け
            Select Case row.Cells(SupportIdolType.Name).Value
                Case "全タイプ"
                    row.Cells(SupportIdolType.Name).Style.BackColor = Color.GhostWhite
                Case "キュート"
                    row.Cells(SupportIdolType.Name).Style.BackColor = Color.LavenderBlush
                Case "クール"
                    row.Cells(SupportIdolType.Name).Style.BackColor = Color.AliceBlue
                Case "パッション"
                    row.Cells(SupportIdolType.Name).Style.BackColor = Color.FloralWhite
                ' Resetting to the row's default back colour clears any earlier tint, so a cell
                ' whose value changed to an unknown type does not keep an old colour.
                Case Else
                    row.Cells(SupportIdolType.Name).Style.BackColor = row.DefaultCellStyle.BackColor
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Same row-by-row pass as the support grid, but only the type column is tinted, and nothing is
    ''' done for rarity.
    ''' </summary>
    Private Sub PotentialDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles PotentialDataGridView.CellFormatting
        'ポテンシャルアイドル表示
        For Each row As DataGridViewRow In PotentialDataGridView.Rows
            Select Case row.Cells(PtIdolType.Name).Value
                Case "全タイプ"
                    row.Cells(PtIdolType.Name).Style.BackColor = Color.GhostWhite
                Case "キュート"
                    row.Cells(PtIdolType.Name).Style.BackColor = Color.LavenderBlush
                Case "クール"
                    row.Cells(PtIdolType.Name).Style.BackColor = Color.AliceBlue
                Case "パッション"
                    row.Cells(PtIdolType.Name).Style.BackColor = Color.FloralWhite
                Case Else
                    row.Cells(PtIdolType.Name).Style.BackColor = row.DefaultCellStyle.BackColor
            End Select
        Next
    End Sub

    Private Sub MusicDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles MusicDataGridView.CellFormatting
        For Each row As DataGridViewRow In MusicDataGridView.Rows
            ' DBNull cells are routed to the reset branch explicitly, so only non-null values
            ' reach the string cases.
            If Not IsDBNull(row.Cells(MusicTypeDataGridViewTextBoxColumn.Name).Value) Then
                ' The type cell and the title cell always receive the same colour, so the whole
                ' song entry reads as one type.
                Select Case row.Cells(MusicTypeDataGridViewTextBoxColumn.Name).Value
                    Case "全タイプ"
                        row.Cells(MusicTypeDataGridViewTextBoxColumn.Name).Style.BackColor = Color.GhostWhite
                        row.Cells(MusicTitleDataGridViewTextBoxColumn.Name).Style.BackColor = Color.GhostWhite
                    Case "キュート"
                        row.Cells(MusicTypeDataGridViewTextBoxColumn.Name).Style.BackColor = Color.LavenderBlush
                        row.Cells(MusicTitleDataGridViewTextBoxColumn.Name).Style.BackColor = Color.LavenderBlush
                    Case "クール"
                        row.Cells(MusicTypeDataGridViewTextBoxColumn.Name).Style.BackColor = Color.AliceBlue
                        row.Cells(MusicTitleDataGridViewTextBoxColumn.Name).Style.BackColor = Color.AliceBlue
                    Case "パッション"
                        row.Cells(MusicTypeDataGridViewTextBoxColumn.Name).Style.BackColor = Color.FloralWhite
                        row.Cells(MusicTitleDataGridViewTextBoxColumn.Name).Style.BackColor = Color.FloralWhite
                    Case Else
                        row.Cells(MusicTypeDataGridViewTextBoxColumn.Name).Style.BackColor = row.DefaultCellStyle.BackColor
                        row.Cells(MusicTitleDataGridViewTextBoxColumn.Name).Style.BackColor = row.DefaultCellStyle.BackColor
                End Select
            Else
                ' A null type clears both cells back to the row default, so a stale tint is not
                ' left behind.
                row.Cells(MusicTypeDataGridViewTextBoxColumn.Name).Style.BackColor = row.DefaultCellStyle.BackColor
                row.Cells(MusicTitleDataGridViewTextBoxColumn.Name).Style.BackColor = row.DefaultCellStyle.BackColor
            End If
        Next
    End Sub

    ''' <summary>
    ''' The cell background is drawn by hand here instead of through a style, because one cell shows
    ''' three colours side by side.
    ''' </summary>
    Private Sub FavoriteDataGridView_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles FavoriteDataGridView.CellPainting
        ' Only data cells are handled, not header cells (index -1), and only when the background
        ' is part of this paint request; every other case falls through to normal painting.
        If e.ColumnIndex >= 0 AndAlso _
                e.RowIndex >= 0 AndAlso _
                (e.PaintParts And DataGridViewPaintParts.Background) = _
                    DataGridViewPaintParts.Background Then

            Dim rc As Color '背景色
            Dim fc As Color '文字色

            ' A cell counts as selected only when its state has the Selected flag and selection
            ' background is among the parts being painted.
            If (e.PaintParts And DataGridViewPaintParts.SelectionBackground) = _
                    DataGridViewPaintParts.SelectionBackground AndAlso _
                (e.State And DataGridViewElementStates.Selected) = _
                    DataGridViewElementStates.Selected Then
                '選択されているとき

                '選択されているときに描画される色にする
                rc = e.CellStyle.SelectionBackColor
                ' Both branches use black as the brush's second colour. These two constructor
                ' colours are replaced once InterpolationColors is assigned below, so the visible
                ' fill comes from the three lookups.
                fc = Color.Black
            Else
                '選択されていないときの色にする
                rc = e.CellStyle.BackColor
                fc = Color.Black '元のまま
            End If

            ' LinearGradientBrush の生成
            Dim grbr As New LinearGradientBrush(e.CellBounds, rc, fc, LinearGradientMode.Horizontal)
            ' Each pair of close positions holds one colour, which gives near-hard bands. In a 200
            ' px cell, the type colour covers about 0–98 px, the skill target 100–148 px and the
            ' ability 150–200 px, with a blend about 2 px wide at each boundary.
            Dim cb As New ColorBlend
            cb.Positions = New Single() {0.0F, 0.49F, 0.5F, 0.74F, 0.75F, 1.0F}

            ' Convert.ToString turns Nothing or DBNull into an empty string, so the key lookup
            ' still runs on an empty cell.
            Dim furikakekey As String = Convert.ToString(FavoriteDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
            ' FindBy methods on a typed DataTable return Nothing when no row has that key, and
            ' that case is handled below.
            Dim MyIdolDR As IdolDBDataSet.IdolListRow = IdolDBDataSet.IdolList.FindBySearchName(furikakekey)
            ' All three bands default to white, so a missing row, a null field or an unmatched
            ' value leaves that band white.
            Dim IdolTypeColor As System.Drawing.Color = System.Drawing.Color.White
            Dim SklTgtColor As System.Drawing.Color = System.Drawing.Color.White
            Dim AblTgtColor As System.Drawing.Color = System.Drawing.Color.White

            If Not MyIdolDR Is Nothing Then
                If Not MyIdolDR.IsIdolTypeNull Then
                    ' The type here has no all-types case, unlike the grids above, so that value
                    ' also stays white.
                    Select Case MyIdolDR.IdolType
                        Case "キュート"
                            IdolTypeColor = System.Drawing.Color.LavenderBlush
                        Case "クール"
                            IdolTypeColor = System.Drawing.Color.AliceBlue
                        Case "パッション"
                            IdolTypeColor = System.Drawing.Color.FloralWhite
                    End Select
                End If
                If Not MyIdolDR.IsSklTgtNull Then
                    Select Case MyIdolDR.SklTgt
                        Case "全アピール"
                            SklTgtColor = System.Drawing.Color.Lavender
                        Case "ボーカル"
                            SklTgtColor = System.Drawing.Color.Pink
                        Case "ダンス"
                            SklTgtColor = System.Drawing.Color.LightCyan
                        Case "ビジュアル"
                            SklTgtColor = System.Drawing.Color.Moccasin
                        Case "ライフ"
                            SklTgtColor = System.Drawing.Color.PaleGreen
                        Case "特技発動率"
                            SklTgtColor = System.Drawing.Color.Violet
                    End Select
                End If
                If Not MyIdolDR.IsAblTgtNull Then
                    Select Case MyIdolDR.AblTgt
                        Case "スコアアップ"
                            AblTgtColor = System.Drawing.Color.Tomato
                        Case "コンボボーナス"
                            AblTgtColor = System.Drawing.Color.Gold
                        Case "オーバーロード"
                            AblTgtColor = System.Drawing.Color.Violet
                        Case "ライフ回復"
                            AblTgtColor = System.Drawing.Color.LawnGreen
                        Case "ダメージガード"
                            AblTgtColor = System.Drawing.Color.DeepSkyBlue
                        Case "判定強化"
                            AblTgtColor = System.Drawing.Color.MediumAquamarine
                        Case "コンボ継続"
                            AblTgtColor = System.Drawing.Color.NavajoWhite
                        Case "キュートフォーカス"
                            AblTgtColor = System.Drawing.Color.DeepPink
                        Case "クールフォーカス"
                            AblTgtColor = System.Drawing.Color.SteelBlue
                        Case "パッションフォーカス"
                            AblTgtColor = System.Drawing.Color.DarkOrange
                        Case "オールラウンド"
                            AblTgtColor = System.Drawing.Color.YellowGreen
                        Case "スキルブースト"
                            AblTgtColor = System.Drawing.Color.Magenta
                        Case "コンセントレーション"
                            AblTgtColor = System.Drawing.Color.SlateBlue
                    End Select
                End If
            End If
            ' Colors must have as many entries as Positions (six here); the GDI+ brush rejects a
            ' ColorBlend whose arrays differ in length.
            cb.Colors = New System.Drawing.Color() {IdolTypeColor, IdolTypeColor, SklTgtColor, SklTgtColor, AblTgtColor, AblTgtColor}
            grbr.InterpolationColors = cb

            ' 背景の描画
            Try
                ' Finally disposes the brush even if the fill throws, so a failed paint does not
                ' leak the GDI object.
                e.Graphics.FillRectangle(grbr, e.CellBounds)
            Finally
                ' LinearGradientBrushの破棄
                grbr.Dispose()
            End Try

            '背景以外の描画
            Dim exceptContentPaint As DataGridViewPaintParts = e.PaintParts And Not DataGridViewPaintParts.Background
            e.Paint(e.ClipBounds, exceptContentPaint)

            ' Setting Handled keeps the grid from running its own full paint, which would
            ' otherwise overwrite the custom background.
            e.Handled = True

        End If
    End Sub

    Private Sub BatchDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles BatchDataGridView.CellFormatting
        For Each row As DataGridViewRow In BatchDataGridView.Rows
            Select Case row.Cells(BatchMusicType.Name).Value
                Case "全タイプ"
                    row.Cells(BatchMusicType.Name).Style.BackColor = Color.GhostWhite
                    row.Cells(BatchMusicName.Name).Style.BackColor = Color.GhostWhite
                Case "キュート"
                    row.Cells(BatchMusicType.Name).Style.BackColor = Color.LavenderBlush
                    row.Cells(BatchMusicName.Name).Style.BackColor = Color.LavenderBlush
                Case "クール"
                    row.Cells(BatchMusicType.Name).Style.BackColor = Color.AliceBlue
                    row.Cells(BatchMusicName.Name).Style.BackColor = Color.AliceBlue
                Case "パッション"
                    row.Cells(BatchMusicType.Name).Style.BackColor = Color.FloralWhite
                    row.Cells(BatchMusicName.Name).Style.BackColor = Color.FloralWhite
                Case Else
                    row.Cells(BatchMusicType.Name).Style.BackColor = row.DefaultCellStyle.BackColor
                    row.Cells(BatchMusicName.Name).Style.BackColor = row.DefaultCellStyle.BackColor
            End Select
        Next
    End Sub


    ''' <summary>
    ''' sender is typed as Object, so .name, .text, .BackColor and ResetBackColor are resolved
    ''' late-bound on the actual combo box. The branch is then chosen by the control's Name string.
    ''' </summary>
    Private Sub NeedApeealRecalcandChange_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EventTypeBox.SelectedIndexChanged, EventTargetBox.SelectedIndexChanged, EventGrooveBox.SelectedIndexChanged
        Try
            'イベント、ルームの色設定
            If sender.name = "EventTypeBox" Then
                ' The label's image is cleared first, so a gradient drawn by an earlier 'all'
                ' choice does not stay over a new solid back colour.
                EventTypeLabel.Image = Nothing
                Select Case sender.text
                    Case "全タイプ"
                        sender.BackColor = Color.GhostWhite
                        ' For the all-types choice, the label is given to DrawGradient with the
                        ' "Type" key instead of a single colour, while the box itself gets
                        ' GhostWhite.
                        DrawGradient(EventTypeLabel.Width, EventTypeLabel.Height, EventTypeLabel, "Type")
                    Case "キュート"
                        sender.BackColor = Color.LavenderBlush
                        EventTypeLabel.BackColor = Color.LavenderBlush
                    Case "クール"
                        sender.BackColor = Color.AliceBlue
                        EventTypeLabel.BackColor = Color.AliceBlue
                    Case "パッション"
                        sender.BackColor = Color.FloralWhite
                        EventTypeLabel.BackColor = Color.FloralWhite
                    Case Else
                        ' ResetBackColor returns the box to its default colour, and the label is
                        ' set to the standard control colour, so both lose their tint together.
                        sender.ResetBackColor()
                        EventTypeLabel.BackColor = SystemColors.Control
                End Select
            ElseIf sender.name = "EventTargetBox" Then
                EventTargetLabel.Image = Nothing
                Select Case sender.text
                    Case "全アピール"
                        sender.BackColor = Color.Lavender
                        ' The all-appeal choice is drawn through DrawGradient with the "Appeal"
                        ' key, in the same way as the all-types case.
                        DrawGradient(EventTargetLabel.Width, EventTargetLabel.Height, EventTargetLabel, "Appeal")
                    Case "ボーカル"
                        sender.BackColor = Color.Pink
                        EventTargetLabel.BackColor = Color.Pink
                    Case "ダンス"
                        sender.BackColor = Color.LightCyan
                        EventTargetLabel.BackColor = Color.LightCyan
                    Case "ビジュアル"
                        sender.BackColor = Color.Moccasin
                        EventTargetLabel.BackColor = Color.Moccasin
                    Case "ライフ"
                        sender.BackColor = Color.PaleGreen
                        EventTargetLabel.BackColor = Color.PaleGreen
                    Case "特技発動率"
                        sender.BackColor = Color.Violet
                        EventTargetLabel.BackColor = Color.Violet
                    Case Else
                        sender.ResetBackColor()
                        EventTargetLabel.BackColor = SystemColors.Control
                End Select
            ElseIf sender.name = "EventGrooveBox" Then
                ' The groove box has no all-types case and does not clear its label's image, so
                ' every value other than the three types resets both controls.
                Select Case sender.text
                    Case "キュート"
                        sender.BackColor = Color.LavenderBlush
                        EventGrooveLabel.BackColor = Color.LavenderBlush
                    Case "クール"
                        sender.BackColor = Color.AliceBlue
                        EventGrooveLabel.BackColor = Color.AliceBlue
                    Case "パッション"
                        sender.BackColor = Color.FloralWhite
                        EventGrooveLabel.BackColor = Color.FloralWhite
                    Case Else
                        sender.ResetBackColor()
                        EventGrooveLabel.BackColor = SystemColors.Control
                End Select
            End If
        Catch ex As Exception
            ' Any exception raised while recolouring, including a late-bound member that cannot be
            ' found, is shown in a critical message box and is not rethrown.
            MsgBox("イベント、ルーム色変更時エラー" & vbNewLine & ex.Message, MsgBoxStyle.Critical, "エラー")
        End Try
    End Sub
End Class
