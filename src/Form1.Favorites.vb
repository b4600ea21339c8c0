' Handles the favorite-unit grid and the member grid's context menu. A click in one of the first
' three columns of a favorite row does one of three things: it loads that row's six idols into the
' member grid and recalculates, copies the member grid back into the row, or blanks the row.
' Saving, deleting and finishing any cell edit all rewrite Favorite.txt from the whole favorite
' grid. Each of a favorite row's six slots takes three consecutive cells starting at column 4,
' matched one-to-one with member grid rows 0 to 5, where row 0 is the center and row 5 the guest.
' Mouse-down on a member row prepares the context menu's skill-level and potential items, showing
' only those that apply and checking the current values.
Imports System.IO
Imports System.Text
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Column 0 of a favorite row loads the unit, column 1 saves the current member grid into it,
    ''' column 2 deletes it; clicks on the header row (RowIndex -1) or any other column do nothing.
    ''' </summary>
    Private Sub FavoriteDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles FavoriteDataGridView.CellContentClick
        Try
            If e.ColumnIndex = 0 And e.RowIndex >= 0 Then
                'ユニット設定

                For iLoop2 As Integer = 0 To 5

                    ' Slot i reads cells 4+3i to 6+3i of the favorite row and writes member row i;
                    ' for example slot 2 takes its search name from cell 10 and fills member row
                    ' 2.
                    Dim wsdr As DataGridViewRow
                    Dim wddr As DataRow
                    Dim wdmr As DataGridViewRow
                    wsdr = FavoriteDataGridView.Rows(e.RowIndex)
                    wdmr = MemberDataGridView.Rows(iLoop2)

                    'ガワを予めクリア
                    For Each wdmc As DataGridViewCell In wdmr.Cells
                        ' Every cell except column 0 is blanked first, so an empty slot leaves an
                        ' empty member row instead of the idol that was there before.
                        If wdmc.ColumnIndex <> 0 Then
                            wdmc.Value = ""
                        End If
                    Next

                    ' Appending "" turns Nothing into "", so a missing value and an empty string
                    ' both count as an empty slot.
                    If wsdr.Cells(4 + iLoop2 * 3).Value & "" <> "" Then
                        '空欄でない場合

                        'データのIdol名から該当行を検索
                        wddr = IdolDBDataSet.IdolList.FindBySearchName(wsdr.Cells(4 + iLoop2 * 3).Value)

                        'DBの情報を流し込み
                        For Each wdmc As DataGridViewCell In wdmr.Cells
                            ' Each member column's name with its first six characters dropped (Mid
                            ' is 1-based, start 7) is used as the IdolList field name; a column
                            ' named MemberRarity would read field Rarity. If the search name is
                            ' not found, wddr is Nothing, indexing it throws, and the Catch shows
                            ' error 01 with earlier slots already filled.
                            If wdmc.ColumnIndex > 0 Then
                                Dim DBColName As String 'ドメイン名=DBのフィールド名
                                DBColName = Mid(MemberDataGridView.Columns(wdmc.ColumnIndex).Name, 7)
                                wdmc.Value = wddr(DBColName)
                            End If
                        Next

                    End If

                    ' The labels are read back from the member row just filled, so an empty center
                    ' or guest slot also blanks its three labels.
                    If iLoop2 = 0 Then
                        'センターの場合、特技情報を流し込み
                        If wdmr.Cells(MemberSklType.Name).Value & "" = "" Then
                            CenterTypeLabel.Text = ""
                        Else
                            CenterTypeLabel.Text = wdmr.Cells(MemberSklType.Name).Value
                        End If
                        If wdmr.Cells(MemberSklTgt.Name).Value & "" = "" Then
                            CenterTargetLabel.Text = ""
                        Else
                            CenterTargetLabel.Text = wdmr.Cells(MemberSklTgt.Name).Value
                        End If
                        If wdmr.Cells(MemberSklEff.Name).Value & "" = "" Then
                            CenterEffectLabel.Text = ""
                        Else
                            CenterEffectLabel.Text = wdmr.Cells(MemberSklEff.Name).Value
                        End If
                    ElseIf iLoop2 = 5 Then
                        'ゲストの場合、特技情報を流し込み
                        If wdmr.Cells(MemberSklType.Name).Value & "" = "" Then
                            GuestTypeLabel.Text = ""
                        Else
                            GuestTypeLabel.Text = wdmr.Cells(MemberSklType.Name).Value
                        End If
                        If wdmr.Cells(MemberSklTgt.Name).Value & "" = "" Then
                            GuestTargetLabel.Text = ""
                        Else
                            GuestTargetLabel.Text = wdmr.Cells(MemberSklTgt.Name).Value
                        End If
                        If wdmr.Cells(MemberSklEff.Name).Value & "" = "" Then
                            GuestEffectLabel.Text = ""
                        Else
                            GuestEffectLabel.Text = wdmr.Cells(MemberSklEff.Name).Value
                        End If
                    End If

                Next

                ' Called once, after all six member rows are written, so the calculation sees the
                ' complete unit.
                AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)

            ElseIf e.ColumnIndex = 1 And e.RowIndex >= 0 Then
                'ユニット保存

                Dim wsdr As DataGridViewRow
                ' Save branch: the six slots of the clicked favorite row are replaced by the
                ' current member grid.
                wsdr = FavoriteDataGridView.Rows(e.RowIndex)
                Dim wstr As String
                wstr = ""
                Dim wstr2 As String = ""
                For iLoop2 As Integer = 0 To 5
                    ' The six search names are concatenated, so the result is non-empty if any
                    ' slot is occupied; an empty row is overwritten without asking.
                    wstr = wstr + wsdr.Cells(4 + iLoop2 * 3).Value
                Next
                If wstr <> "" Then
                    wstr2 = MessageBox.Show("ユニットを上書きしてもよろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                    ' Any answer other than Yes leaves both the row and the file untouched.
                    If wstr2 <> MsgBoxResult.Yes Then
                        Exit Sub
                    End If
                End If

                Dim wdmr As DataGridViewRow

                For iLoop2 As Integer = 0 To 5

                    ' Only search name, idol type and rarity are stored per slot; loading rebuilds
                    ' every other column from IdolList using the search name alone.
                    wdmr = MemberDataGridView.Rows(iLoop2)
                    wsdr.Cells(4 + iLoop2 * 3).Value = wdmr.Cells(MemberSearchName.Name).Value
                    wsdr.Cells(5 + iLoop2 * 3).Value = wdmr.Cells(MemberIdolType.Name).Value
                    wsdr.Cells(6 + iLoop2 * 3).Value = wdmr.Cells(MemberRarity.Name).Value

                Next

                'ファイルに書き込み
                Using sw As New System.IO.StreamWriter(".\Favorite.txt", _
                        False, _
                        System.Text.Encoding.GetEncoding("shift_jis"))

                ' The whole file is rewritten: append is False so old content is discarded, the
                ' text is Shift_JIS, and the relative path resolves against the current working
                ' directory. A fixed header line comes first.
                Dim wstr3 As String
                wstr3 = "2,3,2,144"
                sw.WriteLine(wstr3)

                For Each dr As DataGridViewRow In FavoriteDataGridView.Rows
                    wstr3 = ""
                    For wc As Integer = 0 To FavoriteDataGridView.ColumnCount - 1
                        ' Each cell is followed by a comma, so every line has ColumnCount fields
                        ' plus a trailing comma; Nothing cells become empty fields because &
                        ' treats Nothing as "".
                        wstr3 += dr.Cells(wc).Value & ","
                    Next
                    sw.WriteLine(wstr3)
                Next

                sw.Close()
                End Using

            ElseIf e.ColumnIndex = 2 And e.RowIndex >= 0 Then
                'ユニット削除

                Dim wsdr As DataGridViewRow
                ' Delete branch: the row stays in the grid with all of its cells emptied, so the
                ' number of lines in the file does not change.
                wsdr = FavoriteDataGridView.Rows(e.RowIndex)

                Dim wstr As String
                wstr = ""
                Dim wstr2 As String = ""
                For iLoop2 As Integer = 0 To 5
                    wstr = wstr + wsdr.Cells(4 + iLoop2 * 3).Value
                Next
                If wstr <> "" Then
                    ' As with saving, only a row with at least one occupied slot asks for
                    ' confirmation.
                    wstr2 = MessageBox.Show("ユニットを解散してもよろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                    If wstr2 <> MsgBoxResult.Yes Then
                        Exit Sub
                    End If
                End If

                'DGV上のユニット解消
                For Each wsdc As DataGridViewCell In wsdr.Cells
                    ' Every cell of the row is set to "", including the first columns and any name
                    ' cell, not just the slot cells.
                    wsdc.Value = ""
                Next

                'ファイルに書き込み
                Using sw As New System.IO.StreamWriter(".\Favorite.txt", _
                        False, _
                        System.Text.Encoding.GetEncoding("shift_jis"))

                ' Same file format as the save branch: header line, then one comma-terminated line
                ' per grid row.
                Dim wstr3 As String
                wstr3 = "2,3,2,144"
                sw.WriteLine(wstr3)

                For Each dr As DataGridViewRow In FavoriteDataGridView.Rows
                    wstr3 = ""
                    For wc As Integer = 0 To FavoriteDataGridView.ColumnCount - 1
                        wstr3 += dr.Cells(wc).Value & ","
                    Next
                    sw.WriteLine(wstr3)
                Next

                sw.Close()
                End Using

            End If
        Catch ex As Exception
            ' Errors from all three branches end here; grid changes already made stay in place
            ' even if the file write failed.
            MessageBox.Show("ユニット操作エラー 01" & Environment.NewLine & ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after an edit in any cell, not only the unit name, and saves the entire grid in the
    ''' same format as the save and delete branches.
    ''' </summary>
    Private Sub FavoriteDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles FavoriteDataGridView.CellEndEdit
        'ユニット名編集終了時、データに保存

        'ファイルに書き込み
        Try
            Using sw As New System.IO.StreamWriter(".\Favorite.txt", _
                                False, _
                                System.Text.Encoding.GetEncoding("shift_jis"))

            Dim wstr As String
            wstr = "2,3,2,144"
            sw.WriteLine(wstr)

            For Each dr As DataGridViewRow In FavoriteDataGridView.Rows
                wstr = ""
                For wc As Integer = 0 To FavoriteDataGridView.ColumnCount - 1
                    wstr += dr.Cells(wc).Value & ","
                Next
                sw.WriteLine(wstr)
            Next

            sw.Close()
            End Using
        Catch ex As Exception
            ' A failed write is only reported; the edited grid value is kept.
            MsgBox("ユニット保存エラー" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "エラー")
        End Try
    End Sub

    ''' <summary>
    ''' Wired to CellMouseDown and runs for every mouse button, so the menu state is set from the
    ''' row under the pointer at press time.
    ''' </summary>
    Private Sub MemberDataGridView_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles MemberDataGridView.CellMouseDown
        ' DataGridViewのメンバー一覧の右クリック(ポテンシャルデータベースへの登録用)
        Dim MebCnt As DataGridViewRow
        If e.RowIndex >= 0 Then
            MebCnt = MemberDataGridView.Rows(e.RowIndex) 'クリックされた行を取得
            ' The clicked row is selected so that the SelectedRows(0) reads further down pick up
            ' this row.
            MebCnt.Selected = True 'その行を選択

            Dim CMenuAbl() As ToolStripMenuItem
            Dim CMenuPtVo() As ToolStripMenuItem
            Dim CMenuPtDa() As ToolStripMenuItem
            Dim CMenuPtVi() As ToolStripMenuItem
            Dim CMenuPtLife() As ToolStripMenuItem

            ' A press in column 0 hides all the menu items, whatever the button.
            If e.ColumnIndex = 0 Then
                'アイドル名列のチェック

                '初期化のためのチェックオフ作業
                CMenuAblLvToolStripMenuItem.Visible = False
                ToolStripSeparator3.Visible = False
                CMenuPtVoToolStripMenuItem.Visible = False
                CMenuPtDaToolStripMenuItem.Visible = False
                CMenuPtViToolStripMenuItem.Visible = False
                CMenuPtLifeToolStripMenuItem.Visible = False
                ToolStripSeparator5.Visible = False
                CMenuRestIdolToolStripMenuItem.Visible = False

            Else
                ' Non-right presses outside column 0 leave the menu exactly as it was.
                If e.Button = MouseButtons.Right Then
                    '右クリックされた場合のみ
                    'メニュー一覧のセットとチェックオフ

                    CMenuAbl = New ToolStripMenuItem() {CMenuAblLv1, _
                                                        CMenuAblLv2, _
                                                        CMenuAblLv3, _
                                                        CMenuAblLv4, _
                                                        CMenuAblLv5, _
                                                        CMenuAblLv6, _
                                                        CMenuAblLv7, _
                                                        CMenuAblLv8, _
                                                        CMenuAblLv9, _
                                                        CMenuAblLv10}
                    ' Checks and captions are reset first so values from a previously clicked row
                    ' never carry over; each group is then re-checked below.
                    For Each CMenuItem As ToolStripMenuItem In CMenuAbl
                        CMenuItem.Checked = False
                    Next
                    CMenuAblLvToolStripMenuItem.Text = "特技レベル"

                    CMenuPtVo = New ToolStripMenuItem() {CMenuPtVo0, _
                                                         CMenuPtVo1, _
                                                         CMenuPtVo2, _
                                                         CMenuPtVo3, _
                                                         CMenuPtVo4, _
                                                         CMenuPtVo5, _
                                                         CMenuPtVo6, _
                                                         CMenuPtVo7, _
                                                         CMenuPtVo8, _
                                                         CMenuPtVo9, _
                                                         CMenuPtVo10}
                    For Each CMenuItem As ToolStripMenuItem In CMenuPtVo
                        CMenuItem.Checked = False
                    Next
                    CMenuPtVoToolStripMenuItem.Text = "ポテンシャル(Vo)"

                    CMenuPtDa = New ToolStripMenuItem() {CMenuPtDa0, _
                                                         CMenuPtDa1, _
                                                         CMenuPtDa2, _
                                                         CMenuPtDa3, _
                                                         CMenuPtDa4, _
                                                         CMenuPtDa5, _
                                                         CMenuPtDa6, _
                                                         CMenuPtDa7, _
                                                         CMenuPtDa8, _
                                                         CMenuPtDa9, _
                                                         CMenuPtDa10}
                    For Each CMenuItem As ToolStripMenuItem In CMenuPtDa
                        CMenuItem.Checked = False
                    Next
                    CMenuPtDaToolStripMenuItem.Text = "ポテンシャル(Da)"

                    CMenuPtVi = New ToolStripMenuItem() {CMenuPtVi0, _
                                                         CMenuPtVi1, _
                                                         CMenuPtVi2, _
                                                         CMenuPtVi3, _
                                                         CMenuPtVi4, _
                                                         CMenuPtVi5, _
                                                         CMenuPtVi6, _
                                                         CMenuPtVi7, _
                                                         CMenuPtVi8, _
                                                         CMenuPtVi9, _
                                                         CMenuPtVi10}
                    For Each CMenuItem As ToolStripMenuItem In CMenuPtVi
                        CMenuItem.Checked = False
                    Next
                    CMenuPtViToolStripMenuItem.Text = "ポテンシャル(Vi)"

                    CMenuPtLife = New ToolStripMenuItem() {CMenuPtLife0, _
                                                           CMenuPtLife1, _
                                                           CMenuPtLife2, _
                                                           CMenuPtLife3, _
                                                           CMenuPtLife4, _
                                                           CMenuPtLife5, _
                                                           CMenuPtLife6, _
                                                           CMenuPtLife7, _
                                                           CMenuPtLife8, _
                                                           CMenuPtLife9, _
                                                           CMenuPtLife10}
                    For Each CMenuItem As ToolStripMenuItem In CMenuPtLife
                        CMenuItem.Checked = False
                    Next
                    CMenuPtLifeToolStripMenuItem.Text = "ポテンシャル(Life)"

                    Dim Mebnm As String
                    Dim Rarst As String
                    'マウスが選択している行のアイドル名とレアリティを確認
                    Mebnm = MemberDataGridView.SelectedRows(0).Cells(MemberIdolName.Name).Value
                    Rarst = MemberDataGridView.SelectedRows(0).Cells(MemberRarity.Name).Value

                    ' The skill-level menu is offered only for SSR, SR or R rarity and never for
                    ' row 5, the guest.
                    If (Rarst = "SSR" OrElse Rarst = "SR" OrElse Rarst = "R") And e.RowIndex <> 5 Then
                        'R以上で、且つ、アイドルの場合

                        Dim AblLv As Integer
                        AblLv = MemberDataGridView.SelectedRows(0).Cells(MemberAblLv.Name).Value

                        '特技レベルの場合
                        CMenuAblLvToolStripMenuItem.Visible = True
                        ToolStripSeparator3.Visible = True

                        'チェックオン
                        If AblLv >= 1 AndAlso AblLv <= 10 Then
                            ' Levels 1 to 10 map to index level-1; for example level 7 checks
                            ' CMenuAblLv7 and the caption becomes 特技レベル(7). A level outside that
                            ' range leaves all items unchecked and the plain caption.
                            CMenuAbl(AblLv - 1).Checked = True
                            CMenuAblLvToolStripMenuItem.Text = "特技レベル(" & AblLv & ")"
                        End If
                    Else
                        CMenuAblLvToolStripMenuItem.Visible = False
                        ToolStripSeparator3.Visible = False
                    End If

                    ' With no potential record for the idol name, all potential items are hidden
                    ' and so is ToolStripSeparator3, even when the skill-level item was just
                    ' shown, and the handler stops here.
                    If IsNothing(PotentialDBDataSet.IdolPotential.FindByPtIdolName(Mebnm)) Then
                        'ポテンシャルデータベースに記載がない場合

                        ToolStripSeparator3.Visible = False
                        CMenuPtVoToolStripMenuItem.Visible = False
                        CMenuPtDaToolStripMenuItem.Visible = False
                        CMenuPtViToolStripMenuItem.Visible = False
                        CMenuPtLifeToolStripMenuItem.Visible = False
                        ToolStripSeparator5.Visible = False
                        CMenuRestIdolToolStripMenuItem.Visible = False

                        Exit Sub

                    End If

                    ' VB string comparison treats Nothing and "" as equal, so a blank name takes
                    ' the Else branch and hides the potential items.
                    If Mebnm <> Nothing Then
                        'アイドルの行をクリックの場合

                        '属性の場合
                        CMenuPtVoToolStripMenuItem.Visible = True
                        CMenuPtDaToolStripMenuItem.Visible = True
                        CMenuPtViToolStripMenuItem.Visible = True
                        CMenuPtLifeToolStripMenuItem.Visible = True
                        ToolStripSeparator5.Visible = True
                        CMenuRestIdolToolStripMenuItem.Visible = True

                        If e.RowIndex <> 5 Then
                            'アイドルの場合

                            Dim PtVocal As Integer
                            Dim PtDance As Integer
                            Dim PtVisual As Integer
                            Dim PtLife As Integer

                            'Vo
                            PtVocal = PotentialDBDataSet.IdolPotential.FindByPtIdolName(Mebnm).PtVocal
                            ' Potentials 0 to 10 index the arrays directly; for example a PtVocal
                            ' of 4 checks CMenuPtVo4 and sets the caption to ポテンシャル(Vo=4).
                            If PtVocal >= 0 AndAlso PtVocal <= 10 Then
                                CMenuPtVo(PtVocal).Checked = True
                                CMenuPtVoToolStripMenuItem.Text = "ポテンシャル(Vo=" & PtVocal & ")"
                            End If

                            'Da
                            PtDance = PotentialDBDataSet.IdolPotential.FindByPtIdolName(Mebnm).PtDance
                            If PtDance >= 0 AndAlso PtDance <= 10 Then
                                CMenuPtDa(PtDance).Checked = True
                                CMenuPtDaToolStripMenuItem.Text = "ポテンシャル(Da=" & PtDance & ")"
                            End If

                            'Vi
                            PtVisual = PotentialDBDataSet.IdolPotential.FindByPtIdolName(Mebnm).PtVisual
                            If PtVisual >= 0 AndAlso PtVisual <= 10 Then
                                CMenuPtVi(PtVisual).Checked = True
                                CMenuPtViToolStripMenuItem.Text = "ポテンシャル(Vi=" & PtVisual & ")"
                            End If

                            'Life
                            PtLife = PotentialDBDataSet.IdolPotential.FindByPtIdolName(Mebnm).PtLife
                            If PtLife >= 0 AndAlso PtLife <= 10 Then
                                CMenuPtLife(PtLife).Checked = True
                                CMenuPtLifeToolStripMenuItem.Text = "ポテンシャル(Life=" & PtLife & ")"
                            End If

                        Else
                            'ゲストの場合、ゲスト欄から取得

                            Dim WkVal As Integer

                            'Vo
                            Integer.TryParse(GuestVoPtBox.Text, WkVal)
                            ' TryParse stores 0 when the box text is not a number, so such text
                            ' checks item 0 and the caption shows =0.
                            If WkVal >= 0 AndAlso WkVal <= 10 Then
                                CMenuPtVo(WkVal).Checked = True
                                CMenuPtVoToolStripMenuItem.Text = "ポテンシャル(Vo=" & WkVal & ")"
                            End If

                            'Da
                            Integer.TryParse(GuestDaPtBox.Text, WkVal)
                            If WkVal >= 0 AndAlso WkVal <= 10 Then
                                CMenuPtDa(WkVal).Checked = True
                                CMenuPtDaToolStripMenuItem.Text = "ポテンシャル(Da=" & WkVal & ")"
                            End If

                            'Vi
                            Integer.TryParse(GuestViPtBox.Text, WkVal)
                            If WkVal >= 0 AndAlso WkVal <= 10 Then
                                CMenuPtVi(WkVal).Checked = True
                                CMenuPtViToolStripMenuItem.Text = "ポテンシャル(Vi=" & WkVal & ")"
                            End If

                            'Life
                            Integer.TryParse(GuestLifePtBox.Text, WkVal)
                            If WkVal >= 0 AndAlso WkVal <= 10 Then
                                CMenuPtLife(WkVal).Checked = True
                                CMenuPtLifeToolStripMenuItem.Text = "ポテンシャル(Life=" & WkVal & ")"
                            End If

                        End If
                    Else
                        '空白行をクリックの場合

                        CMenuPtVoToolStripMenuItem.Visible = False
                        CMenuPtDaToolStripMenuItem.Visible = False
                        CMenuPtViToolStripMenuItem.Visible = False
                        CMenuPtLifeToolStripMenuItem.Visible = False
                        ToolStripSeparator5.Visible = False
                        CMenuRestIdolToolStripMenuItem.Visible = False

                        Exit Sub

                    End If

                End If
            End If

        Else

            ' A press on the header row hides every item, leaving an empty menu.
            CMenuAblLvToolStripMenuItem.Visible = False
            ToolStripSeparator3.Visible = False
            CMenuPtVoToolStripMenuItem.Visible = False
            CMenuPtDaToolStripMenuItem.Visible = False
            CMenuPtViToolStripMenuItem.Visible = False
            CMenuPtLifeToolStripMenuItem.Visible = False
            ToolStripSeparator5.Visible = False
            CMenuRestIdolToolStripMenuItem.Visible = False

            Exit Sub

        End If
    End Sub

End Class
