' Context-menu handlers for the form's idol grids let the user view and set four potential values
' (Vo, Da, Vi, Life, each 0 to 10) and an ability level for one idol. Right-clicking a support
' grid row prepares the potential submenus from that idol's IdolPotential row by checking the item
' that matches each stored value. Clicking a menu item reads the new value from the item's Tag.
' The handler writes it to the selected idol's dataset row, or to the guest text boxes for member
' row 5, recomputes PtTotal and then calls AppealCalcFlow. Every click handler reads its grid's
' SelectedRows(0), so a row must be selected when the item is clicked.
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region "アイドルリスト"

#Region "サポート欄"
    ''' <summary>
    ''' Although named for clicks, this runs on CellMouseDown, so the menu state is ready before the
    ''' context menu opens. It clears and rebuilds the four potential submenus for the row under the
    ''' pointer. The submenus are hidden when the row is a header, the idol has no IdolPotential
    ''' row, or the name is empty.
    ''' </summary>
    Private Sub SupportDataGridView_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles SupportDataGridView.CellMouseDown
        ' A header cell gives a negative RowIndex, which falls to the Else that hides all four
        ' submenus.
        If e.RowIndex >= 0 Then
            With SupportDataGridView.Rows(e.RowIndex)
                ' The row is selected first because the name is read below through
                ' SelectedRows(0), and the CMenu3 click handlers read the same selection.
                .Selected = True

                ' Each array holds 11 items ordered 0 to 10, so an item's index equals the
                ' potential value it stands for. All checks are cleared and captions reset so
                ' nothing from the previously clicked idol carries over.
                Dim VoPt() As ToolStripMenuItem = {CMenu3PtVo0, CMenu3PtVo1, CMenu3PtVo2, CMenu3PtVo3, CMenu3PtVo4, CMenu3PtVo5, CMenu3PtVo6, CMenu3PtVo7, CMenu3PtVo8, CMenu3PtVo9, CMenu3PtVo10}
                For Each TsmpVo In VoPt
                    TsmpVo.Checked = False
                Next
                CMenu3PtVoToolStripMenuItem.Text = "ポテンシャル(Vo)"
                Dim DaPt() As ToolStripMenuItem = {CMenu3PtDa0, CMenu3PtDa1, CMenu3PtDa2, CMenu3PtDa3, CMenu3PtDa4, CMenu3PtDa5, CMenu3PtDa6, CMenu3PtDa7, CMenu3PtDa8, CMenu3PtDa9, CMenu3PtDa10}
                For Each TsmpDa In DaPt
                    TsmpDa.Checked = False
                Next
                CMenu3PtDaToolStripMenuItem.Text = "ポテンシャル(Da)"
                Dim ViPt() As ToolStripMenuItem = {CMenu3PtVi0, CMenu3PtVi1, CMenu3PtVi2, CMenu3PtVi3, CMenu3PtVi4, CMenu3PtVi5, CMenu3PtVi6, CMenu3PtVi7, CMenu3PtVi8, CMenu3PtVi9, CMenu3PtVi10}
                For Each TsmpVi In ViPt
                    TsmpVi.Checked = False
                Next
                CMenu3PtViToolStripMenuItem.Text = "ポテンシャル(Vi)"
                Dim LifePt() As ToolStripMenuItem = {CMenu3PtLife0, CMenu3PtLife1, CMenu3PtLife2, CMenu3PtLife3, CMenu3PtLife4, CMenu3PtLife5, CMenu3PtLife6, CMenu3PtLife7, CMenu3PtLife8, CMenu3PtLife9, CMenu3PtLife10}
                For Each TsmpLife In LifePt
                    TsmpLife.Checked = False
                Next
                CMenu3PtLifeToolStripMenuItem.Text = "ポテンシャル(Life)"

                Dim name As String = SupportDataGridView.SelectedRows(0).Cells(SupportIdolName.Name).Value
                ' An idol with no potential row gets no submenus at all; returning here skips the
                ' value lookups below, which would have no row to read.
                If IsNothing(PotentialDBDataSet.IdolPotential.FindByPtIdolName(name)) = True Then
                    CMenu3PtVoToolStripMenuItem.Visible = False
                    CMenu3PtDaToolStripMenuItem.Visible = False
                    CMenu3PtViToolStripMenuItem.Visible = False
                    CMenu3PtLifeToolStripMenuItem.Visible = False
                    Exit Sub
                ElseIf name <> Nothing Then
                    CMenu3PtVoToolStripMenuItem.Visible = True
                    CMenu3PtDaToolStripMenuItem.Visible = True
                    CMenu3PtViToolStripMenuItem.Visible = True
                    CMenu3PtLifeToolStripMenuItem.Visible = True

                    Dim PtVocal As Integer = PotentialDBDataSet.IdolPotential.FindByPtIdolName(name).PtVocal
                    ' The range check keeps the array index valid. For example, PtVocal = 7 checks
                    ' VoPt(7) and sets the caption to "ポテンシャル(Vo=7)", while a stored 12 checks
                    ' nothing and leaves the plain caption.
                    If 0 <= PtVocal AndAlso PtVocal <= 10 Then
                        VoPt(PtVocal).Checked = True
                        CMenu3PtVoToolStripMenuItem.Text = "ポテンシャル(Vo=" & PtVocal & ")"
                    End If

                    Dim PtDance As Integer = PotentialDBDataSet.IdolPotential.FindByPtIdolName(name).PtDance
                    If 0 <= PtDance AndAlso PtDance <= 10 Then
                        DaPt(PtDance).Checked = True
                        CMenu3PtDaToolStripMenuItem.Text = "ポテンシャル(Da=" & PtDance & ")"
                    End If

                    Dim PtVisual As Integer = PotentialDBDataSet.IdolPotential.FindByPtIdolName(name).PtVisual
                    If 0 <= PtVisual AndAlso PtVisual <= 10 Then
                        ViPt(PtVisual).Checked = True
                        CMenu3PtViToolStripMenuItem.Text = "ポテンシャル(Vi=" & PtVisual & ")"
                    End If

                    Dim PtLife As Integer = PotentialDBDataSet.IdolPotential.FindByPtIdolName(name).PtLife
                    If 0 <= PtLife AndAlso PtLife <= 10 Then
                        LifePt(PtLife).Checked = True
                        CMenu3PtLifeToolStripMenuItem.Text = "ポテンシャル(Life=" & PtLife & ")"
                    End If
                Else
                    CMenu3PtVoToolStripMenuItem.Visible = False
                    CMenu3PtDaToolStripMenuItem.Visible = False
                    CMenu3PtViToolStripMenuItem.Visible = False
                    CMenu3PtLifeToolStripMenuItem.Visible = False
                End If
            End With
        Else
            ' No row under the pointer, so no idol's potentials can be shown.
            CMenu3PtVoToolStripMenuItem.Visible = False
            CMenu3PtDaToolStripMenuItem.Visible = False
            CMenu3PtViToolStripMenuItem.Visible = False
            CMenu3PtLifeToolStripMenuItem.Visible = False
        End If
    End Sub
