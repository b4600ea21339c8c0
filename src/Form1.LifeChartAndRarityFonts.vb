' Draws the ability-life chart bitmap and colours two card grids by the text in their rarity,
' type, skill and ability columns. DrawLifeLine renders a fresh bitmap sized from the scale
' control and swaps it into AblLifePictureBox. Both CellFormatting handlers walk every row on each
' call and set cell fonts and colours from fixed string-to-colour tables. Rarity fonts come from
' GetStyledFont. Its styledFonts cache is shared by both handlers, so each pair of base font and
' style yields one Font object that every row and every later formatting pass reuses.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "フィールド"

    ''' <summary>
    ''' Cache of derived fonts, keyed by the base font together with the style; Tuple key equality
    ''' defers to Font.Equals for the base font. Entries are added and never removed in the code
    ''' shown. With one grid font, each grid adds at most three entries: Bold Or Italic, Bold and
    ''' Regular.
    ''' </summary>
    Private ReadOnly styledFonts As New Dictionary(Of Tuple(Of Font, FontStyle), Font)()

#Region "Control"
#End Region

#End Region

#Region "メソッド"

    ''' <summary>
    ''' Returns the cached Font for baseFont in style and creates it only on the first request. For
    ''' example, the first SR cell adds a bold copy of the grid font, and every later SR or R cell
    ''' in the same grid gets that same object back.
    ''' </summary>
    Private Function GetStyledFont(ByVal baseFont As Font, ByVal style As FontStyle) As Font
        Dim key As Tuple(Of Font, FontStyle) = Tuple.Create(baseFont, style)
        Dim styled As Font = Nothing
        ' On a hit, TryGetValue leaves the cached font in styled. On a miss the font is created
        ' and added under the same key, so Add never meets a duplicate key here.
        If Not styledFonts.TryGetValue(key, styled) Then
            styled = New Font(baseFont, style)
            styledFonts.Add(key, styled)
        End If
        Return styled
    End Function

#Region "プライベートイベントハンドラ"

    ''' <summary>
    ''' ライフの描画
    ''' </summary>
    Private Sub DrawLifeLine()
        ' The Decimal from ScaleNumericUpDown is the horizontal stretch factor; anything below 1
        ' is raised to 1, so the chart is never narrower than 140 pixels.
        Dim Scale As Decimal = Me.ScaleNumericUpDown.Value
        If Scale < 1 Then
            Scale = 1
        End If

        ' Width scales a 140-unit axis, so scale 2 gives 280 pixels; the height stays fixed at 120
        ' whatever the scale.
        Me.AblLifePictureBox.Width = Convert.ToInt32(Scale * 140)
        Me.AblLifePictureBox.Height = 120
        ' The bitmap takes the box's new size, so every x coordinate below is an unscaled unit
        ' value multiplied by Scale.
        Dim bmp As New Bitmap(Me.AblLifePictureBox.Width, Me.AblLifePictureBox.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        Dim p As New Pen(Color.Black, 1)
        Dim p2 As New Pen(Color.Lime, 2)
        ' i2 steps the thin black grid and i steps the green lines, both counted in unscaled units
        ' within the 140-unit axis.
        Dim i2 As Integer = 10
        Dim i As Integer = 60

        ' Black lines fall at units 10, 20 … 130, thirteen in all; at scale 2 they land at x = 20
        ' through 260.
        While (i2 <= 130)
            g.DrawLine(p, Convert.ToSingle(i2 * Scale), 0, Convert.ToSingle(i2 * Scale), Me.AblLifePictureBox.Height)
            i2 += 10
        End While

        ' Green lines fall at units 60 and 120 only; the next step, 180, exceeds 130 and ends the
        ' loop.
        While (i <= 130)
            g.DrawLine(p2, Convert.ToSingle(i * Scale), 0, Convert.ToSingle(i * Scale), Me.AblLifePictureBox.Height)
            i += 60
        End While

        ' The horizontal midline sits at y = 60 (half of 120) and spans the full scaled width.
        g.DrawLine(p, 0, CType(Me.AblLifePictureBox.Height / 2, Integer), Me.AblLifePictureBox.Width, CType(Me.AblLifePictureBox.Height / 2, Integer))
        Dim myFont As New Font("MS UI Gothic", 8.5, FontStyle.Regular)
        ' The two-line caption starts 30 pixels above the bottom edge, at y = 90, and uses the
        ' font created on the line above.
        g.DrawString("計算ボタンを押すと更新されます。" & System.Environment.NewLine & "緑は平均推移を示します。赤線範囲内に約90%で収束します。", myFont, Brushes.Black, 1, Me.AblLifePictureBox.Height - 30)

        ' The pens, the font and the Graphics are released here. The new bitmap is not released,
        ' because the PictureBox goes on showing it after this method returns; the one it replaces is.
        p.Dispose()
        p2.Dispose()
        myFont.Dispose()
        g.Dispose()
        ' The old image is read before the swap and disposed only after the box holds the new
        ' bitmap, so the box never points at a disposed image. On the first call it is Nothing and
        ' nothing is released.
        Dim oldImage As Image = Me.AblLifePictureBox.Image
        Me.AblLifePictureBox.Image = bmp
        If oldImage IsNot Nothing Then
            oldImage.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Raised for each cell being formatted, yet each call restyles every row of IdolDataGridView,
    ''' not only the cell in e. The styles set here stay on the cells after the call.
    ''' </summary>
    Private Sub IdolDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles IdolDataGridView.CellFormatting
        For Each RowData As DataGridViewRow In IdolDataGridView.Rows
            ' Rarity sets font and text colour: SSR bold italic crimson, SR bold orange, R bold
            ' royal blue, N regular black. Any other value leaves the cell's style as it was.
            Dim valRarity As Object = RowData.Cells(Me.Rarity.Name).Value
            Select Case valRarity
                Case "SSR"
                    ' Fonts are derived from the grid's own font through the cache, so all rows of
                    ' one rarity share a single Font object instead of allocating one per cell per
                    ' event.
                    RowData.Cells(Me.Rarity.Name).Style.Font = GetStyledFont(Me.IdolDataGridView.Font, FontStyle.Bold Or FontStyle.Italic)
                    RowData.Cells(Me.Rarity.Name).Style.ForeColor = Color.Crimson
                Case "SR"
                    RowData.Cells(Me.Rarity.Name).Style.Font = GetStyledFont(Me.IdolDataGridView.Font, FontStyle.Bold)
                    RowData.Cells(Me.Rarity.Name).Style.ForeColor = Color.Orange
                Case "R"
                    RowData.Cells(Me.Rarity.Name).Style.Font = GetStyledFont(Me.IdolDataGridView.Font, FontStyle.Bold)
                    RowData.Cells(Me.Rarity.Name).Style.ForeColor = Color.RoyalBlue
                Case "N"
                    RowData.Cells(Me.Rarity.Name).Style.Font = GetStyledFont(Me.IdolDataGridView.Font, FontStyle.Regular)
                    RowData.Cells(Me.Rarity.Name).Style.ForeColor = Color.Black
            End Select

            ' Type sets the background colour. The same four colours recur in the skill-type
            ' column, and any unmatched value falls back to the row's default background.
            Dim valIdolType As Object = RowData.Cells(Me.IdolType.Name).Value
            Select Case valIdolType
                Case "全タイプ"
                    RowData.Cells(Me.IdolType.Name).Style.BackColor = Color.GhostWhite
                Case "キュート"
                    RowData.Cells(Me.IdolType.Name).Style.BackColor = Color.LavenderBlush
                Case "クール"
                    RowData.Cells(Me.IdolType.Name).Style.BackColor = Color.AliceBlue
                Case "パッション"
                    RowData.Cells(Me.IdolType.Name).Style.BackColor = Color.FloralWhite
                Case Else
                    RowData.Cells(Me.IdolType.Name).Style.BackColor = RowData.DefaultCellStyle.BackColor
            End Select

            ' DBNull resets the background to the row default. A non-null value that matches no
            ' case leaves the previous background in place, since this Select has no Case Else.
            If Not IsDBNull(RowData.Cells(Me.SklType.Name).Value) Then
                Dim valSklType As Object = RowData.Cells(Me.SklType.Name).Value
                Select Case valSklType
                    ' Each tricolour or princess skill type shares the colour of its matching
                    ' plain type, e.g. Cuプリンセス uses LavenderBlush like キュート.
                    Case "全タイプ", "トリコロール"
                        RowData.Cells(Me.SklType.Name).Style.BackColor = Color.GhostWhite
                    Case "キュート", "Cuプリンセス"
                        RowData.Cells(Me.SklType.Name).Style.BackColor = Color.LavenderBlush
                    Case "クール", "Coプリンセス"
                        RowData.Cells(Me.SklType.Name).Style.BackColor = Color.AliceBlue
                    Case "パッション", "Paプリンセス"
                        RowData.Cells(Me.SklType.Name).Style.BackColor = Color.FloralWhite
                End Select
            Else
                RowData.Cells(Me.SklType.Name).Style.BackColor = RowData.DefaultCellStyle.BackColor
            End If

            ' The skill target column follows the same pattern: DBNull resets to the row default,
            ' and unmatched text keeps its earlier colour.
            If Not IsDBNull(RowData.Cells(Me.SklTgt.Name).Value) Then
                Dim valSklTgt As Object = RowData.Cells(Me.SklTgt.Name).Value
                Select Case valSklTgt
                    Case "全アピール"
                        RowData.Cells(Me.SklTgt.Name).Style.BackColor = Color.Lavender
                    Case "ボーカル"
                        RowData.Cells(Me.SklTgt.Name).Style.BackColor = Color.Pink
                    Case "ダンス"
                        RowData.Cells(Me.SklTgt.Name).Style.BackColor = Color.LightCyan
                    Case "ビジュアル"
                        RowData.Cells(Me.SklTgt.Name).Style.BackColor = Color.Moccasin
                    Case "ライフ"
                        RowData.Cells(Me.SklTgt.Name).Style.BackColor = Color.PaleGreen
                    ' 特技発動率 uses Violet, the same colour オーバーロード gets in the ability target
                    ' column.
                    Case "特技発動率"
                        RowData.Cells(Me.SklTgt.Name).Style.BackColor = Color.Violet
                End Select
            Else
                RowData.Cells(Me.SklTgt.Name).Style.BackColor = RowData.DefaultCellStyle.BackColor
            End If

            ' The ability target column is read into valSklTgt as named. Its thirteen listed
            ' abilities each get a distinct background; unmatched text keeps its earlier colour,
            ' and DBNull resets it.
            If Not IsDBNull(RowData.Cells(Me.AblTgt.Name).Value) Then
                Dim valSklTgt As Object = RowData.Cells(Me.AblTgt.Name).Value
                Select Case valSklTgt
                    Case "スコアアップ"
                        RowData.Cells(Me.AblTgt.Name).Style.BackColor = Color.Tomato
                    Case "コンボボーナス"
                        RowData.Cells(Me.AblTgt.Name).Style.BackColor = Color.Gold
                    Case "オーバーロード"
                        RowData.Cells(Me.AblTgt.Name).Style.BackColor = Color.Violet
                    Case "ライフ回復"
                        RowData.Cells(Me.AblTgt.Name).Style.BackColor = Color.LawnGreen
                    Case "ダメージガード"
                        RowData.Cells(Me.AblTgt.Name).Style.BackColor = Color.DeepSkyBlue
                    Case "判定強化"
                        RowData.Cells(Me.AblTgt.Name).Style.BackColor = Color.MediumAquamarine
                    Case "コンボ継続"
                        RowData.Cells(Me.AblTgt.Name).Style.BackColor = Color.NavajoWhite
                    Case "キュートフォーカス"
                        RowData.Cells(Me.AblTgt.Name).Style.BackColor = Color.DeepPink
                    Case "クールフォーカス"
                        RowData.Cells(Me.AblTgt.Name).Style.BackColor = Color.SteelBlue
                    Case "パッションフォーカス"
                        RowData.Cells(Me.AblTgt.Name).Style.BackColor = Color.DarkOrange
                    Case "オールラウンド"
                        RowData.Cells(Me.AblTgt.Name).Style.BackColor = Color.YellowGreen
                    Case "スキルブースト"
                        RowData.Cells(Me.AblTgt.Name).Style.BackColor = Color.Magenta
                    Case "コンセントレーション"
                        RowData.Cells(Me.AblTgt.Name).Style.BackColor = Color.SlateBlue
                End Select
            Else
                RowData.Cells(Me.AblTgt.Name).Style.BackColor = RowData.DefaultCellStyle.BackColor
            End If
        Next
    End Sub

    ''' <summary>
    ''' Applies the same rarity, type, skill and ability tables to MemberDataGridView's Member
    ''' columns, again walking every row on each call.
    ''' </summary>
    Private Sub MemberDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles MemberDataGridView.CellFormatting
        For Each RowData As DataGridViewRow In MemberDataGridView.Rows
            ' Rarity still has no fallback case here, so an unrecognised value keeps whatever font
            ' and colour the cell had before.
            Dim valRarity As Object = RowData.Cells(Me.MemberRarity.Name).Value
            Select Case valRarity
                Case "SSR"
                    RowData.Cells(Me.MemberRarity.Name).Style.Font = GetStyledFont(Me.MemberDataGridView.Font, FontStyle.Bold Or FontStyle.Italic)
                    RowData.Cells(Me.MemberRarity.Name).Style.ForeColor = Color.Crimson
                Case "SR"
                    RowData.Cells(Me.MemberRarity.Name).Style.Font = GetStyledFont(Me.MemberDataGridView.Font, FontStyle.Bold)
                    RowData.Cells(Me.MemberRarity.Name).Style.ForeColor = Color.Orange
                Case "R"
                    RowData.Cells(Me.MemberRarity.Name).Style.Font = GetStyledFont(Me.MemberDataGridView.Font, FontStyle.Bold)
                    RowData.Cells(Me.MemberRarity.Name).Style.ForeColor = Color.RoyalBlue
                Case "N"
                    RowData.Cells(Me.MemberRarity.Name).Style.Font = GetStyledFont(Me.MemberDataGridView.Font, FontStyle.Regular)
                    RowData.Cells(Me.MemberRarity.Name).Style.ForeColor = Color.Black
            End Select

            Dim valIdolType As Object = RowData.Cells(Me.MemberIdolType.Name).Value
            Select Case valIdolType
                Case "全タイプ"
                    RowData.Cells(Me.MemberIdolType.Name).Style.BackColor = Color.GhostWhite
                Case "キュート"
                    RowData.Cells(Me.MemberIdolType.Name).Style.BackColor = Color.LavenderBlush
                Case "クール"
                    RowData.Cells(Me.MemberIdolType.Name).Style.BackColor = Color.AliceBlue
                Case "パッション"
                    RowData.Cells(Me.MemberIdolType.Name).Style.BackColor = Color.FloralWhite
                Case Else
                    RowData.Cells(Me.MemberIdolType.Name).Style.BackColor = RowData.DefaultCellStyle.BackColor
            End Select

            ' Unlike the idol grid, each category column here has a Case Else. Unrecognised text,
            ' as well as DBNull, therefore returns the cell to the row's default background.
            If Not IsDBNull(RowData.Cells(Me.MemberSklType.Name).Value) Then
                Dim valSklType As Object = RowData.Cells(Me.MemberSklType.Name).Value
                Select Case valSklType
                    Case "全タイプ", "トリコロール"
                        RowData.Cells(Me.MemberSklType.Name).Style.BackColor = Color.GhostWhite
                    Case "キュート", "Cuプリンセス"
                        RowData.Cells(Me.MemberSklType.Name).Style.BackColor = Color.LavenderBlush
                    Case "クール", "Coプリンセス"
                        RowData.Cells(Me.MemberSklType.Name).Style.BackColor = Color.AliceBlue
                    Case "パッション", "Paプリンセス"
                        RowData.Cells(Me.MemberSklType.Name).Style.BackColor = Color.FloralWhite
                    Case Else
                        RowData.Cells(Me.MemberSklType.Name).Style.BackColor = RowData.DefaultCellStyle.BackColor
                End Select
            Else
                RowData.Cells(Me.MemberSklType.Name).Style.BackColor = RowData.DefaultCellStyle.BackColor
            End If

            ' The skill target colours match the idol grid exactly; only the Case Else reset
            ' differs.
            If Not IsDBNull(RowData.Cells(Me.MemberSklTgt.Name).Value) Then
                Dim valSklTgt As Object = RowData.Cells(Me.MemberSklTgt.Name).Value
                Select Case valSklTgt
                    Case "全アピール"
                        RowData.Cells(Me.MemberSklTgt.Name).Style.BackColor = Color.Lavender
                    Case "ボーカル"
                        RowData.Cells(Me.MemberSklTgt.Name).Style.BackColor = Color.Pink
                    Case "ダンス"
                        RowData.Cells(Me.MemberSklTgt.Name).Style.BackColor = Color.LightCyan
                    Case "ビジュアル"
                        RowData.Cells(Me.MemberSklTgt.Name).Style.BackColor = Color.Moccasin
                    Case "ライフ"
                        RowData.Cells(Me.MemberSklTgt.Name).Style.BackColor = Color.PaleGreen
                    Case "特技発動率"
                        RowData.Cells(Me.MemberSklTgt.Name).Style.BackColor = Color.Violet
                    Case Else
                        RowData.Cells(Me.MemberSklTgt.Name).Style.BackColor = RowData.DefaultCellStyle.BackColor
                End Select
            Else
                RowData.Cells(Me.MemberSklTgt.Name).Style.BackColor = RowData.DefaultCellStyle.BackColor
            End If

            ' The ability target colours match the idol grid for all thirteen abilities, with the
            ' added Case Else reset for unmatched text.
            If Not IsDBNull(RowData.Cells(Me.MemberAblTgt.Name).Value) Then
                Dim valSklTgt As Object = RowData.Cells(Me.MemberAblTgt.Name).Value
                Select Case valSklTgt
                    Case "スコアアップ"
                        RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = Color.Tomato
                    Case "コンボボーナス"
                        RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = Color.Gold
                    Case "オーバーロード"
                        RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = Color.Violet
                    Case "ライフ回復"
                        RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = Color.LawnGreen
                    Case "ダメージガード"
                        RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = Color.DeepSkyBlue
                    Case "判定強化"
                        RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = Color.MediumAquamarine
                    Case "コンボ継続"
                        RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = Color.NavajoWhite
                    Case "キュートフォーカス"
                        RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = Color.DeepPink
                    Case "クールフォーカス"
                        RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = Color.SteelBlue
                    Case "パッションフォーカス"
                        RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = Color.DarkOrange
                    Case "オールラウンド"
                        RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = Color.YellowGreen
                    Case "スキルブースト"
                        RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = Color.Magenta
                    Case "コンセントレーション"
                        RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = Color.SlateBlue
                    Case Else
                        RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = RowData.DefaultCellStyle.BackColor
                End Select
            Else
                RowData.Cells(Me.MemberAblTgt.Name).Style.BackColor = RowData.DefaultCellStyle.BackColor
            End If
        Next
    End Sub

#End Region

#End Region


End Class
