' Runs a three-mode event calculator grid (DataGridView3) and drag-and-drop placement of names
' into the member grid, plus a few redraw helpers. Button1's text holds the current mode: its
' click handler cycles that text and rebuilds the grid's headers and combo lists,
' DefaultValuesNeeded reads the same text to seed new rows, and EventPointCalcParade reads
' parade-mode rows to write per-row results and totals into labels. For drag-and-drop, the two
' MouseMove handlers share mouseDownPoint with MouseUp and send a two-string payload (name, source
' row index or "-1"). DragOver highlights the target row, and DragDrop places the name through
' AppointMemberFromDB and RestMember, then calls AppealCalcFlow.
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "'---Eventポイントをボタンに応じて計算（未整備））---"

    ''' <summary>
    ''' Computes parade-mode results row by row, writing each row's point and income products into
    ''' cells 7 and 8, and sums only rows whose column 0 is checked. Unknown stamina values fall to
    ''' Case Else, which zeroes DisplayPoint, Income and DayLimit, so the row produces 0 everywhere.
    ''' </summary>
    Sub EventPointCalcParade()

        Dim EventPoints As Long
        Dim DisplayPoint As Long
        Dim Income As Long
        Dim TokenPoints As Long
        Dim AudienceUnits As Long
        Dim TokenFactor As Decimal
        Dim Reward As Decimal
        Dim DayLimit As Long
        Dim Bonus As Decimal

        ' Running totals over checked rows; they start at zero on every call, so the labels always
        ' show a full recount rather than an increment.
        Dim totalEventPoints As Long = 0
        Dim totalAudienceUnits As Long = 0
        Dim totalIncome As Long = 0
        Dim tmp3 As Object


        For Each row As DataGridViewRow In DataGridView3.Rows

            ' The new-row placeholder is the grid's last row, so leaving the loop here skips only
            ' that row.
            If row.IsNewRow Then

                Exit For
            Else

                ' A cell that fails to parse leaves the variable at 0, so that row contributes
                ' nothing to any product.
                Integer.TryParse(CType(row.Cells(2).Value, String), TokenPoints)
                Integer.TryParse(CType(row.Cells(3).EditedFormattedValue, String), AudienceUnits)

                ' The item's factor is added straight into Bonus; "無し" and any other text add 0.
                tmp3 = row.Cells(4).EditedFormattedValue
                If tmp3 = "花火" Then
                    TokenFactor = 0.1
                ElseIf tmp3 = "レーザー" Then
                    TokenFactor = 0.05
                ElseIf tmp3 = "スモーク" Then
                    TokenFactor = 0.03
                Else : TokenFactor = 0
                End If

                ' A checked column 5 multiplies the whole point value by 1.25.
                If row.Cells(5).EditedFormattedValue = True Then
                    Reward = 1.25
                Else
                    Reward = 1
                End If

                ' Each stamina value fixes the base points, the income per run and DayLimit. For
                ' 35 and lower, the count in column 3 is also capped, in both the cell and the
                ' variable. For example, "20" with 3 entered rewrites the cell to "1" and computes
                ' with 1.
                Select Case row.Cells(1).EditedFormattedValue
                    Case "50"
                        DisplayPoint = 17600
                        Income = 50
                        DayLimit = 3
                    Case "45"
                        DisplayPoint = 14720
                        Income = 45
                        DayLimit = 3
                    Case "40"
                        DisplayPoint = 11920
                        Income = 40
                        DayLimit = 3
                    Case "35"
                        DisplayPoint = 11760
                        Income = 35
                        DayLimit = 2
                        If AudienceUnits >= 3 Then
                            row.Cells(3).Value = "2"
                            AudienceUnits = 2
                        End If
                    Case "30"
                        DisplayPoint = 9360
                        Income = 30
                        DayLimit = 2
                        If AudienceUnits >= 3 Then
                            row.Cells(3).Value = "2"
                            AudienceUnits = 2
                        End If
                    Case "25"
                        DisplayPoint = 7120
                        Income = 25
                        DayLimit = 2
                        If AudienceUnits >= 3 Then
                            row.Cells(3).Value = "2"
                            AudienceUnits = 2
                        End If
                    Case "20"
                        DisplayPoint = 6400
                        Income = 20
                        DayLimit = 1
                        If AudienceUnits >= 2 Then
                            row.Cells(3).Value = "1"
                            AudienceUnits = 1
                        End If
                    Case "15"
                        DisplayPoint = 4480
                        Income = 15
                        DayLimit = 1
                        If AudienceUnits >= 2 Then
                            row.Cells(3).Value = "1"
                            AudienceUnits = 1
                        End If
                    Case "10"
                        DisplayPoint = 2720
                        Income = 10
                        DayLimit = 1
                        If AudienceUnits >= 2 Then
                            row.Cells(3).Value = "1"
                            AudienceUnits = 1
                        End If
                    Case Else
                        DisplayPoint = Nothing
                        Income = Nothing
                        DayLimit = Nothing
                End Select

                ' Worked example: stamina "50", 3 trending songs, "花火", column 5 checked. Bonus =
                ' 1 + 3×0.015 + 0.1 = 1.145, and 17600 × 1.145 × 1.25 = 25190. Ceiling keeps it at
                ' 25190, so 2 runs in column 2 give 50380 in cell 7 and 100 in cell 8.
                Bonus = 1 + (AudienceUnits * 0.015) + TokenFactor
                EventPoints = CLng(Math.Ceiling(DisplayPoint * Bonus * Reward))

                ' Cells 7 and 8 are written for every row, checked or not; only the totals below
                ' depend on column 0.
                row.Cells(7).Value = EventPoints * TokenPoints
                row.Cells(8).Value = Income * TokenPoints

                ' Label21's total sums DayLimit times the run count. With the cap on column 3
                ' above, it is independent of the count entered there.
                If row.Cells(0).EditedFormattedValue = True Then
                    totalAudienceUnits += DayLimit * TokenPoints
                    totalEventPoints = totalEventPoints + EventPoints * TokenPoints
                    totalIncome += Income * TokenPoints
                End If

            End If
        Next
        ' NumericUpDown13 holds a starting amount that is added to the summed points; the totals
        ' are formatted with thousands separators.
        Label18.Text = (NumericUpDown13.Value + totalEventPoints).ToString("#,0")
        Label19.Text = totalIncome.ToString("#,0")
        Label21.Text = totalAudienceUnits.ToString("#,0")

    End Sub

#End Region

    ''' <summary>
    ''' Seeds a new row with defaults for the mode shown on Button1. Each value matches an entry
    ''' that Button1_Click_1 puts into that mode's combo lists, such as "Master(19)", "x1" and "S"
    ''' for アタポン. Any other button text leaves the row unseeded.
    ''' </summary>
    Private Sub DataGridView3_DefaultValuesNeeded(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridView3.DefaultValuesNeeded

        '送客モードをチェック
        Select Case Button1.Text
            Case "モード：アタポン"

                e.Row.Cells(0).Value = True
                e.Row.Cells(1).Value = "Master(19)"
                e.Row.Cells(2).Value = "0"
                e.Row.Cells(3).Value = "x1"
                e.Row.Cells(4).Value = "S"
                e.Row.Cells(6).Value = 0
                e.Row.Cells(7).Value = 0
                e.Row.Cells(8).Value = 0

            Case "モード：グルーブ"

                e.Row.Cells(0).Value = True
                e.Row.Cells(1).Value = "Master(50)"
                e.Row.Cells(2).Value = "0"
                e.Row.Cells(3).Value = "50～"
                e.Row.Cells(4).Value = "S"
                e.Row.Cells(6).Value = 0
                e.Row.Cells(8).Value = 0

            Case "モード：パレード"

                e.Row.Cells(0).Value = True
                ' Parade defaults ("50", "3", "無し", column 5 checked) give a row that
                ' EventPointCalcParade can price immediately at the highest stamina tier.
                e.Row.Cells(1).Value = "50"
                e.Row.Cells(2).Value = "0"
                e.Row.Cells(3).Value = "3"
                e.Row.Cells(4).Value = "無し"
                e.Row.Cells(5).Value = True
                e.Row.Cells(7).Value = 0
                e.Row.Cells(8).Value = 0

        End Select

    End Sub

    ''' <summary>
    ''' Cycles the mode アタポン → グルーブ → パレード → アタポン, using the button's own text as the state. Each
    ''' branch rewrites column headers and visibility, refills the three combo columns and resets
    ''' every summary control.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click

        '送客リセット
        If DataGridView3.Rows.Count >= 2 Then

            ' The confirmation appears only when the grid has two or more rows; any answer but Yes
            ' leaves both the rows and the mode unchanged.
            Dim message As DialogResult
            message = MessageBox.Show("現在のデータは消去されますがよろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If message <> DialogResult.Yes Then
                Exit Sub
            End If

        End If

        ' Rows are cleared before the combo lists change, so no existing cell keeps a value from
        ' the previous mode's lists.
        DataGridView3.Rows.Clear()

        '送客モード変更
        Select Case sender.text
            Case "モード：アタポン"

                sender.text = "モード：グルーブ"

                DataGridView3.Columns.Item(1).HeaderText = "難易度"
                DataGridView3.Columns.Item(3).HeaderText = "ハコユレ"
                DataGridView3.Columns.Item(4).HeaderText = "アンコール"
                DataGridView3.Columns.Item(7).Visible = False

                Column29.Items.Clear()
                Column29.Items.Add("Master+(50)")
                Column29.Items.Add("Master(50)")
                Column29.Items.Add("Pro(40)")
                Column29.Items.Add("Regular(30)")
                Column29.Items.Add("Debut(20)")

                Column31.Items.Clear()
                Column31.Items.Add("50～")
                ' Builds descending ranges between "50～" and "～1.9". For example, i = 49 adds
                ' "49～49.9" and the last pass, i = 2, adds "2～2.9".
                For i = 49 To 2 Step -1
                    Column31.Items.Add(i & "～" & i + 0.9)
                Next
                Column31.Items.Add("～1.9")

                Column32.Items.Clear()
                Column32.Items.Add("S")
                Column32.Items.Add("A")
                Column32.Items.Add("B")
                Column32.Items.Add("C")
                Column32.Items.Add("-")
                Column32.Items.Add("失敗")

                ' Label and visibility changes are batched between SuspendLayout and ResumeLayout
                ' so the panel lays out once.
                TableLayoutPanel7.SuspendLayout()
                Label16.Text = "0"
                Label18.Text = "0"
                Label19.Text = "0"
                Label21.Text = "0"
                NumericUpDown12.Value = 0
                NumericUpDown13.Value = 0
                NumericUpDown13.Visible = False
                Label23.Visible = False
                Label18.Visible = False
                Label26.Visible = False
                TableLayoutPanel7.ResumeLayout()

            Case "モード：グルーブ"

                sender.text = "モード：パレード"

                DataGridView3.Columns.Item(1).HeaderText = "使用スタミナ"
                DataGridView3.Columns.Item(3).HeaderText = "流行曲数"
                DataGridView3.Columns.Item(4).HeaderText = "アイテム"
                DataGridView3.Columns.Item(7).HeaderText = "観客動員数"
                DataGridView3.Columns.Item(5).Visible = True
                DataGridView3.Columns.Item(6).Visible = False
                DataGridView3.Columns.Item(7).Visible = True

                Column29.Items.Clear()
                ' Adds "50" down to "10" in steps of 5: the nine strings that
                ' EventPointCalcParade's Select Case recognises.
                For i = 50 To 10 Step -5
                    Column29.Items.Add(CType(i, String))
                Next

                Column31.Items.Clear()
                ' Adds "3" to "0"; at run time EventPointCalcParade caps this value to 2 or 1 for
                ' lower stamina tiers.
                For i = 3 To 0 Step -1
                    Column31.Items.Add(CType(i, String))
                Next

                Column32.Items.Clear()
                Column32.Items.Add("花火")
                Column32.Items.Add("レーザー")
                Column32.Items.Add("スモーク")
                Column32.Items.Add("無し")

                TableLayoutPanel7.SuspendLayout()
                Label16.Text = "0"
                Label18.Text = "0"
                Label19.Text = "0"
                Label21.Text = "0"
                NumericUpDown12.Value = 0
                NumericUpDown13.Value = 0
                NumericUpDown13.Visible = True
                ' In parade mode the starting value is an audience count, so the upper bound is
                ' raised far above the token limit used in the アタポン branch.
                NumericUpDown13.Maximum = 1000000000

                Label23.Text = "初期動員数"
                Label26.Text = "最終動員数"

                Label23.Visible = True
                Label18.Visible = True
                Label26.Visible = True
                NumericUpDown12.Visible = False
                Label22.Visible = False
                Label16.Visible = False
                Label24.Visible = False
                TableLayoutPanel7.ResumeLayout()

            Case "モード：パレード"

                sender.text = "モード：アタポン"

                DataGridView3.Columns.Item(1).HeaderText = "難易度"
                DataGridView3.Columns.Item(3).HeaderText = "倍率"
                DataGridView3.Columns.Item(4).HeaderText = "スコア"
                DataGridView3.Columns.Item(7).HeaderText = "獲得トークン"
                DataGridView3.Columns.Item(5).Visible = False
                DataGridView3.Columns.Item(6).Visible = True

                Column29.Items.Clear()
                Column29.Items.Add("Event/Mas/Mas+(150)")
                Column29.Items.Add("Event/Pro(120)")
                Column29.Items.Add("Event/Reg(90)")
                Column29.Items.Add("Event/Deb(75)")
                Column29.Items.Add("Master(19)")
                Column29.Items.Add("Master(18)")
                Column29.Items.Add("Pro(17)")
                Column29.Items.Add("Pro(16)")
                Column29.Items.Add("Pro(15)")
                Column29.Items.Add("Regular(14)")
                Column29.Items.Add("Regular(13)")
                Column29.Items.Add("Regular(12)")
                Column29.Items.Add("Debut(11)")
                Column29.Items.Add("Debut(10)")

                Column31.Items.Clear()
                Column31.Items.Add("x4")
                Column31.Items.Add("x2")
                Column31.Items.Add("x1")

                Column32.Items.Clear()
                Column32.Items.Add("S")
                Column32.Items.Add("A")
                Column32.Items.Add("B")
                Column32.Items.Add("C")

                TableLayoutPanel7.SuspendLayout()
                Label16.Text = "0"
                Label18.Text = "0"
                Label19.Text = "0"
                Label21.Text = "0"
                NumericUpDown12.Value = 0
                NumericUpDown13.Value = 0
                ' Value was set to 0 just above, so lowering Maximum to 9999 cannot leave the
                ' value out of range.
                NumericUpDown13.Maximum = 9999
                NumericUpDown12.Visible = True
                Label23.Text = "初期トークン"
                Label26.Text = "最終トークン"
                Label22.Visible = True
                Label16.Visible = True
                Label24.Visible = True
                TableLayoutPanel7.ResumeLayout()

        End Select

    End Sub

    ''' <summary>
    ''' Clearing mouseDownPoint to Point.Empty tells both MouseMove handlers that no drag is
    ''' pending.
    ''' </summary>
    Private Sub IdolDataGridView_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) _
   Handles IdolDataGridView.MouseUp, MemberDataGridView.MouseUp
        'ドラッグ開始位置をクリア
        mouseDownPoint = Point.Empty
    End Sub

    Private Sub IdolDataGridView_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) _
   Handles IdolDataGridView.MouseMove
        ' Drag detection: a rectangle of SystemInformation.DragSize is centred on the press point,
        ' and dragging starts only once the pointer leaves it. With a 4×4 size and a press at
        ' (100,50), the rectangle covers x 98–101 and y 48–51, so a move to (102,50) starts the
        ' drag.
        If Not mouseDownPoint.IsEmpty Then
            '最初にドラッグする場所を指定
            Dim ds As Drawing.Rectangle = New Rectangle( _
                mouseDownPoint.X - SystemInformation.DragSize.Width / 2, _
                mouseDownPoint.Y - SystemInformation.DragSize.Height / 2, _
                SystemInformation.DragSize.Width, _
                SystemInformation.DragSize.Height)
            '最初にドラッグした場所から動いた時だけ処理
            If Not ds.Contains(e.X, e.Y) Then
                'ドラッグ開始時にドラッグデータを関連づけてDrag&Dropを開始


                Dim dgv As DataGridView = CType(sender, DataGridView)
                ' With no selected row there is nothing to carry, so no drag starts and
                ' mouseDownPoint stays set.
                If IdolDataGridView.SelectedRows.Count = 0 Then Exit Sub

                ' Payload: element 0 is the name from the search column; element 1 is "-1", which
                ' DragDrop reads as "came from the idol list, not from a member slot".
                Dim SearchData(1) As String
                SearchData(0) = CType(IdolDataGridView.SelectedRows(0).Cells(SearchName.Name).Value, String)
                SearchData(1) = CType(-1, String)


                'ドラッグ開始位置をクリア
                mouseDownPoint = Point.Empty
                ' mouseDownPoint is cleared before DoDragDrop, so further MouseMove events during
                ' or after the drag cannot start a second one.
                dgv.DoDragDrop(SearchData, _
                    DragDropEffects.Copy Or DragDropEffects.Move Or _
                    DragDropEffects.Link Or DragDropEffects.Scroll)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same drag detection as the idol list, but the payload carries the source row index so
    ''' DragDrop can swap or vacate that slot.
    ''' </summary>
    Private Sub MemberDataGridView_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) _
    Handles MemberDataGridView.MouseMove
        If Not mouseDownPoint.IsEmpty Then
            '最初にドラッグする場所を指定
            Dim ds As Drawing.Rectangle = New Rectangle( _
                mouseDownPoint.X - SystemInformation.DragSize.Width / 2, _
                mouseDownPoint.Y - SystemInformation.DragSize.Height / 2, _
                SystemInformation.DragSize.Width, _
                SystemInformation.DragSize.Height)

            '最初にドラッグした場所から動いた時だけ処理
            If Not ds.Contains(e.X, e.Y) Then
                'ドラッグ開始時にドラッグデータを関連づけてDrag&Dropを開始


                Dim dgv As DataGridView = CType(sender, DataGridView)
                If MemberDataGridView.SelectedRows.Count = 0 Then Exit Sub

                Dim SearchData(1) As String
                SearchData(0) = CType(MemberDataGridView.SelectedRows(0).Cells(MemberSearchName.Name).Value, String)
                SearchData(1) = CType(MemberDataGridView.SelectedRows(0).Index, String)
                ' In VB a String compared with Nothing using = is also true for "", so empty
                ' member rows cannot be dragged.
                If SearchData(0) = Nothing Then Exit Sub

                'ドラッグ開始位置をクリア
                mouseDownPoint = Point.Empty
                dgv.DoDragDrop(SearchData, _
                    DragDropEffects.Copy Or DragDropEffects.Move Or _
                    DragDropEffects.Link Or DragDropEffects.Scroll)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Places the dragged name into the member row under the pointer. The screen point is converted
    ''' to form client coordinates and shifted by the tab and grid offsets plus one
    ''' RowTemplate.Height before HitTest; a point outside any row ends the handler.
    ''' </summary>
    Private Sub MemberDataGridView_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) _
       Handles MemberDataGridView.DragDrop

        If e.Data.GetDataPresent(GetType(String())) Then
            '移動として効果設定
            e.Effect = DragDropEffects.Move


            'ドロップ先を特定
            Dim cpoint As Point = PointToClient(New Point(e.X, e.Y))
            'MemberDataGridViewの左上座標からの位置に変換
            cpoint.Offset(-(MemberTab.Left + MemberDataGridView.Left), -(MemberTab.Top + MemberDataGridView.Top + MemberDataGridView.RowTemplate.Height))
            Dim dropRowIndex As Integer = _
                MemberDataGridView.HitTest(cpoint.X, cpoint.Y).RowIndex
            If dropRowIndex < 0 Then Exit Sub

            'データを取得
            Dim memberSearchResult As String = CType(MemberDataGridView.Rows(dropRowIndex).Cells(MemberSearchName.Name).Value, String)
            Dim DragDrop As String() = CType(e.Data.GetData(GetType(String())), String())

            ' memberSearchResult was read before this call, so the target's previous occupant is
            ' still known after its name is overwritten here.
            AppointMemberFromDB(DragDrop(0), dropRowIndex)

            ' From a member row (index ≥ 0), an occupied target swaps, sending the old occupant
            ' back to the source row, and an empty target is a move that rests the source row.
            ' From the idol list ("-1"), neither branch runs and the target is simply replaced.
            If memberSearchResult IsNot Nothing AndAlso Not memberSearchResult = "" AndAlso CType(DragDrop(1), Double) >= 0 Then
                AppointMemberFromDB(memberSearchResult, CType(DragDrop(1), Integer))
            ElseIf CType(DragDrop(1), Double) >= 0 Then
                RestMember(CType(DragDrop(1), Integer))
            End If

            ' Chooses the AppealCalcFlow flag set: the widest set when row 0 or 5 is involved on
            ' either side or the name came from the idol list, a middle set in co-op mode, and
            ' otherwise only the last flag.
            If dropRowIndex = 0 OrElse dropRowIndex = 5 OrElse CType(DragDrop(1), Double) = 0 OrElse CType(DragDrop(1), Double) = 5 OrElse CType(DragDrop(1), Double) = -1 Then
                AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
            ElseIf CoopModeBox.Checked = True Then
                AppealCalcFlow({0, 0, 0, 1, 1, 1, 1, 1}, 0)
            Else
                AppealCalcFlow({0, 0, 0, 0, 0, 0, 0, 1}, 0)
            End If


        Else
            '受け入れられない場合は何もしない
            e.Effect = DragDropEffects.None
        End If


    End Sub

    ''' <summary>
    ''' Shows where a drop would land by selecting the row under the pointer, using the same
    ''' coordinate mapping as DragDrop. Payloads that are not a String array get
    ''' DragDropEffects.None.
    ''' </summary>
    Private Sub MemberDataGridView_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles MemberDataGridView.DragOver
        If e.Data.GetDataPresent(GetType(String())) Then
            '移動として効果設定
            e.Effect = DragDropEffects.Move

            Dim cpoint As Point = PointToClient(New Point(e.X, e.Y))
            'MemberDataGridViewの左上座標からの位置に変換
            cpoint.Offset(-(MemberTab.Left + MemberDataGridView.Left), -(MemberTab.Top + MemberDataGridView.Top + MemberDataGridView.RowTemplate.Height))
            Dim targetRowIndex As Integer = MemberDataGridView.HitTest(cpoint.X, cpoint.Y).RowIndex
            If targetRowIndex >= 0 Then
                MemberDataGridView.Rows(targetRowIndex).Selected = True
            Else
                MemberDataGridView.ClearSelection()
            End If
        Else
            '受け入れられない場合は何もしない
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>Suspend the redraw of the specified control.</summary>
    ''' <param name="control">An instance of a Control class that to suspend it's redraw.</param>
    Public Shared Sub SuspendRedraw(
  ByVal control As Control)
        ' Without a window handle there is nothing to message, so the call does nothing. Otherwise
        ' WM_SETREDRAW with wParam 0 goes straight to the default window procedure, turning off
        ' repainting.
        If control.IsHandleCreated Then
            Dim msg As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(control.Handle, WM_SETREDRAW, IntPtr.Zero, IntPtr.Zero)
            Dim w As NativeWindow = NativeWindow.FromHandle(control.Handle)
            w.DefWndProc(msg)
        End If
    End Sub

    ''' <summary>Resume the redraw of the specified control with automatically redraw the control.</summary>
    ''' <param name="control">An instance of a Control class that to resume it's redraw.</param>
    Public Shared Sub ResumeRedraw(
  ByVal control As Control)
        If control.IsHandleCreated Then
            Dim msg As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(control.Handle, WM_SETREDRAW, New IntPtr(1), IntPtr.Zero)
            Dim w As NativeWindow = NativeWindow.FromHandle(control.Handle)
            w.DefWndProc(msg)
            ' Turning redraw back on does not repaint by itself, so Invalidate forces one.
            control.Invalidate()
        End If
    End Sub

    ''' <summary>
    ''' Enable double-buffering of the specified control.
    ''' </summary>
    ''' <param name="control">Control to enable double-buffering on.</param>
    Public Shared Sub EnableDoubleBuffering(
         control As Control)
        ' DoubleBuffered is a protected property of Control, so it is set through reflection with
        ' NonPublic and Instance binding flags.
        control.GetType().InvokeMember("DoubleBuffered",
         System.Reflection.BindingFlags.SetProperty Or
         System.Reflection.BindingFlags.NonPublic Or
         System.Reflection.BindingFlags.Instance,
         Nothing, control, New Object() {True})
    End Sub

    ''' <summary>
    ''' A click in column 0 loads a whole formation: cells 2–6 go to member slots 0–4, and cell 7
    ''' goes to slot 5 only when it holds text.
    ''' </summary>
    Private Sub AutoFormationDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) _
    Handles AutoFormationDataGridView.CellContentClick
        If e.ColumnIndex = 0 Then
            AppointMemberFromDB(AutoFormationDataGridView.Rows(e.RowIndex).Cells(2).Value, 0)
            AppointMemberFromDB(AutoFormationDataGridView.Rows(e.RowIndex).Cells(3).Value, 1)
            AppointMemberFromDB(AutoFormationDataGridView.Rows(e.RowIndex).Cells(4).Value, 2)
            AppointMemberFromDB(AutoFormationDataGridView.Rows(e.RowIndex).Cells(5).Value, 3)
            AppointMemberFromDB(AutoFormationDataGridView.Rows(e.RowIndex).Cells(6).Value, 4)
            ' Appending "" turns a Nothing value into an empty string, so a blank sixth slot is
            ' skipped rather than appointed.
            If AutoFormationDataGridView.Rows(e.RowIndex).Cells(7).Value & "" <> "" Then
                AppointMemberFromDB(AutoFormationDataGridView.Rows(e.RowIndex).Cells(7).Value, 5)
            End If

            ' After all slots are filled, every AppealCalcFlow flag is set, and then CalcButton's
            ' click is raised to rerun the main calculation.
            AppealCalcFlow({1, 1, 1, 1, 1, 1, 1, 1}, 0)
            CalcButton.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Moves AutoFormationDataGridView into a newly added tab, then appends TSupportTabPage. The
    ''' button hides itself, so the move can happen only once.
    ''' </summary>
    Private Sub DebugAutoFButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DebugAutoFButton.Click


        IdolListTab.TabPages.Add("編成評価")
        ' Index 4 is the tab just added only when the tab control held exactly four pages before
        ' the Add above.
        Dim aftp As TabPage = IdolListTab.TabPages(4)
        AutoFormationTabPage.Controls.Remove(AutoFormationDataGridView)
        aftp.Controls.Add(AutoFormationDataGridView)
        DebugAutoFButton.Visible = False

        AutoFormationDataGridView.Dock = DockStyle.Fill
        AutoFormationDataGridView.Visible = True

        IdolListTab.TabPages.Add(TSupportTabPage)


    End Sub


    ''' <summary>
    ''' Rests the first selected member row; with no selection nothing happens.
    ''' </summary>
    Private Sub CMenuRestIdolToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CMenuRestIdolToolStripMenuItem.Click

        If MemberDataGridView.SelectedRows.Count <= 0 Then Exit Sub
        Dim rowIndex As Integer = MemberDataGridView.SelectedRows(0).Index
        RestMember(rowIndex)

    End Sub

End Class