#End Region

#Region "IdolDataGridView関連"
    ''' <summary>
    ''' Shared DataError handler for four grids; it reports the exception message in a critical
    ''' message box titled "エラー" instead of letting each grid handle the error itself.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles PotentialDataGridView.DataError, FavoriteDataGridView.DataError, IdolDataGridView.DataError, MusicDataGridView.DataError
        MsgBox(e.Exception.Message, MsgBoxStyle.Critical, "エラー")
    End Sub
#End Region

#Region "IdolList1_ContextMenuStrip1関連"
    ''' <summary>
    ''' Sets the ability level of the selected member to the clicked item's Tag, then reruns the
    ''' calculation.
    ''' </summary>
    Private Sub CMenuAblLv_Click(sender As Object, e As EventArgs) Handles CMenuAblLv1.Click, CMenuAblLv2.Click, CMenuAblLv3.Click, CMenuAblLv4.Click, CMenuAblLv5.Click, CMenuAblLv6.Click, CMenuAblLv7.Click, CMenuAblLv8.Click, CMenuAblLv9.Click, CMenuAblLv10.Click
        ' Row 5 is the guest slot, which the potential handlers route to the Guest text boxes.
        ' Here nothing is stored for it, but the recalculation below still runs.
        If MemberDataGridView.SelectedRows(0).Index = 5 Then
        Else
            Dim name As String = MemberDataGridView.SelectedRows(0).Cells(MemberSearchName.Name).Value
            ' Ability level is keyed by SearchName in IdolList, unlike potentials, which are keyed
            ' by idol name in IdolPotential. The Tag is converted with CDec.
            IdolDBDataSet.IdolList.FindBySearchName(name).AblLv = CDec(sender.tag)
        End If

        ' Same eight-flag shape as the potential handlers except the second element, which is 0
        ' here and 1 there.
        AppealCalcFlow({0, 0, 1, 1, 1, 1, 1, 1}, 0)
    End Sub

    ''' <summary>
    ''' Sets vocal potential for the selected member from the clicked item's Tag, which holds 0 to
    ''' 10.
    ''' </summary>
    Private Sub CMenuPtVo_Click(sender As Object, e As EventArgs) Handles CMenuPtVo1.Click, CMenuPtVo2.Click, CMenuPtVo3.Click, CMenuPtVo4.Click, CMenuPtVo5.Click, CMenuPtVo6.Click, CMenuPtVo7.Click, CMenuPtVo8.Click, CMenuPtVo9.Click, CMenuPtVo10.Click, CMenuPtVo0.Click
        If MemberDataGridView.SelectedRows(0).Index = 5 Then
            ' The guest row has no dataset row, so the Tag text goes straight into the guest box
            ' and no PtTotal is computed here.
            GuestVoPtBox.Text = sender.tag
        Else
            Dim name As String = MemberDataGridView.SelectedRows(0).Cells(MemberIdolName.Name).Value
            With PotentialDBDataSet.IdolPotential.FindByPtIdolName(name)
                .PtVocal = CInt(sender.tag)
                ' PtTotal must be recomputed after every single-field change. For example, Vo 5,
                ' Da 3, Vi 4, Life 2 gives 14, and setting Vo to 8 makes it 17.
                .PtTotal = .PtVocal + .PtDance + .PtVisual + .PtLife
            End With
        End If

        ' Runs after the write so the calculation sees the new value.
        AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
    End Sub

    ''' <summary>
    ''' Same flow as the vocal handler, applied to PtDance and the guest dance box.
    ''' </summary>
    Private Sub CMenuPtDa_Click(sender As Object, e As EventArgs) Handles CMenuPtDa1.Click, CMenuPtDa2.Click, CMenuPtDa3.Click, CMenuPtDa4.Click, CMenuPtDa5.Click, CMenuPtDa6.Click, CMenuPtDa7.Click, CMenuPtDa8.Click, CMenuPtDa9.Click, CMenuPtDa10.Click, CMenuPtDa0.Click
        If MemberDataGridView.SelectedRows(0).Index = 5 Then
            GuestDaPtBox.Text = sender.tag
        Else
            Dim name As String = MemberDataGridView.SelectedRows(0).Cells(MemberIdolName.Name).Value
            With PotentialDBDataSet.IdolPotential.FindByPtIdolName(name)
                .PtDance = CInt(sender.tag)
                .PtTotal = .PtVocal + .PtDance + .PtVisual + .PtLife
            End With
        End If

        AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
    End Sub

    ''' <summary>
    ''' Same flow as the vocal handler, applied to PtVisual and the guest visual box.
    ''' </summary>
    Private Sub CMenuPtVi_Click(sender As Object, e As EventArgs) Handles CMenuPtVi1.Click, CMenuPtVi2.Click, CMenuPtVi3.Click, CMenuPtVi4.Click, CMenuPtVi5.Click, CMenuPtVi6.Click, CMenuPtVi7.Click, CMenuPtVi8.Click, CMenuPtVi9.Click, CMenuPtVi10.Click, CMenuPtVi0.Click
        If MemberDataGridView.SelectedRows(0).Index = 5 Then
            GuestViPtBox.Text = sender.tag
        Else
            Dim name As String = MemberDataGridView.SelectedRows(0).Cells(MemberIdolName.Name).Value
            With PotentialDBDataSet.IdolPotential.FindByPtIdolName(name)
                .PtVisual = CInt(sender.tag)
                .PtTotal = .PtVocal + .PtDance + .PtVisual + .PtLife
            End With
        End If

        AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
    End Sub

    ''' <summary>
    ''' Same flow as the vocal handler, applied to PtLife and the guest life box.
    ''' </summary>
    Private Sub CMenuPtLife_Click(sender As Object, e As EventArgs) Handles CMenuPtLife1.Click, CMenuPtLife2.Click, CMenuPtLife3.Click, CMenuPtLife4.Click, CMenuPtLife5.Click, CMenuPtLife6.Click, CMenuPtLife7.Click, CMenuPtLife8.Click, CMenuPtLife9.Click, CMenuPtLife10.Click, CMenuPtLife0.Click
        If MemberDataGridView.SelectedRows(0).Index = 5 Then
            GuestLifePtBox.Text = sender.tag
        Else
            Dim name As String = MemberDataGridView.SelectedRows(0).Cells(MemberIdolName.Name).Value
            With PotentialDBDataSet.IdolPotential.FindByPtIdolName(name)
                .PtLife = CInt(sender.tag)
                .PtTotal = .PtVocal + .PtDance + .PtVisual + .PtLife
            End With
        End If

        AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
    End Sub
