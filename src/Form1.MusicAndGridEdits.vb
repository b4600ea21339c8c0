' Form1 logic for loading idol members into the formation grid, reacting to music and option
' changes, and checking edits in the idol, potential, guest-point and music grids. Most handlers
' end by calling AppealCalcFlow with an eight-element array of 0/1 values, plus 0, so that the
' form's appeal figures are recomputed after the change. AppointMemberFromDB copies one IdolList
' row into a MemberDataGridView row. For row 0 or row 5 it also copies that row's skill cells into
' the center or guest labels. The edit handlers clamp typed values into fixed ranges before
' recalculating, and the music grid handler commits edits through its binding source.
Imports CGCalc.ExtendMethods

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' メンバー読み込み
    Public Sub AppointMemberFromDB(ListName As String, MemberPosition As Integer)
        ' Fills one formation row from the IdolList row whose search name matches ListName, then,
        ' for rows 0 and 5 only, mirrors the skill type, target and effect into the center or
        ' guest labels.
        Dim IdolData As DataRow, DataGridViewRowData As DataGridViewRow, tmpName As String
        ' The result is used without a check, so ListName must exist in IdolList or the column
        ' lookups below fail.
        IdolData = IdolDBDataSet.IdolList.FindBySearchName(ListName)
        DataGridViewRowData = MemberDataGridView.Rows(MemberPosition)
        tmpName = ""
        ' アイドルとステータス
        For Each dgvCell As DataGridViewCell In DataGridViewRowData.Cells
            If dgvCell.ColumnIndex > 0 Then ' ColumnIndex=0はボーカルなので飛ばす
                ' Mid is 1-based, so the first six characters of the grid column name are dropped
                ' to get the IdolList field name; a column named "MemberSklType" would read field
                ' "SklType".
                tmpName = Mid(MemberDataGridView.Columns(dgvCell.ColumnIndex).Name, 7)
                dgvCell.Value = IdolData(tmpName)
            End If
        Next
        ' スキル
        If MemberPosition = 0 Then
            ' Appending "" turns Nothing or DBNull into an empty string, so a blank skill cell
            ' clears the label instead of failing the assignment.
            If DataGridViewRowData.Cells(MemberSklType.Name).Value & "" = "" Then
                CenterTypeLabel.Text = ""
            Else
                CenterTypeLabel.Text = DataGridViewRowData.Cells(MemberSklType.Name).Value
            End If
            If DataGridViewRowData.Cells(MemberSklTgt.Name).Value & "" = "" Then
                CenterTargetLabel.Text = ""
            Else
                CenterTargetLabel.Text = DataGridViewRowData.Cells(MemberSklTgt.Name).Value
            End If
            If DataGridViewRowData.Cells(MemberSklEff.Name).Value & "" = "" Then
                CenterEffectLabel.Text = ""
            Else
                CenterEffectLabel.Text = DataGridViewRowData.Cells(MemberSklEff.Name).Value
            End If
        ElseIf MemberPosition = 5 Then
            ' Row 5 uses the same three checks as row 0 but writes to the guest labels.
            If DataGridViewRowData.Cells(MemberSklType.Name).Value & "" = "" Then
                GuestTypeLabel.Text = ""
            Else
                GuestTypeLabel.Text = DataGridViewRowData.Cells(MemberSklType.Name).Value
            End If
            If DataGridViewRowData.Cells(MemberSklTgt.Name).Value & "" = "" Then
                GuestTargetLabel.Text = ""
            Else
                GuestTargetLabel.Text = DataGridViewRowData.Cells(MemberSklTgt.Name).Value
            End If
            If DataGridViewRowData.Cells(MemberSklEff.Name).Value & "" = "" Then
                GuestEffectLabel.Text = ""
            Else
                GuestEffectLabel.Text = DataGridViewRowData.Cells(MemberSklEff.Name).Value
            End If
        End If
    End Sub

    ' 曲タイプ設定
    Private Sub MusicBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MusicTypeBox.SelectedIndexChanged
        Try
            Dim MusicColor As Color
            Dim newRow As IdolDBDataSet.MusicListRow
            ' Rebuilds the title list so that it holds only titles whose MusicType equals the
            ' selected type, in table order.
            MusicTitleBox.ResetText()
            MusicTitleBox.Items.Clear()
            For Each newRow In IdolDBDataSet.MusicList.Rows
                If newRow.MusicType = MusicTypeBox.Text Then
                    MusicTitleBox.Items.Add(newRow.MusicTitle)
                End If
            Next
            ' If no title matches, Items(0) throws and the Catch below reports it instead of
            ' selecting a title.
            MusicTitleBox.Text = MusicTitleBox.Items(0)

            ' Images are cleared first so that a gradient drawn for "全タイプ" does not stay when a
            ' single type is picked.
            MusicTypeLabel.Image = Nothing
            MusicTitleLabel.Image = Nothing
            ' A type matching none of these cases leaves MusicColor at its default Color value for
            ' all four controls.
            Select Case MusicTypeBox.Text
                Case "全タイプ"
                    MusicColor = Color.GhostWhite
                    DrawGradient(MusicTypeLabel.Width, MusicTypeLabel.Height, MusicTypeLabel, "Type")
                    DrawGradient(MusicTitleLabel.Width, MusicTitleLabel.Height, MusicTitleLabel, "Type")
                Case "キュート"
                    MusicColor = Color.LavenderBlush
                Case "クール"
                    MusicColor = Color.AliceBlue
                Case "パッション"
                    MusicColor = Color.FloralWhite
            End Select
            MusicTypeBox.BackColor = MusicColor
            MusicTitleBox.BackColor = MusicColor
            MusicTypeLabel.BackColor = MusicColor
            MusicTitleLabel.BackColor = MusicColor
            ' Every flag is 1 here, so a type change requests every step AppealCalcFlow offers;
            ' the other handlers pass arrays with some positions set to 0.
            AppealCalcFlow(New Integer() {1, 1, 1, 1, 1, 1, 1, 1}, 0)
        Catch ex As Exception
            ' Style 16 shows the message with the critical icon.
            MsgBox("曲タイプ選択時エラー" & vbCrLf & ex.Message, 16, "エラー")
        End Try
    End Sub

    ' MusicTitleLabel 曲名、難易度選択時に更新
    Private Sub NeedMusicUpdate_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            ' No Handles clause, so this only runs once attached with AddHandler; it differs from
            ' the type handler by zeroing positions 1 to 4 of the flag array.
            AppealCalcFlow(New Integer() {1, 0, 0, 0, 0, 1, 1, 1}, 0)
        Catch ex As Exception
            MsgBox("曲名、難易度選択時エラー" & vbCrLf & ex.Message, 16, "エラー")
        End Try
    End Sub

    ' イベントタイプ、ルームレベル設定時に処理
    Private Sub NeedApeealRecalc_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            ' Also attached without Handles; here positions 0 and 7 of the flag array are 0.
            AppealCalcFlow(New Integer() {0, 1, 1, 1, 1, 1, 1, 0}, 0)
        Catch ex As Exception
            MsgBox("イベント、ルーム変更時エラー" & vbCrLf & ex.Message, 16, "エラー")
        End Try
    End Sub

    ' アイドルポテンシャル表示
    Private Sub IdolDataGridView_CellContextMenuStripNeeded(sender As Object, e As DataGridViewCellContextMenuStripNeededEventArgs) Handles IdolDataGridView.CellContextMenuStripNeeded
        ' RowIndex is -1 for the column header, which gets no potential menu.
        If e.RowIndex >= 0 Then
            Dim dgvRow As DataGridViewRow = IdolDataGridView.Rows(e.RowIndex)
            ' Selecting the clicked row lets SelectedRows(0) below read the name from it.
            dgvRow.Selected = True
            Dim potentialVo As Integer, potentialDa As Integer, potentialVi As Integer, potentialLife As Integer, tmpDataName As String
            ' Each array holds 11 items so that a potential value from 0 to 10 can index its menu
            ' item directly.
            Dim CMenu2PtV() As ToolStripMenuItem = {CMenu2PtVo0, CMenu2PtVo1, CMenu2PtVo2, CMenu2PtVo3, CMenu2PtVo4, CMenu2PtVo5, CMenu2PtVo6, CMenu2PtVo7, CMenu2PtVo8, CMenu2PtVo9, CMenu2PtVo10}
            Dim CMenu2PtD() As ToolStripMenuItem = {CMenu2PtDa0, CMenu2PtDa1, CMenu2PtDa2, CMenu2PtDa3, CMenu2PtDa4, CMenu2PtDa5, CMenu2PtDa6, CMenu2PtDa7, CMenu2PtDa8, CMenu2PtDa9, CMenu2PtDa10}
            Dim CMenu2PtI() As ToolStripMenuItem = {CMenu2PtVi0, CMenu2PtVi1, CMenu2PtVi2, CMenu2PtVi3, CMenu2PtVi4, CMenu2PtVi5, CMenu2PtVi6, CMenu2PtVi7, CMenu2PtVi8, CMenu2PtVi9, CMenu2PtVi10}
            Dim CMenu2PtL() As ToolStripMenuItem = {CMenu2PtLife0, CMenu2PtLife1, CMenu2PtLife2, CMenu2PtLife3, CMenu2PtLife4, CMenu2PtLife5, CMenu2PtLife6, CMenu2PtLife7, CMenu2PtLife8, CMenu2PtLife9, CMenu2PtLife10}

            ' 一旦チェックと表示をリセット
            For Each dgvMenu2V As ToolStripMenuItem In CMenu2PtV
                dgvMenu2V.Checked = False
            Next
            CMenu2PtVoToolStripMenuItem.Text = "ポテンシャル(Vo)"
            For Each dgvMenu2D As ToolStripMenuItem In CMenu2PtD
                dgvMenu2D.Checked = False
            Next
            CMenu2PtDaToolStripMenuItem.Text = "ポテンシャル(Da)"
            For Each dgvMenu2I As ToolStripMenuItem In CMenu2PtI
                dgvMenu2I.Checked = False
            Next
            CMenu2PtViToolStripMenuItem.Text = "ポテンシャル(Vi)"
            For Each dgvMenu2L As ToolStripMenuItem In CMenu2PtL
                dgvMenu2L.Checked = False
            Next
            CMenu2PtLifeToolStripMenuItem.Text = "ポテンシャル(Life)"

            ' 必要に応じポテンシャルを読み込む
            tmpDataName = IdolDataGridView.SelectedRows(0).Cells(IdolName.Name).Value
            ' Idols without a row in IdolPotential get the separator and all four potential
            ' submenus hidden.
            If IsNothing(PotentialDBDataSet.IdolPotential.FindByPtIdolName(tmpDataName)) Then
                ToolStripSeparator4.Visible = False
                CMenu2PtVoToolStripMenuItem.Visible = False
                CMenu2PtDaToolStripMenuItem.Visible = False
                CMenu2PtViToolStripMenuItem.Visible = False
                CMenu2PtLifeToolStripMenuItem.Visible = False
            Else
                ToolStripSeparator4.Visible = True
                CMenu2PtVoToolStripMenuItem.Visible = True
                CMenu2PtDaToolStripMenuItem.Visible = True
                CMenu2PtViToolStripMenuItem.Visible = True
                CMenu2PtLifeToolStripMenuItem.Visible = True
                ' Vo
                potentialVo = PotentialDBDataSet.IdolPotential.FindByPtIdolName(tmpDataName).PtVocal
                ' A value outside 0..10 leaves every item unchecked and the plain caption set
                ' above; 7, for example, checks CMenu2PtVo7 and shows "ポテンシャル(Vo=7)".
                If potentialVo >= 0 AndAlso potentialVo <= 10 Then
                    CMenu2PtV(potentialVo).Checked = True
                    CMenu2PtVoToolStripMenuItem.Text = "ポテンシャル(Vo=" & potentialVo & ")"
                End If
                ' Da
                potentialDa = PotentialDBDataSet.IdolPotential.FindByPtIdolName(tmpDataName).PtDance
                If potentialDa >= 0 AndAlso potentialDa <= 10 Then
                    CMenu2PtD(potentialDa).Checked = True
                    CMenu2PtDaToolStripMenuItem.Text = "ポテンシャル(Da=" & potentialDa & ")"
                End If
                ' Vi
                potentialVi = PotentialDBDataSet.IdolPotential.FindByPtIdolName(tmpDataName).PtVisual
                If potentialVi >= 0 AndAlso potentialVi <= 10 Then
                    CMenu2PtI(potentialVi).Checked = True
                    CMenu2PtViToolStripMenuItem.Text = "ポテンシャル(Vi=" & potentialVi & ")"
                End If
                ' Life
                potentialLife = PotentialDBDataSet.IdolPotential.FindByPtIdolName(tmpDataName).PtLife
                If potentialLife >= 0 AndAlso potentialLife <= 10 Then
                    CMenu2PtL(potentialLife).Checked = True
                    CMenu2PtLifeToolStripMenuItem.Text = "ポテンシャル(Life=" & potentialLife & ")"
                End If
            End If
        End If
    End Sub

    ' 表色表示選択
    Private Sub DrawNormal_Click(sender As Object, e As EventArgs) Handles DrawNormal.Click
        ' The Checked guard keeps the CellFormatting handler from being added twice, which would
        ' make it run twice for every cell.
        If DrawNormal.Checked = False Then
            AddHandler IdolDataGridView.CellFormatting, AddressOf IdolDataGridView_CellFormatting
            DrawNormal.Checked = True
            DrawLight.Checked = False
        End If
    End Sub
    Private Sub DrawLight_Click(sender As Object, e As EventArgs) Handles DrawLight.Click
        If DrawLight.Checked = False Then
            ' Removing the handler leaves cells drawn without IdolDataGridView_CellFormatting.
            RemoveHandler IdolDataGridView.CellFormatting, AddressOf IdolDataGridView_CellFormatting
            DrawNormal.Checked = False
            DrawLight.Checked = True
        End If
    End Sub

    ' 名前表示選択
    Private Sub NameNormal_Click(sender As Object, e As EventArgs) Handles NameNormal.Click
        NameNormal.Checked = True
        NameKana.Checked = False
        NameBoth.Checked = False
        IdolName.Visible = True
        ' The name column takes Backup3's width before Backup3 is hidden, so switching back keeps
        ' the width the user last had.
        IdolName.Width = Backup3.Width
        Backup3.Visible = False
    End Sub
    Private Sub NameKana_Click(sender As Object, e As EventArgs) Handles NameKana.Click
        NameNormal.Checked = False
        NameKana.Checked = True
        NameBoth.Checked = False
        Backup3.Visible = True
        ' The mirror of NameNormal: Backup3 inherits the name column's width before IdolName is
        ' hidden.
        Backup3.Width = IdolName.Width
        IdolName.Visible = False
    End Sub
    Private Sub NameBoth_Click(sender As Object, e As EventArgs) Handles NameBoth.Click
        NameNormal.Checked = False
        NameKana.Checked = False
        NameBoth.Checked = True
        ' Both columns are shown at their current widths; no width is copied in this mode.
        IdolName.Visible = True
        Backup3.Visible = True
    End Sub

    ' データグリッドのデータを編集時処理
    Private Sub IdolDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)
        Dim value As Integer
        ' TryParse leaves value at 0 for blank or non-numeric text, so such input reaches the "<=
        ' 0" and "<= 1" branches below.
        Integer.TryParse(IdolDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value & "", value)
        ' Column 8 is held to 0..999; typing 1500 stores 999, typing "abc" stores 0, and values
        ' between 1 and 998 stay as entered.
        If e.ColumnIndex = 8 AndAlso IdolDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value & "" = "" Then
            IdolDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 0
        ElseIf e.ColumnIndex = 8 AndAlso value <= 0 Then
            IdolDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 0
        ElseIf e.ColumnIndex = 8 AndAlso value >= 999 Then
            IdolDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 999
        ElseIf e.ColumnIndex = 9 AndAlso IdolDataGridView.Rows(e.RowIndex).Cells(AblTgt.Name).Value Is DBNull.Value Then
            IdolDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = DBNull.Value
        ElseIf e.ColumnIndex = 9 AndAlso value <= 1 Then
            IdolDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 1
        ElseIf e.ColumnIndex = 9 AndAlso value >= 12 Then
            IdolDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 12
        End If
        ' Recalculation and statistics run after every edit, even in columns other than 8 and 9.
        AppealCalcFlow(New Integer() {0, 0, 1, 1, 1, 1, 1, 1}, 0)
        calcStatistics()
    End Sub

    ' ポテンシャルデータグリッドのデータを編集時処理
    Private Sub PotentialDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)
        Dim value As Integer, sum As Integer
        ' Each of the four potentials is clamped to 0..10, written back, and added to sum; for
        ' entries 12, -1, 5 and 3 the cells become 10, 0, 5 and 3 with a total of 18.
        Dim r As DataGridViewRow = PotentialDataGridView.Rows(e.RowIndex)
        ' Vo
        Integer.TryParse(r.Cells(PtVocal.Name).Value & "", value)
        If value < 0 Then
            value = 0
        ElseIf value > 10 Then
            value = 10
        End If
        r.Cells(PtVocal.Name).Value = value
        sum += value
        ' Da
        Integer.TryParse(r.Cells(PtDance.Name).Value & "", value)
        If value < 0 Then
            value = 0
        ElseIf value > 10 Then
            value = 10
        End If
        r.Cells(PtDance.Name).Value = value
        sum += value
        ' Vi
        Integer.TryParse(r.Cells(PtVisual.Name).Value & "", value)
        If value < 0 Then
            value = 0
        ElseIf value > 10 Then
            value = 10
        End If
        r.Cells(PtVisual.Name).Value = value
        sum += value
        ' Life
        Integer.TryParse(r.Cells(PtLife.Name).Value & "", value)
        If value < 0 Then
            value = 0
        ElseIf value > 10 Then
            value = 10
        End If
        r.Cells(PtLife.Name).Value = value
        sum += value
        ' PtTotal is always recomputed from the clamped values, so it cannot disagree with the
        ' four cells after an edit.
        r.Cells(PtTotal.Name).Value = sum
        AppealCalcFlow(New Integer() {0, 1, 1, 1, 1, 1, 1, 1}, 0)
    End Sub

    ' ゲストポイント編集時再計算
    Private Sub GuestPtBox_TextChanged(sender As Object, e As EventArgs)
        Dim score As Decimal
        ' sender is used late-bound, so any attached control with a Text property works;
        ' unparsable text counts as 0.
        Decimal.TryParse(sender.Text, score)
        If score < 0 Then
            score = 0
        ElseIf score > 10 Then
            score = 10
        End If
        ' Writing the clamped score back replaces the typed text, so 15 shows as 10 and -2 as 0.
        sender.Text = score
        AppealCalcFlow(New Integer() {0, 1, 1, 1, 1, 1, 1, 1}, 0)
    End Sub

    Private Sub MusicDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles MusicDataGridView.CellEndEdit
        Try
            ' EndEdit pushes the pending cell value through MusicListBindingSource into the
            ' MusicList table; a rejected value raises the error shown below.
            MusicListBindingSource.EndEdit()
        Catch ex As Exception
            MsgBox("楽曲リスト編集エラー" & vbCrLf & ex.Message, 16, "エラー")
        End Try
    End Sub

End Class
