' Handles a click in the first column of a DataGridView1 row. For each of up to five skill texts
' in that row (cells 3 to 7), it finds the idols in IdolDBDataSet.IdolList whose AblInt digits,
' AblRate wording and AblDur wording match that text. The SearchName values are listed side by
' side in DataGridView2 columns 0 to 4. Each pass parses one cell into AblIntStr, ablrate and
' abldur, builds a DataTable.Select filter from CheckedListBox6 (type), CheckedListBox4 (rarity)
' and CheckBox5, and writes its matches down its own column. The passes are nested, so a cell is
' read only when every earlier cell has text, and the rows created by the first pass are reused by
' the later ones. Afterwards TabPage4 is selected, unless the handler returned early because no
' rarity was checked.
Imports System.Text.RegularExpressions

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the clicked row's skill texts by position, so the skill texts must stay in
    ''' DataGridView1 cells 3 to 7 and the result columns in DataGridView2 at indexes 0 to 4; moving
    ''' a column in either grid changes which text is searched or where its names land.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' where is rebuilt from empty in every pass and passed to IdolList.Select; AblIntStr holds
        ' only the digit characters of the skill cell currently being parsed.
        Dim where, AblIntStr As String
        Dim abldur, ablrate As String
        ' One typed loop variable per pass (rIdol, rIdol2, rIdol3, rIdol4, then sIdol for the
        ' fifth), so each loop reads SearchName directly without a cast in the code.
        Dim sIdol As IdolDBDataSet.IdolListRow
        Dim rIdol As IdolDBDataSet.IdolListRow
        Dim rIdol2 As IdolDBDataSet.IdolListRow
        Dim rIdol3 As IdolDBDataSet.IdolListRow
        Dim rIdol4 As IdolDBDataSet.IdolListRow
        ' j is the DataGridView2 row that the current pass (second to fifth) writes next; it is
        ' reset to 0 before each of those loops.
        Dim j As Integer
        ' Both start empty, so on the first pass a cell with no rate or duration keyword produces
        ' a filter asking for AblRate='' or AblDur=''.
        ablrate = ""
        abldur = ""

        ' Header-cell clicks report RowIndex -1, so the RowIndex test keeps them out; clicks in
        ' any column other than 0 do nothing at all, not even the tab switch.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            ' Cleared before any lookup so no names from the previously clicked row remain; the
            ' first pass below then adds rows from an empty grid.
            DataGridView2.Rows.Clear()

            ' If cell 3 is empty none of the five passes run, because every later pass is nested
            ' inside this one; the grid stays empty but the tab is still switched at the end.
            If DataGridView1.Rows(e.RowIndex).Cells(3).Value <> "" Then
                ' Every non-digit character is removed and the digits are kept in order, e.g. a
                ' text whose only number is 12 yields "12"; the result is later compared to AblInt
                ' as a quoted string, not as a number.
                AblIntStr = Regex.Replace(DataGridView1.Rows(e.RowIndex).Cells(3).Value, "[^0-9]", "")
                ' IndexOf returns -1 when the keyword is absent, so the 1 <= test needs the
                ' keyword at index 1 or later. 超高 is tested only inside the 高 branch because any
                ' text containing 超高 also contains 高, and 超低 is handled the same way inside the 低
                ' branch.
                If 1 <= DataGridView1.Rows(e.RowIndex).Cells(3).Value.IndexOf("高") Then
                    If 1 <= DataGridView1.Rows(e.RowIndex).Cells(3).Value.IndexOf("超高") Then
                        ablrate = "超高確率"
                    Else
                        ablrate = "高確率"
                    End If
                Else
                    ' The middle rate keyword is considered only when no 高 keyword was found, so a
                    ' text containing both gets the high wording.
                    If (1 <= DataGridView1.Rows(e.RowIndex).Cells(3).Value.IndexOf("中")) Then
                        ablrate = "中確率"
                    Else
                        ' When none of 高, 中 or 低 is present, ablrate is left unchanged by this
                        ' block.
                        If 1 <= DataGridView1.Rows(e.RowIndex).Cells(3).Value.IndexOf("低") Then
                            If 1 <= DataGridView1.Rows(e.RowIndex).Cells(3).Value.IndexOf("超低") Then
                                ablrate = "超低確率"
                            Else
                                ablrate = "低確率"
                            End If
                        End If
                    End If
                End If
                ' Duration keywords are tried in a fixed order and the first hit wins. The value
                ' stored is the full phrase held in AblDur rather than the keyword itself, e.g.
                ' わずか becomes わずかな間.
                If (1 <= DataGridView1.Rows(e.RowIndex).Cells(3).Value.IndexOf("かなり")) Then
                    abldur = "かなりの間"
                Else
                    If (1 <= DataGridView1.Rows(e.RowIndex).Cells(3).Value.IndexOf("しばらく")) Then
                        abldur = "しばらくの間"
                    Else
                        If (1 <= DataGridView1.Rows(e.RowIndex).Cells(3).Value.IndexOf("少し")) Then
                            abldur = "少しの間"
                        Else
                            If (1 <= DataGridView1.Rows(e.RowIndex).Cells(3).Value.IndexOf("わずか")) Then
                                abldur = "わずかな間"
                            Else
                                If (1 <= DataGridView1.Rows(e.RowIndex).Cells(3).Value.IndexOf("一瞬")) Then
                                    abldur = "一瞬の間"
                                End If
                            End If
                        End If
                    End If
                End If
                ' Type clause from CheckedListBox6 items 0, 1 and 2. All three checked and none
                ' checked both leave where empty, meaning no type restriction; any other mix gives
                ' one value or an OR of two values in parentheses.
                where = ""
                '属性指定無しか確認
                'キュート
                If CheckedListBox6.GetItemChecked(0) = True Then
                    'キュートクール
                    If CheckedListBox6.GetItemChecked(1) = True Then
                        'キュートクールパッション
                        If CheckedListBox6.GetItemChecked(2) = True Then
                            '全て
                            where = ""
                        Else
                            'キュートクール
                            where = "(IdolType = 'キュート' OR IdolType = 'クール')"
                        End If
                    Else
                        'キュートパッション
                        If CheckedListBox6.GetItemChecked(2) = True Then
                            ' Example: items 0 and 2 checked gives this two-value clause. With SSR
                            ' alone also checked, the filter becomes this clause, then " AND
                            ' Rarity='SSR' AND AblInt=...", and so on.
                            where = "(IdolType = 'キュート' OR IdolType = 'パッション')"
                        Else
                            'キュートのみ
                            where = "(IdolType = 'キュート')"
                        End If
                    End If
                Else
                    'クールパッション
                    If CheckedListBox6.GetItemChecked(1) = True Then
                        'クールパッション
                        If CheckedListBox6.GetItemChecked(2) = True Then
                            where = "(IdolType = 'クール' OR IdolType = 'パッション')"
                        Else
                            'クールのみ
                            where = "(IdolType = 'クール')"
                        End If
                    Else
                        'パッションのみ
                        If CheckedListBox6.GetItemChecked(2) = True Then
                            ' Reached only when item 2 is the sole checked item; if nothing is
                            ' checked, where stays empty here.
                            where = "(IdolType = 'パッション')"
                        End If
                    End If

                End If

                'SSRは含めるか
                If CheckedListBox4.GetItemChecked(0) = True Then
                    ' The joining " AND " is added only after a type clause, so the filter never
                    ' begins with AND when types are unrestricted.
                    If where <> "" Then
                        where = where & " AND "
                    End If
                    'SR含めるか
                    If CheckedListBox4.GetItemChecked(1) = True Then
                        ' The rarity OR is wrapped in parentheses so that the AblInt, AblRate and
                        ' AblDur conditions bind to both SSR and SR rows, not only to the SR side.
                        where = where & "(Rarity='SSR' OR Rarity='SR') AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                    Else
                        ' SSR checked without SR: only SSR rows are matched on the parsed skill
                        ' values.
                        where = where & "Rarity='SSR' AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                    End If
                Else
                    'SRは含めるか
                    If CheckedListBox4.GetItemChecked(1) = True Then
                        If where <> "" Then
                            where = where & " AND "
                        End If

                        ' SR-only branch; it adds its own " AND " because the SSR branch above was
                        ' skipped.
                        where = where & "Rarity='SR' AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                    Else
                        ' Clears any type clause built above, so the check that follows can stop
                        ' the handler instead of running a filter that has no rarity and no skill
                        ' conditions.
                        where = ""
                    End If
                End If

                ' where is empty here only when no rarity is checked. The handler then returns
                ' without switching tabs.
                If where = "" Then
                    'アイドル指定なしの場合
                    Exit Sub
                End If
                ' Appended after the empty check, so where always ends with a skill clause here
                ' and the leading " AND " joins validly; limits matches to rows whose IdolNum is
                ' at least 1.
                If CheckBox5.Checked Then
                    where = where & " AND IdolNum >= 1"
                End If

                Dim rIdolList() As System.Data.DataRow
                ' DataTable.Select evaluates the filter expression against every IdolList row and
                ' returns the matches as an array; the elements are typed IdolListRow objects,
                ' which the loop variable relies on.
                rIdolList = Me.IdolDBDataSet.IdolList.Select(where)
                For Each rIdol In rIdolList
                    ' Each match becomes a new row with only column 0 set, so before the second
                    ' pass the grid has exactly as many rows as the first pass found.
                    DataGridView2.Rows.Add(rIdol.SearchName)
                Next
                ' The column header shows the raw skill text this column was searched with, so
                ' each result column can be traced back to its source cell.
                DataGridView2.Columns(0).HeaderText = DataGridView1.Rows(e.RowIndex).Cells(3).Value

                ' Second pass, for cell 4; reached only when cell 3 also had text. Parsing repeats
                ' the first pass's rules, but ablrate and abldur are not cleared before it.
                If DataGridView1.Rows(e.RowIndex).Cells(4).Value <> "" Then
                    ' Overwrites AblIntStr, so from here on the filter uses cell 4's digits.
                    AblIntStr = Regex.Replace(DataGridView1.Rows(e.RowIndex).Cells(4).Value, "[^0-9]", "")
                    If 1 <= DataGridView1.Rows(e.RowIndex).Cells(4).Value.IndexOf("高") Then
                        If 1 <= DataGridView1.Rows(e.RowIndex).Cells(4).Value.IndexOf("超高") Then
                            ablrate = "超高確率"
                        Else
                            ablrate = "高確率"
                        End If
                    Else
                        If (1 <= DataGridView1.Rows(e.RowIndex).Cells(4).Value.IndexOf("中")) Then
                            ablrate = "中確率"
                        Else
                            If 1 <= DataGridView1.Rows(e.RowIndex).Cells(4).Value.IndexOf("低") Then
                                If 1 <= DataGridView1.Rows(e.RowIndex).Cells(4).Value.IndexOf("超低") Then
                                    ablrate = "超低確率"
                                Else
                                    ablrate = "低確率"
                                End If
                            End If
                        End If
                    End If
                    ' Same duration order as the first pass: かなり, then しばらく, 少し, わずか, 一瞬.
                    If (1 <= DataGridView1.Rows(e.RowIndex).Cells(4).Value.IndexOf("かなり")) Then
                        abldur = "かなりの間"
                    Else
                        If (1 <= DataGridView1.Rows(e.RowIndex).Cells(4).Value.IndexOf("しばらく")) Then
                            abldur = "しばらくの間"
                        Else
                            If (1 <= DataGridView1.Rows(e.RowIndex).Cells(4).Value.IndexOf("少し")) Then
                                abldur = "少しの間"
                            Else
                                If (1 <= DataGridView1.Rows(e.RowIndex).Cells(4).Value.IndexOf("わずか")) Then
                                    abldur = "わずかな間"
                                Else
                                    If (1 <= DataGridView1.Rows(e.RowIndex).Cells(4).Value.IndexOf("一瞬")) Then
                                        abldur = "一瞬の間"
                                    End If
                                End If
                            End If
                        End If
                    End If
                    ' Rebuilt from scratch. The checkbox state cannot change during the handler,
                    ' so the type clause comes out the same as in the first pass.
                    where = ""
                    '属性指定無しか確認
                    'キュート
                    If CheckedListBox6.GetItemChecked(0) = True Then
                        'キュートクール
                        If CheckedListBox6.GetItemChecked(1) = True Then
                            'キュートクールパッション
                            If CheckedListBox6.GetItemChecked(2) = True Then
                                '全て
                                where = ""
                            Else
                                'キュートクール
                                where = "(IdolType = 'キュート' OR IdolType = 'クール')"
                            End If
                        Else
                            'キュートパッション
                            If CheckedListBox6.GetItemChecked(2) = True Then
                                where = "(IdolType = 'キュート' OR IdolType = 'パッション')"
                            Else
                                'キュートのみ
                                where = "(IdolType = 'キュート')"
                            End If
                        End If
                    Else
                        'クールパッション
                        If CheckedListBox6.GetItemChecked(1) = True Then
                            'クールパッション
                            If CheckedListBox6.GetItemChecked(2) = True Then
                                where = "(IdolType = 'クール' OR IdolType = 'パッション')"
                            Else
                                'クールのみ
                                where = "(IdolType = 'クール')"
                            End If
                        Else
                            'パッションのみ
                            If CheckedListBox6.GetItemChecked(2) = True Then
                                where = "(IdolType = 'パッション')"
                            End If
                        End If

                    End If

                    'SSRは含めるか
                    If CheckedListBox4.GetItemChecked(0) = True Then
                        ' Joining rule as in the first pass: " AND " only when a type clause is
                        ' present.
                        If where <> "" Then
                            where = where & " AND "
                        End If
                        'SR含めるか
                        If CheckedListBox4.GetItemChecked(1) = True Then
                            where = where & "(Rarity='SSR' OR Rarity='SR') AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                        Else
                            where = where & "Rarity='SSR' AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                        End If
                    Else
                        'SRは含めるか
                        If CheckedListBox4.GetItemChecked(1) = True Then
                            If where <> "" Then
                                where = where & " AND "
                            End If

                            where = where & "Rarity='SR' AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                        End If
                    End If

                    If where = "" Then
                        'アイドル指定なしの場合
                        Exit Sub
                    End If

                    ' Same IdolNum restriction as the first pass, so all five columns obey the one
                    ' CheckBox5 setting.
                    If CheckBox5.Checked Then
                        where = where & " AND IdolNum >= 1"
                    End If
                    ' Starting j at 0 puts this pass's first match beside the first pass's first
                    ' match in row 0.
                    j = 0
                    rIdolList = Me.IdolDBDataSet.IdolList.Select(where)
                    For Each rIdol2 In rIdolList
                        ' Rows that already exist are reused; once this list is longer than the
                        ' grid, new rows are added. Example: the first pass found 2 and this pass
                        ' finds 3, so rows 0 and 1 get cell 1 and a third row is added as ("",
                        ' name). If this pass finds fewer, the lower rows keep an empty cell 1.
                        If j < DataGridView2.Rows.Count Then
                            DataGridView2.Rows(j).Cells(1).Value = rIdol2.SearchName
                            j = j + 1
                        Else
                            ' The leading "" places the name in column 1 and leaves column 0 of
                            ' the new row blank.
                            DataGridView2.Rows.Add("", rIdol2.SearchName)
                            j = j + 1
                        End If
                    Next
                    ' Header for column 1 comes from the same source cell that was parsed for this
                    ' pass.
                    DataGridView2.Columns(1).HeaderText = DataGridView1.Rows(e.RowIndex).Cells(4).Value

                    ' Third pass, for cell 5; runs only when cells 3 and 4 both had text.
                    If DataGridView1.Rows(e.RowIndex).Cells(5).Value <> "" Then
                        ' AblIntStr now reflects cell 5 alone; earlier digits are discarded.
                        AblIntStr = Regex.Replace(DataGridView1.Rows(e.RowIndex).Cells(5).Value, "[^0-9]", "")
                        If 1 <= DataGridView1.Rows(e.RowIndex).Cells(5).Value.IndexOf("高") Then
                            If 1 <= DataGridView1.Rows(e.RowIndex).Cells(5).Value.IndexOf("超高") Then
                                ablrate = "超高確率"
                            Else
                                ablrate = "高確率"
                            End If
                        Else
                            If (1 <= DataGridView1.Rows(e.RowIndex).Cells(5).Value.IndexOf("中")) Then
                                ablrate = "中確率"
                            Else
                                If 1 <= DataGridView1.Rows(e.RowIndex).Cells(5).Value.IndexOf("低") Then
                                    If 1 <= DataGridView1.Rows(e.RowIndex).Cells(5).Value.IndexOf("超低") Then
                                        ablrate = "超低確率"
                                    Else
                                        ablrate = "低確率"
                                    End If
                                End If
                            End If
                        End If
                        If (1 <= DataGridView1.Rows(e.RowIndex).Cells(5).Value.IndexOf("かなり")) Then
                            abldur = "かなりの間"
                        Else
                            If (1 <= DataGridView1.Rows(e.RowIndex).Cells(5).Value.IndexOf("しばらく")) Then
                                abldur = "しばらくの間"
                            Else
                                If (1 <= DataGridView1.Rows(e.RowIndex).Cells(5).Value.IndexOf("少し")) Then
                                    abldur = "少しの間"
                                Else
                                    If (1 <= DataGridView1.Rows(e.RowIndex).Cells(5).Value.IndexOf("わずか")) Then
                                        abldur = "わずかな間"
                                    Else
                                        If (1 <= DataGridView1.Rows(e.RowIndex).Cells(5).Value.IndexOf("一瞬")) Then
                                            abldur = "一瞬の間"
                                        End If
                                    End If
                                End If
                            End If
                        End If

                        ' Type clause is rebuilt identically, because the previous pass's where
                        ' ended with its own skill conditions.
                        where = ""
                        '属性指定無しか確認
                        'キュート
                        If CheckedListBox6.GetItemChecked(0) = True Then
                            'キュートクール
                            If CheckedListBox6.GetItemChecked(1) = True Then
                                'キュートクールパッション
                                If CheckedListBox6.GetItemChecked(2) = True Then
                                    '全て
                                    where = ""
                                Else
                                    'キュートクール
                                    where = "(IdolType = 'キュート' OR IdolType = 'クール')"
                                End If
                            Else
                                'キュートパッション
                                If CheckedListBox6.GetItemChecked(2) = True Then
                                    where = "(IdolType = 'キュート' OR IdolType = 'パッション')"
                                Else
                                    'キュートのみ
                                    where = "(IdolType = 'キュート')"
                                End If
                            End If
                        Else
                            'クールパッション
                            If CheckedListBox6.GetItemChecked(1) = True Then
                                'クールパッション
                                If CheckedListBox6.GetItemChecked(2) = True Then
                                    where = "(IdolType = 'クール' OR IdolType = 'パッション')"
                                Else
                                    'クールのみ
                                    where = "(IdolType = 'クール')"
                                End If
                            Else
                                'パッションのみ
                                If CheckedListBox6.GetItemChecked(2) = True Then
                                    where = "(IdolType = 'パッション')"
                                End If
                            End If

                        End If

                        'SSRは含めるか
                        If CheckedListBox4.GetItemChecked(0) = True Then
                            ' Same conditional " AND " as in earlier passes.
                            If where <> "" Then
                                where = where & " AND "
                            End If
                            'SR含めるか
                            If CheckedListBox4.GetItemChecked(1) = True Then
                                where = where & "(Rarity='SSR' OR Rarity='SR') AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                            Else
                                where = where & "Rarity='SSR' AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                            End If
                        Else
                            'SRは含めるか
                            If CheckedListBox4.GetItemChecked(1) = True Then
                                If where <> "" Then
                                    where = where & " AND "
                                End If

                                where = where & "Rarity='SR' AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                            End If
                        End If

                        If where = "" Then
                            'アイドル指定なしの場合
                            Exit Sub
                        End If

                        ' IdolNum restriction reapplied, since where was rebuilt without it.
                        If CheckBox5.Checked Then
                            where = where & " AND IdolNum >= 1"
                        End If
                        ' Reset so column 2 fills from row 0 alongside columns 0 and 1.
                        j = 0
                        rIdolList = Me.IdolDBDataSet.IdolList.Select(where)
                        For Each rIdol3 In rIdolList
                            ' Row count is now the longest of the first two lists, e.g. 2 and 3
                            ' give 3 rows; a third list of 4 writes rows 0 to 2 and adds one row.
                            If j < DataGridView2.Rows.Count Then
                                DataGridView2.Rows(j).Cells(2).Value = rIdol3.SearchName
                                j = j + 1
                            Else
                                ' Two leading blanks keep the name in column 2 of the added row.
                                DataGridView2.Rows.Add("", "", rIdol3.SearchName)
                                j = j + 1
                            End If
                        Next
                        ' Column 2's header is set only after its rows are written; if a later
                        ' pass returns early, this header is already in place.
                        DataGridView2.Columns(2).HeaderText = DataGridView1.Rows(e.RowIndex).Cells(5).Value

                        ' Fourth pass, for cell 6; nested so it needs cells 3, 4 and 5 to be
                        ' non-empty.
                        If DataGridView1.Rows(e.RowIndex).Cells(6).Value <> "" Then
                            ' Digits of cell 6 replace the previous AblIntStr.
                            AblIntStr = Regex.Replace(DataGridView1.Rows(e.RowIndex).Cells(6).Value, "[^0-9]", "")
                            If 1 <= DataGridView1.Rows(e.RowIndex).Cells(6).Value.IndexOf("高") Then
                                If 1 <= DataGridView1.Rows(e.RowIndex).Cells(6).Value.IndexOf("超高") Then
                                    ablrate = "超高確率"
                                Else
                                    ablrate = "高確率"
                                End If
                            Else
                                If (1 <= DataGridView1.Rows(e.RowIndex).Cells(6).Value.IndexOf("中")) Then
                                    ablrate = "中確率"
                                Else
                                    If 1 <= DataGridView1.Rows(e.RowIndex).Cells(6).Value.IndexOf("低") Then
                                        If 1 <= DataGridView1.Rows(e.RowIndex).Cells(6).Value.IndexOf("超低") Then
                                            ablrate = "超低確率"
                                        Else
                                            ablrate = "低確率"
                                        End If
                                    End If
                                End If
                            End If
                            ' Duration chosen by the same first-hit order as the other passes.
                            If (1 <= DataGridView1.Rows(e.RowIndex).Cells(6).Value.IndexOf("かなり")) Then
                                abldur = "かなりの間"
                            Else
                                If (1 <= DataGridView1.Rows(e.RowIndex).Cells(6).Value.IndexOf("しばらく")) Then
                                    abldur = "しばらくの間"
                                Else
                                    If (1 <= DataGridView1.Rows(e.RowIndex).Cells(6).Value.IndexOf("少し")) Then
                                        abldur = "少しの間"
                                    Else
                                        If (1 <= DataGridView1.Rows(e.RowIndex).Cells(6).Value.IndexOf("わずか")) Then
                                            abldur = "わずかな間"
                                        Else
                                            If (1 <= DataGridView1.Rows(e.RowIndex).Cells(6).Value.IndexOf("一瞬")) Then
                                                abldur = "一瞬の間"
                                            End If
                                        End If
                                    End If
                                End If
                            End If

                            ' Filter restarted; the type clause is rebuilt exactly as before.
                            where = ""
                            '属性指定無しか確認
                            'キュート
                            If CheckedListBox6.GetItemChecked(0) = True Then
                                'キュートクール
                                If CheckedListBox6.GetItemChecked(1) = True Then
                                    'キュートクールパッション
                                    If CheckedListBox6.GetItemChecked(2) = True Then
                                        '全て
                                        where = ""
                                    Else
                                        'キュートクール
                                        where = "(IdolType = 'キュート' OR IdolType = 'クール')"
                                    End If
                                Else
                                    'キュートパッション
                                    If CheckedListBox6.GetItemChecked(2) = True Then
                                        where = "(IdolType = 'キュート' OR IdolType = 'パッション')"
                                    Else
                                        'キュートのみ
                                        where = "(IdolType = 'キュート')"
                                    End If
                                End If
                            Else
                                'クールパッション
                                If CheckedListBox6.GetItemChecked(1) = True Then
                                    'クールパッション
                                    If CheckedListBox6.GetItemChecked(2) = True Then
                                        where = "(IdolType = 'クール' OR IdolType = 'パッション')"
                                    Else
                                        'クールのみ
                                        where = "(IdolType = 'クール')"
                                    End If
                                Else
                                    'パッションのみ
                                    If CheckedListBox6.GetItemChecked(2) = True Then
                                        where = "(IdolType = 'パッション')"
                                    End If
                                End If

                            End If

                            'SSRは含めるか
                            If CheckedListBox4.GetItemChecked(0) = True Then
                                ' Only a type clause gets the joining " AND ".
                                If where <> "" Then
                                    where = where & " AND "
                                End If
                                'SR含めるか
                                If CheckedListBox4.GetItemChecked(1) = True Then
                                    where = where & "(Rarity='SSR' OR Rarity='SR') AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                                Else
                                    where = where & "Rarity='SSR' AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                                End If
                            Else
                                'SRは含めるか
                                If CheckedListBox4.GetItemChecked(1) = True Then
                                    If where <> "" Then
                                        where = where & " AND "
                                    End If

                                    where = where & "Rarity='SR' AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                                End If
                            End If

                            If where = "" Then
                                'アイドル指定なしの場合
                                Exit Sub
                            End If

                            ' IdolNum restriction again, matching the other columns.
                            If CheckBox5.Checked Then
                                where = where & " AND IdolNum >= 1"
                            End If
                            ' Column 3 is filled from the top, next to the earlier columns.
                            j = 0
                            rIdolList = Me.IdolDBDataSet.IdolList.Select(where)
                            For Each rIdol4 In rIdolList
                                ' Existing rows get cell 3; rows beyond the current count are
                                ' added.
                                If j < DataGridView2.Rows.Count Then
                                    DataGridView2.Rows(j).Cells(3).Value = rIdol4.SearchName
                                    j = j + 1
                                Else
                                    ' Three blanks so the added row carries the name only in
                                    ' column 3.
                                    DataGridView2.Rows.Add("", "", "", rIdol4.SearchName)
                                    j = j + 1
                                End If
                            Next

                            ' Header for column 3 from cell 6's raw text.
                            DataGridView2.Columns(3).HeaderText = DataGridView1.Rows(e.RowIndex).Cells(6).Value

                            ' Fifth and last pass, for cell 7; reached only when cells 3 to 6 all
                            ' had text.
                            If DataGridView1.Rows(e.RowIndex).Cells(7).Value <> "" Then
                                ' Last change to AblIntStr; cell 7's digits only.
                                AblIntStr = Regex.Replace(DataGridView1.Rows(e.RowIndex).Cells(7).Value, "[^0-9]", "")
                                ' Rate chosen with the same nested keyword tests, longer keyword
                                ' inside the shorter one's branch.
                                If 1 <= DataGridView1.Rows(e.RowIndex).Cells(7).Value.IndexOf("高") Then
                                    If 1 <= DataGridView1.Rows(e.RowIndex).Cells(7).Value.IndexOf("超高") Then
                                        ablrate = "超高確率"
                                    Else
                                        ablrate = "高確率"
                                    End If
                                Else
                                    If (1 <= DataGridView1.Rows(e.RowIndex).Cells(7).Value.IndexOf("中")) Then
                                        ablrate = "中確率"
                                    Else
                                        If 1 <= DataGridView1.Rows(e.RowIndex).Cells(7).Value.IndexOf("低") Then
                                            If 1 <= DataGridView1.Rows(e.RowIndex).Cells(7).Value.IndexOf("超低") Then
                                                ablrate = "超低確率"
                                            Else
                                                ablrate = "低確率"
                                            End If
                                        End If
                                    End If
                                End If
                                If (1 <= DataGridView1.Rows(e.RowIndex).Cells(7).Value.IndexOf("かなり")) Then
                                    abldur = "かなりの間"
                                Else
                                    If (1 <= DataGridView1.Rows(e.RowIndex).Cells(7).Value.IndexOf("しばらく")) Then
                                        abldur = "しばらくの間"
                                    Else
                                        If (1 <= DataGridView1.Rows(e.RowIndex).Cells(7).Value.IndexOf("少し")) Then
                                            abldur = "少しの間"
                                        Else
                                            If (1 <= DataGridView1.Rows(e.RowIndex).Cells(7).Value.IndexOf("わずか")) Then
                                                abldur = "わずかな間"
                                            Else
                                                If (1 <= DataGridView1.Rows(e.RowIndex).Cells(7).Value.IndexOf("一瞬")) Then
                                                    abldur = "一瞬の間"
                                                End If
                                            End If
                                        End If
                                    End If
                                End If

                                ' Type clause rebuilt for the fifth filter.
                                where = ""
                                '属性指定無しか確認
                                'キュート
                                If CheckedListBox6.GetItemChecked(0) = True Then
                                    'キュートクール
                                    If CheckedListBox6.GetItemChecked(1) = True Then
                                        'キュートクールパッション
                                        If CheckedListBox6.GetItemChecked(2) = True Then
                                            '全て
                                            where = ""
                                        Else
                                            'キュートクール
                                            where = "(IdolType = 'キュート' OR IdolType = 'クール')"
                                        End If
                                    Else
                                        'キュートパッション
                                        If CheckedListBox6.GetItemChecked(2) = True Then
                                            where = "(IdolType = 'キュート' OR IdolType = 'パッション')"
                                        Else
                                            'キュートのみ
                                            where = "(IdolType = 'キュート')"
                                        End If
                                    End If
                                Else
                                    'クールパッション
                                    If CheckedListBox6.GetItemChecked(1) = True Then
                                        'クールパッション
                                        If CheckedListBox6.GetItemChecked(2) = True Then
                                            where = "(IdolType = 'クール' OR IdolType = 'パッション')"
                                        Else
                                            'クールのみ
                                            where = "(IdolType = 'クール')"
                                        End If
                                    Else
                                        'パッションのみ
                                        If CheckedListBox6.GetItemChecked(2) = True Then
                                            where = "(IdolType = 'パッション')"
                                        End If
                                    End If

                                End If

                                'SSRは含めるか
                                If CheckedListBox4.GetItemChecked(0) = True Then
                                    ' Conditional " AND " as in the earlier passes.
                                    If where <> "" Then
                                        where = where & " AND "
                                    End If
                                    'SR含めるか
                                    If CheckedListBox4.GetItemChecked(1) = True Then
                                        where = where & "(Rarity='SSR' OR Rarity='SR') AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                                    Else
                                        where = where & "Rarity='SSR' AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                                    End If
                                Else
                                    'SRは含めるか
                                    If CheckedListBox4.GetItemChecked(1) = True Then
                                        If where <> "" Then
                                            where = where & " AND "
                                        End If

                                        where = where & "Rarity='SR' AND AblInt='" & AblIntStr & "' AND AblRate='" & ablrate & "' AND AblDur='" & abldur & "'"
                                    End If
                                End If

                                If where = "" Then
                                    'アイドル指定なしの場合
                                    Exit Sub
                                End If

                                ' Same IdolNum restriction; all five lookups share the one
                                ' CheckBox5 state.
                                If CheckBox5.Checked Then
                                    where = where & " AND IdolNum >= 1"
                                End If

                                ' j restarts at 0 for column 4.
                                j = 0
                                rIdolList = Me.IdolDBDataSet.IdolList.Select(where)
                                ' sIdol is the fifth pass's typed loop variable, matching the
                                ' roles of rIdol to rIdol4.
                                For Each sIdol In rIdolList
                                    If j < DataGridView2.Rows.Count Then
                                        ' Rows from any earlier pass are reused, so the grid ends
                                        ' with as many rows as the longest of the five match
                                        ' lists.
                                        DataGridView2.Rows(j).Cells(4).Value = sIdol.SearchName
                                        j = j + 1
                                    Else
                                        ' Four blanks place the name in column 4 of the added row.
                                        DataGridView2.Rows.Add("", "", "", "", sIdol.SearchName)
                                        j = j + 1
                                    End If
                                Next

                                ' The last header is set from cell 7's text.
                                DataGridView2.Columns(4).HeaderText = DataGridView1.Rows(e.RowIndex).Cells(7).Value
                            End If
                        End If
                    End If
                End If
            End If
            ' Runs after the nested passes, even when cell 3 was empty and the grid was only
            ' cleared; only the Exit Sub paths skip it.
            TabControl1.SelectedTab = TabPage4
        End If
    End Sub
End Class