#End Region

#Region "IdolList2_ContextMenuStrip2関連"

    ''' <summary>
    ''' Vocal potential for the row selected in IdolDataGridView. This grid has no guest row, so the
    ''' value always goes to the IdolPotential row found by name.
    ''' </summary>
    Private Sub CMenu2PtVo_Click(sender As Object, e As EventArgs) Handles CMenu2PtVo1.Click, CMenu2PtVo10.Click, CMenu2PtVo0.Click, CMenu2PtVo9.Click, CMenu2PtVo8.Click, CMenu2PtVo7.Click, CMenu2PtVo6.Click, CMenu2PtVo5.Click, CMenu2PtVo4.Click, CMenu2PtVo3.Click, CMenu2PtVo2.Click
        Dim name As String = IdolDataGridView.SelectedRows(0).Cells(IdolName.Name).Value
        With PotentialDBDataSet.IdolPotential.FindByPtIdolName(name)
            .PtVocal = CInt(sender.tag)
            .PtTotal = .PtVocal + .PtDance + .PtVisual + .PtLife
        End With

        AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
    End Sub

    ''' <summary>
    ''' Dance counterpart of CMenu2PtVo_Click, with the same PtTotal recompute and recalculation.
    ''' </summary>
    Private Sub CMenu2PtDa_Click(sender As Object, e As EventArgs) Handles CMenu2PtDa9.Click, CMenu2PtDa8.Click, CMenu2PtDa7.Click, CMenu2PtDa6.Click, CMenu2PtDa5.Click, CMenu2PtDa4.Click, CMenu2PtDa3.Click, CMenu2PtDa2.Click, CMenu2PtDa10.Click, CMenu2PtDa1.Click, CMenu2PtDa0.Click
        Dim name As String = IdolDataGridView.SelectedRows(0).Cells(IdolName.Name).Value
        With PotentialDBDataSet.IdolPotential.FindByPtIdolName(name)
            .PtDance = CInt(sender.tag)
            .PtTotal = .PtVocal + .PtDance + .PtVisual + .PtLife
        End With

        AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
    End Sub

    ''' <summary>
    ''' Visual counterpart of CMenu2PtVo_Click.
    ''' </summary>
    Private Sub CMenu2PtVi_Click(sender As Object, e As EventArgs) Handles CMenu2PtVi9.Click, CMenu2PtVi8.Click, CMenu2PtVi7.Click, CMenu2PtVi6.Click, CMenu2PtVi5.Click, CMenu2PtVi4.Click, CMenu2PtVi3.Click, CMenu2PtVi2.Click, CMenu2PtVi10.Click, CMenu2PtVi1.Click, CMenu2PtVi0.Click
        Dim name As String = IdolDataGridView.SelectedRows(0).Cells(IdolName.Name).Value
        With PotentialDBDataSet.IdolPotential.FindByPtIdolName(name)
            .PtVisual = CInt(sender.tag)
            .PtTotal = .PtVocal + .PtDance + .PtVisual + .PtLife
        End With

        AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
    End Sub

    ''' <summary>
    ''' Life counterpart of CMenu2PtVo_Click.
    ''' </summary>
    Private Sub CMenu2PtLife_Click(sender As Object, e As EventArgs) Handles CMenu2PtLife9.Click, CMenu2PtLife8.Click, CMenu2PtLife7.Click, CMenu2PtLife6.Click, CMenu2PtLife5.Click, CMenu2PtLife4.Click, CMenu2PtLife3.Click, CMenu2PtLife2.Click, CMenu2PtLife10.Click, CMenu2PtLife1.Click, CMenu2PtLife0.Click
        Dim name As String = IdolDataGridView.SelectedRows(0).Cells(IdolName.Name).Value
        With PotentialDBDataSet.IdolPotential.FindByPtIdolName(name)
            .PtLife = CInt(sender.tag)
            .PtTotal = .PtVocal + .PtDance + .PtVisual + .PtLife
        End With

        AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
    End Sub

    ''' <summary>
    ''' Copies the selected idol's name into the profile name box and ComboBox1, then brings the
    ''' profile sub-tab into view.
    ''' </summary>
    Private Sub ChgKanaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChgKanaToolStripMenuItem.Click
        Dim name As String = IdolDataGridView.SelectedRows(0).Cells(Backup3.Name).Value & ""
        ProfNameBox.Text = IdolDataGridView.SelectedRows(0).Cells(IdolName.Name).Value
        ComboBox1.Text = IdolDataGridView.SelectedRows(0).Cells(IdolName.Name).Value
        ' The inner tab is chosen before the outer one is shown, so the profile page opens already
        ' on the sub-tab.
        ProfileTabControl.SelectedTab = ProfileSubTabPage
        IdolListTab.SelectedTab = ProfileTabPage
    End Sub
#End Region

#Region "IdolListSupport関連"

    ''' <summary>
    ''' Vocal potential for the support grid row, followed by a reselection of the same idol after
    ''' recalculation.
    ''' </summary>
    Private Sub CMenu3PtVo_Click(sender As Object, e As EventArgs) Handles CMenu3PtVo1.Click, CMenu3PtVo10.Click, CMenu3PtVo0.Click, CMenu3PtVo9.Click, CMenu3PtVo8.Click, CMenu3PtVo7.Click, CMenu3PtVo6.Click, CMenu3PtVo5.Click, CMenu3PtVo4.Click, CMenu3PtVo3.Click, CMenu3PtVo2.Click
        ' Both names are read before AppealCalcFlow runs. The idol name is the IdolPotential key,
        ' and the search name is what the loop below matches on to find the row again.
        Dim name As String = SupportDataGridView.SelectedRows(0).Cells(SupportIdolName.Name).Value,
            sn As String = SupportDataGridView.SelectedRows(0).Cells(SupportSearchName.Name).Value
        With PotentialDBDataSet.IdolPotential.FindByPtIdolName(name)
            .PtVocal = CInt(sender.tag)
            .PtTotal = .PtVocal + .PtDance + .PtVisual + .PtLife
        End With

        AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)

        ' Reselects by search name rather than by index, so the idol's row is found wherever it
        ' sits after recalculation. Only the first match is selected.
        For Each row As DataGridViewRow In SupportDataGridView.Rows
            If row.Cells(SupportSearchName.Name).Value = sn Then
                row.Selected = True
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Dance counterpart of CMenu3PtVo_Click, including the reselection by search name.
    ''' </summary>
    Private Sub CMenu3PtDa_Click(sender As Object, e As EventArgs) Handles CMenu3PtDa9.Click, CMenu3PtDa8.Click, CMenu3PtDa7.Click, CMenu3PtDa6.Click, CMenu3PtDa5.Click, CMenu3PtDa4.Click, CMenu3PtDa3.Click, CMenu3PtDa2.Click, CMenu3PtDa10.Click, CMenu3PtDa1.Click, CMenu3PtDa0.Click
        Dim name As String = SupportDataGridView.SelectedRows(0).Cells(SupportIdolName.Name).Value,
            sn As String = SupportDataGridView.SelectedRows(0).Cells(SupportSearchName.Name).Value
        With PotentialDBDataSet.IdolPotential.FindByPtIdolName(name)
            .PtDance = CInt(sender.tag)
            .PtTotal = .PtVocal + .PtDance + .PtVisual + .PtLife
        End With

        AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)

        For Each row As DataGridViewRow In SupportDataGridView.Rows
            If row.Cells(SupportSearchName.Name).Value = sn Then
                row.Selected = True
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Visual counterpart of CMenu3PtVo_Click, including the reselection by search name.
    ''' </summary>
    Private Sub CMenu3PtVi_Click(sender As Object, e As EventArgs) Handles CMenu3PtVi9.Click, CMenu3PtVi8.Click, CMenu3PtVi7.Click, CMenu3PtVi6.Click, CMenu3PtVi5.Click, CMenu3PtVi4.Click, CMenu3PtVi3.Click, CMenu3PtVi2.Click, CMenu3PtVi10.Click, CMenu3PtVi1.Click, CMenu3PtVi0.Click
        Dim name As String = SupportDataGridView.SelectedRows(0).Cells(SupportIdolName.Name).Value,
            sn As String = SupportDataGridView.SelectedRows(0).Cells(SupportSearchName.Name).Value
        With PotentialDBDataSet.IdolPotential.FindByPtIdolName(name)
            .PtVisual = CInt(sender.tag)
            .PtTotal = .PtVocal + .PtDance + .PtVisual + .PtLife
        End With

        AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)

        For Each row As DataGridViewRow In SupportDataGridView.Rows
            If row.Cells(SupportSearchName.Name).Value = sn Then
                row.Selected = True
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Life counterpart of CMenu3PtVo_Click, including the reselection by search name.
    ''' </summary>
    Private Sub CMenu3PtLife_Click(sender As Object, e As EventArgs) Handles CMenu3PtLife9.Click, CMenu3PtLife8.Click, CMenu3PtLife7.Click, CMenu3PtLife6.Click, CMenu3PtLife5.Click, CMenu3PtLife4.Click, CMenu3PtLife3.Click, CMenu3PtLife2.Click, CMenu3PtLife10.Click, CMenu3PtLife1.Click, CMenu3PtLife0.Click
        Dim name As String = SupportDataGridView.SelectedRows(0).Cells(SupportIdolName.Name).Value,
            sn As String = SupportDataGridView.SelectedRows(0).Cells(SupportSearchName.Name).Value
        With PotentialDBDataSet.IdolPotential.FindByPtIdolName(name)
            .PtLife = CInt(sender.tag)
            .PtTotal = .PtVocal + .PtDance + .PtVisual + .PtLife
        End With

        AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)

        ' Same reselection as in the vocal handler, so the support menu's next CellMouseDown and
        ' SelectedRows(0) refer to this idol.
        For Each row As DataGridViewRow In SupportDataGridView.Rows
            If row.Cells(SupportSearchName.Name).Value = sn Then
                row.Selected = True
                Exit For
            End If
        Next
    End Sub
#End Region
#End Region

End Class
