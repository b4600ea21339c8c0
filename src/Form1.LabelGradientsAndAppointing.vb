' Recolours the skill and difficulty labels to match their text, and copies idols from
' IdolDataGridView into the unit rows of MemberDataGridView. AppointMember and RestMember write or
' clear the skill labels of row 0 and row 5, and that change fires the TextChanged handlers here,
' which set a background colour and, for some texts, a DrawGradient image. After a unit changes,
' AppealCalcFlow is called with an array whose second element is 1 or 0 depending on CoopModeBox.
' Members on sender are late-bound, so any control wired to these handlers needs Image, Text and
' BackColor.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub IdolTypeLavelChange_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GuestTypeLabel.TextChanged, CenterTypeLabel.TextChanged
        ' Clear the image first so that a gradient left by an earlier text does not cover the
        ' plain BackColor chosen below.
        sender.image = Nothing
        Select Case sender.text
            Case "全タイプ", "トリコロール"
                sender.BackColor = Color.GhostWhite
                ' BackColor is set before the gradient bitmap is drawn, so it only shows if the
                ' image is removed again.
                DrawGradient(sender.Width, sender.Height, sender, "Type")
            Case "キュート", "Cuプリンセス"
                sender.BackColor = Color.LavenderBlush
            Case "クール", "Coプリンセス"
                sender.BackColor = Color.AliceBlue
            Case "パッション", "Paプリンセス"
                sender.BackColor = Color.FloralWhite
            Case Else
                sender.BackColor = Color.White
        End Select
    End Sub

    Private Sub AppealTypeLavelChange_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GuestTargetLabel.TextChanged, CenterTargetLabel.TextChanged
        ' Same pattern as the type label: drop any old gradient, then choose a colour from the
        ' text, which AppointMember or RestMember has just written.
        sender.image = Nothing
        Select Case sender.text
            Case "全アピール"
                sender.BackColor = Color.Lavender
                DrawGradient(sender.Width, sender.Height, sender, "Appeal")
            Case "ボーカル"
                sender.BackColor = Color.Pink
            Case "ダンス"
                sender.BackColor = Color.LightCyan
            Case "ビジュアル"
                sender.BackColor = Color.Moccasin
            Case "ライフ"
                sender.BackColor = Color.PaleGreen
            Case "特技発動率"
                sender.BackColor = Color.Violet
            Case Else
                sender.BackColor = Color.White
        End Select
    End Sub

    ''' <summary>
    ''' The sender is the difficulty selector, so the chosen colour is applied both to it and to
    ''' MusicDifficultLabel, and only the label gets the gradient image.
    ''' </summary>
    Private Sub MusicDifficultLavelChange_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MusicDifficultBox.SelectedIndexChanged
        '2016/02/21 Fix 難易度の表示を修正
        MusicDifficultLabel.Image = Nothing

        Select Case sender.Text
            Case "Debut"
                sender.BackColor = Color.SkyBlue
                MusicDifficultLabel.BackColor = Color.SkyBlue
            Case "Regular"
                sender.BackColor = Color.NavajoWhite
                MusicDifficultLabel.BackColor = Color.NavajoWhite
            Case "Pro"
                sender.BackColor = Color.LightPink
                MusicDifficultLabel.BackColor = Color.LightPink
            Case "Master"
                sender.BackColor = Color.Gainsboro
                MusicDifficultLabel.BackColor = Color.Gainsboro
                DrawGradient(MusicDifficultLabel.Width, MusicDifficultLabel.Height, MusicDifficultLabel, "Difficult")
            Case "Master+"
                sender.BackColor = Color.Orange
                MusicDifficultLabel.BackColor = Color.Orange
            Case Else
                ' ResetBackColor on the selector and SystemColors.Control on the label return both
                ' to their default look when the text matches no difficulty.
                sender.ResetBackColor()
                MusicDifficultLabel.BackColor = SystemColors.Control
        End Select
    End Sub

    '2017/12/11 Add
    Public Sub DrawGradient(ByVal TgtWide As Integer, ByVal TgtHeight As Integer, ByVal Tgt As Object, ByVal TP As String)
        ' Builds a bitmap the size of the target and fills it with a path gradient running from
        ' the centre to the four corners. A zero width or height makes the Bitmap constructor
        ' throw.
        Dim Res As New Bitmap(TgtWide, TgtHeight)

        Dim g As Graphics = Graphics.FromImage(Res)
        Dim gpath As New Drawing2D.GraphicsPath()
        ' The path is one rectangle, so SurroundColors has four entries, one per corner in the
        ' order the rectangle's points were added.
        gpath.AddRectangle(g.VisibleClipBounds)
        Dim pgb As New Drawing2D.PathGradientBrush(gpath)
        ' Integer division with / gives a Double, so odd sizes keep the half pixel: a 121 by 30
        ' target has its centre at (60.5, 15).
        Dim pnt As New PointF(TgtWide / 2, TgtHeight / 2)
        Dim clr As Color
        pgb.CenterPoint = pnt

        ' TP picks the palette. Any value other than "Type", "Difficult" or "Judge", such as
        ' "Appeal", falls through to the last branch.
        If TP = "Type" Then
            pgb.CenterColor = Color.AliceBlue
            pgb.SurroundColors = {Color.LavenderBlush,
                Color.AliceBlue,
                Color.FloralWhite,
                Color.AliceBlue}
        ElseIf TP = "Difficult" Then
            pgb.SurroundColors = {Color.LightPink,
                Color.LightPink,
                Color.SkyBlue,
                Color.NavajoWhite}
        ElseIf TP = "Judge" Then
            pgb.SurroundColors = {Color.MediumAquamarine,
                Color.White,
                Color.NavajoWhite,
                Color.White}
        Else
            pgb.CenterColor = Color.LightCyan
            pgb.SurroundColors = {Color.Pink,
                Color.LightCyan,
                Color.Moccasin,
                Color.LightCyan}
        End If

        g.FillRectangle(pgb, g.VisibleClipBounds)
        ' The brush, path and Graphics are disposed before the bitmap is assigned. Only the bitmap
        ' itself stays with Tgt.Image.
        pgb.Dispose()
        gpath.Dispose()
        g.Dispose()
        Tgt.Image = Res
    End Sub


    Private Sub MemberDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MemberDataGridView.CellContentClick
        Try
            ' Only content clicks in column 0 of a real row count, because the header row has
            ' index -1. The idol to copy is taken from the current selection in the other grid.
            If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then

                Dim RowNum As Integer
                If IdolDataGridView.SelectedRows.Count >= 1 Then
                    RowNum = IdolDataGridView.SelectedRows(0).Index
                Else
                    Exit Sub
                End If
                AppointMember(e.RowIndex, RowNum)

                If CoopModeBox.Checked = False Then
                    ' The same recalculation is repeated after every change to the unit in this
                    ' class, so the totals always match the rows that were just written.
                    AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
                Else
                    AppealCalcFlow({0, 0, 1, 1, 1, 1, 1, 1}, 0)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("ユニット指名時エラー 01" & Environment.NewLine & ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub IdolDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles IdolDataGridView.CellContentClick
        Try
            ' Mirror of the member-grid click: column 1 of the idol list is the trigger, and the
            ' target unit row is the member row currently selected.
            If e.ColumnIndex = 1 AndAlso e.RowIndex >= 0 Then

                Dim RowNum As Integer
                If MemberDataGridView.SelectedRows.Count >= 1 Then
                    RowNum = MemberDataGridView.SelectedRows(0).Index
                Else
                    Exit Sub
                End If
                AppointMember(RowNum, e.RowIndex)

                If CoopModeBox.Checked = False Then
                    AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
                Else
                    AppealCalcFlow({0, 0, 1, 1, 1, 1, 1, 1}, 0)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("起動時エラー 02" & Environment.NewLine & ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CenterToolStripMenuItem.Click, SecondToolStripMenuItem.Click, ThirdToolStripMenuItem.Click, FourthToolStripMenuItem.Click, FifthToolStripMenuItem.Click, GuestToolStripMenuItem.Click
        Try
            ' ToolStripItem.ToString returns the item's text, so the menu caption decides the
            ' target row. A caption matching no case leaves tmpIdx at 0 and fills the centre row.
            Dim strName As String = sender.ToString()
            Dim tmpIdx As Integer
            Select Case strName
                Case "センター指名"
                    tmpIdx = 0
                Case "二番手指名"
                    tmpIdx = 1
                Case "三番手指名"
                    tmpIdx = 2
                Case "四番手指名"
                    tmpIdx = 3
                Case "五番手指名"
                    tmpIdx = 4
                Case "ゲスト指名"
                    tmpIdx = 5
                Case "ボーカリスト指名"
                    tmpIdx = 1
                Case "ダンサー指名"
                    tmpIdx = 2
                Case "パフォーマー指名"
                    tmpIdx = 3
                Case "リーダー指名"
                    tmpIdx = 4
            End Select
            Dim rowIdx As Integer
            ' With no idol selected, nothing is appointed and no recalculation runs.
            If IdolDataGridView.SelectedRows.Count >= 1 Then
                rowIdx = IdolDataGridView.SelectedRows(0).Index
            Else
                Exit Sub
            End If
            AppointMember(tmpIdx, rowIdx)
            If CoopModeBox.Checked = False Then
                AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
            Else
                AppealCalcFlow({0, 0, 1, 1, 1, 1, 1, 1}, 0)
            End If
        Catch ex As Exception
            MessageBox.Show("ユニット指名時エラー 03" & Environment.NewLine & ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub MemberDataGridView_CellMouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles MemberDataGridView.CellMouseUp
        ' A right-button release on a column 0 cell of a real row empties that unit slot.
        If e.Button = MouseButtons.Right Then
            If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
                RestMember(e.RowIndex)
            End If
        End If
    End Sub

    Public Sub RestMember(ByVal MemberPosition As Integer)
        Dim i As Integer
        ' Column 0 is kept, and every other cell in the row is blanked.
        For i = 1 To MemberDataGridView.Columns.Count - 1
            MemberDataGridView.Rows(MemberPosition).Cells(i).Value = ""
        Next
        If MemberPosition = 0 Then
            ' Blanking the label text fires the TextChanged handlers, which fall to Case Else and
            ' turn the labels white.
            CenterTypeLabel.Text = ""
            CenterTargetLabel.Text = ""
            CenterEffectLabel.Text = ""
        ElseIf MemberPosition = 5 Then
            GuestTypeLabel.Text = ""
            GuestTargetLabel.Text = ""
            GuestEffectLabel.Text = ""
        End If

        If CoopModeBox.Checked = False Then
            AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
        Else
            AppealCalcFlow({0, 0, 1, 1, 1, 1, 1, 1}, 0)
        End If
    End Sub

    Public Sub AppointMember(ByVal MemberPosition As Integer, ByVal ListPosition As Integer)
        ' Copies every cell except column 0 from the idol row, matching columns by name. Row
        ' indexes outside either grid throw, and the calling handlers catch that.
        Dim SelectedRow As DataGridViewRow = MemberDataGridView.Rows(MemberPosition)
        Dim IdolRow As DataGridViewRow = IdolDataGridView.Rows(ListPosition)
        Dim TmpStr As String = ""
        For Each c As DataGridViewCell In SelectedRow.Cells
            If c.ColumnIndex > 0 Then
                ' Mid is 1-based, so the first six characters of the member column's name are
                ' dropped: a column named "MemberSklType" reads the idol column "SklType". Every
                ' member column after column 0 needs a matching idol column of that name.
                TmpStr = Mid(MemberDataGridView.Columns(c.ColumnIndex).Name, 7)
                c.Value = IdolRow.Cells(TmpStr).Value
            End If
        Next

        If MemberPosition = 0 Then
            ' Appending "" turns a Nothing cell value into an empty string, so an empty skill cell
            ' blanks the label instead of failing. Only row 0, the centre, and row 5, the guest,
            ' have labels showing skill type, target and effect.
            If SelectedRow.Cells(MemberSklType.Name).Value & "" = "" Then
                CenterTypeLabel.Text = ""
            Else
                CenterTypeLabel.Text = SelectedRow.Cells(MemberSklType.Name).Value
            End If
            If SelectedRow.Cells(MemberSklTgt.Name).Value & "" = "" Then
                CenterTargetLabel.Text = ""
            Else
                CenterTargetLabel.Text = SelectedRow.Cells(MemberSklTgt.Name).Value
            End If
            If SelectedRow.Cells(MemberSklEff.Name).Value & "" = "" Then
                CenterEffectLabel.Text = ""
            Else
                CenterEffectLabel.Text = SelectedRow.Cells(MemberSklEff.Name).Value
            End If
        ElseIf MemberPosition = 5 Then
            If SelectedRow.Cells(MemberSklType.Name).Value & "" = "" Then
                GuestTypeLabel.Text = ""
            Else
                GuestTypeLabel.Text = SelectedRow.Cells(MemberSklType.Name).Value
            End If
            If SelectedRow.Cells(MemberSklTgt.Name).Value & "" = "" Then
                GuestTargetLabel.Text = ""
            Else
                GuestTargetLabel.Text = SelectedRow.Cells(MemberSklTgt.Name).Value
            End If
            If SelectedRow.Cells(MemberSklEff.Name).Value & "" = "" Then
                GuestEffectLabel.Text = ""
            Else
                GuestEffectLabel.Text = SelectedRow.Cells(MemberSklEff.Name).Value
            End If
        End If
    End Sub
End Class
