' Handles profile and card-list UI for Form1 and reads two typed data sets, IdolDBDataSet for card
' rows and PotentialDBDataSet for profile rows. DataGridView2 cells are painted as three colour
' bands taken from the matching IdolList row, and clicking a cell jumps to that card in
' IdolDataGridView. DataGridView1 gets its first column renumbered after a sort on columns 1 or 2.
' The profile caption labels switch ProfileListView between a list of profiles that share the
' clicked attribute and a checked list of the current profile's cards. Picking a list item or one
' of the name buttons pushes a profile name into ComboBox1.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces the default background of each DataGridView2 data cell with three flat colour
    ''' bands, then lets the grid draw everything else on top.
    ''' </summary>
    Private Sub DataGridView2_CellPainting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridView2.CellPainting
        ' Header cells have a negative index, and calls that are not painting the background are
        ' left to the grid's own drawing.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 AndAlso (e.PaintParts And DataGridViewPaintParts.Background) = DataGridViewPaintParts.Background Then

            ' 描画モードを切り替える
            Dim gradientMode As System.Drawing.Drawing2D.LinearGradientMode

            ' 色を決める
            Dim backColor1, backColor2 As System.Drawing.Color
            ' A cell uses its selection colour only when it is selected and this paint call
            ' includes the selection background.
            If (e.State And DataGridViewElementStates.Selected) = _
                    DataGridViewElementStates.Selected AndAlso _
                    (e.PaintParts And DataGridViewPaintParts.SelectionBackground) = _
                    DataGridViewPaintParts.SelectionBackground Then
                backColor1 = e.CellStyle.SelectionBackColor
                backColor2 = Color.Black
            Else
                backColor1 = e.CellStyle.BackColor
                backColor2 = Color.Black
            End If
            ' gradientMode is never assigned, so it keeps the enum's zero value, Horizontal, and
            ' the bands run left to right.
            Dim blackBrush As New System.Drawing.Drawing2D.LinearGradientBrush( _
                    e.CellBounds, backColor1, backColor2, gradientMode)

            Dim cb As New System.Drawing.Drawing2D.ColorBlend
            ' Each band is solid, with a 0.01-wide step between bands. On a 200-pixel cell, col1
            ' covers 0–98, col2 covers 100–148 and col3 covers 150–200.
            cb.Positions = New Single() {0, 0.49, 0.5, 0.74, 0.75, 1}

            Dim skilltext As String

            ' The cell text is the key for IdolList.FindBySearchName, so it must equal a
            ' SearchName exactly to get colours.
            skilltext = DataGridView2.Rows(e.RowIndex).Cells(e.ColumnIndex).Value

            Dim IdolRow As IdolDBDataSet.IdolListRow
            IdolRow = Me.IdolDBDataSet.IdolList.FindBySearchName(skilltext)

            Dim col1 As Color = Color.White
            Dim col2 As Color = Color.White
            Dim col3 As Color = Color.White

            ' With no matching row, all three bands stay White.
            If IdolRow IsNot Nothing Then
                Dim idoltype As String

                idoltype = IdolRow.IdolType
                ' The band colour comes from the card type, and a value not listed here leaves
                ' White.
                Select Case idoltype
                    Case "キュート"
                        col1 = Color.LavenderBlush

                    Case "クール"
                        col1 = Color.AliceBlue

                    Case "パッション"
                        col1 = Color.FloralWhite
                End Select

                Dim skilltgt As String
                skilltgt = IdolRow.SklTgt

                ' The band colour comes from the skill target, and an unlisted value leaves White.
                Select Case skilltgt
                    Case "全アピール"
                        col2 = Color.Lavender
                    Case "ボーカル"
                        col2 = Color.Pink
                    Case "ダンス"
                        col2 = Color.LightCyan
                    Case "ビジュアル"
                        col2 = Color.Moccasin
                    Case "ライフ"
                        col2 = Color.PaleGreen
                    Case "特技発動率"
                        col2 = Color.Violet
                End Select

                Dim skillabl As String
                skillabl = IdolRow.AblTgt

                ' The band colour comes from the ability type. Violet is shared with the 特技発動率
                ' target above.
                Select Case skillabl
                    Case "スコアアップ"
                        col3 = Color.Tomato
                    Case "コンボボーナス"
                        col3 = Color.Gold
                    Case "オーバーロード"
                        col3 = Color.Violet
                    Case "ライフ回復"
                        col3 = Color.LawnGreen
                    Case "ダメージガード"
                        col3 = Color.DeepSkyBlue
                    Case "判定強化"
                        col3 = Color.MediumAquamarine
                    Case "コンボ継続"
                        col3 = Color.NavajoWhite
                    Case "キュートフォーカス"
                        col3 = Color.DeepPink
                    Case "クールフォーカス"
                        col3 = Color.SteelBlue
                    Case "パッションフォーカス"
                        col3 = Color.DarkOrange
                    Case "オールラウンド"
                        col3 = Color.YellowGreen
                    Case "スキルブースト"
                        col3 = Color.Magenta
                    Case "コンセントレーション"
                        col3 = Color.SlateBlue
                End Select
            End If

            ' The colours are paired with the Positions above, so both arrays must keep six
            ' entries each.
            cb.Colors = {col1, col1, col2, col2, col3, col3}

            ' Setting InterpolationColors makes the brush paint this blend instead of the
            ' backColor1 to backColor2 pair.
            blackBrush.InterpolationColors = cb

            ' The Finally block frees the brush's GDI resources even if FillRectangle throws.
            Try
                ' 塗りつぶし
                e.Graphics.FillRectangle(blackBrush, e.CellBounds)
            Finally
                blackBrush.Dispose()
            End Try

            ' 背景以外を描画する
            Dim paintParts As DataGridViewPaintParts = _
                    e.PaintParts And Not DataGridViewPaintParts.Background
            ' Background is masked out so the grid does not paint over the gradient. Handled then
            ' stops the default painting from running again.
            e.Paint(e.ClipBounds, paintParts)

            'イベントを処理済みにする
            e.Handled = True


        End If
    End Sub

    ''' <summary>
    ''' Clears every check in both lists and leaves the items themselves in place.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        For i As Integer = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, False)
        Next
        For i As Integer = 0 To CheckedListBox2.Items.Count - 1
            CheckedListBox2.SetItemChecked(i, False)
        Next
    End Sub

    ''' <summary>
    ''' Finds the IdolDataGridView row whose SearchName column equals the clicked DataGridView2
    ''' text, then selects it and scrolls to it.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            Dim s_name As String
            s_name = DataGridView2.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            ' In VB a Nothing string compares equal to "", so blank cells and Nothing cells both
            ' end the handler here.
            If s_name = "" Then Exit Sub
            For Each row As DataGridViewRow In IdolDataGridView.Rows
                If row.Cells(SearchName.Name).Value = s_name Then
                    row.Selected = True
                    ' This makes the found row the top visible row.
                    IdolDataGridView.FirstDisplayedScrollingRowIndex = row.Index
                    ' Only the first matching row is selected.
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' After a sort on column 1 or 2, column 0 is rewritten as a running number. Sorts on any other
    ''' column leave column 0 as it was.
    ''' </summary>
    Private Sub DataGridView1_Sorted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.Sorted
        Dim listnum As Integer = 1
        If DataGridView1.SortedColumn.Index = 1 Or DataGridView1.SortedColumn.Index = 2 Then
            If DataGridView1.SortOrder = SortOrder.Ascending Then
                ' Ascending numbering counts down from the row count, so three rows get 3, 2, 1.
                ' Descending numbering counts up, giving 1, 2, 3.
                listnum = DataGridView1.Rows.Count
            Else
                listnum = 1
            End If
            For Each row As DataGridViewRow In DataGridView1.Rows
                row.Cells(0).Value = listnum
                If DataGridView1.SortOrder = SortOrder.Ascending Then
                    listnum = listnum - 1
                Else
                    listnum = listnum + 1
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Cancels every user toggle, so the check boxes only show state. ProfCaptionLabel_Click
    ''' detaches this handler while it sets Checked itself, and attaches it again afterwards.
    ''' </summary>
    Private Sub ProfileListView_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles ProfileListView.ItemCheck
        e.NewValue = e.CurrentValue
    End Sub

    ''' <summary>
    ''' Maps the focused list item back to a profile name and shows it in ComboBox1.
    ''' </summary>
    Private Sub ProfileListView_ItemSelectionChanged(ByVal sender As System.Object, _
                                               ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles ProfileListView.ItemSelectionChanged
        Dim ProfText As String
        Dim ProfRow As PotentialDBDataSet.IdolProfileRow

        ' The text is cut at the first "(", so "Name(3日)" gives "Name", and text without "(" is
        ' used whole.
        ProfText = Split(ProfileListView.FocusedItem.Text, "(")(0)
        ProfRow = Me.PotentialDBDataSet.IdolProfile.FindByProfName(ProfText)
        If IsNothing(ProfRow) Then
            Exit Sub
        Else
            ' BeginInvoke defers the ComboBox1 change until the selection event has finished.
            ' Items whose name is not a ProfName change nothing.
            BeginInvoke(Sub() ComboBox1.Text = ProfRow.ProfName)
        End If
    End Sub

#Region "Profile"
    ''' <summary>
    ''' Every caption label shares this handler, which works as a toggle. A blue label fills
    ''' ProfileListView with profiles that match the current profile's value for that attribute. The
    ''' red label, which is the active one, switches the list to the current profile's cards.
    ''' </summary>
    Private Sub ProfCaptionLabel_Click(ByVal sender As System.Windows.Forms.Label, ByVal e As System.EventArgs) Handles ProfAgeCaptionLabel.Click, ProfTypeCaptionLabel.Click, ProfHeightCaptionLabel.Click, ProfWeightCaptionLabel.Click, ProfBloodTypeCaptionLabel.Click, ProfDominantHandCaptionLabel.Click, ProfBustCaptionLabel.Click, ProfWaistCaptionLabel.Click, Label114.Click, ProfBirthdayCaptionLabel.Click, ProfSunSignCaptionLabel.Click, ProfBirthplaceCaptionLabel.Click
        Dim ProfText As String
        Dim ProfRow As PotentialDBDataSet.IdolProfileRow
        ProfText = ProfNameBox.Text
        ProfRow = Me.PotentialDBDataSet.IdolProfile.FindByProfName(ProfText)
        ' If ProfNameBox holds no known profile, neither the labels nor the list change.
        If IsNothing(ProfRow) Then
            Exit Sub
        End If


        Dim Sortkey As Integer
        Dim keyname As String
        Dim text As String
        Dim KeyTextLabel As Label
        Dim SearchText As String
        Dim Birthday As String
        Dim ProfitemR As PotentialDBDataSet.IdolProfileRow
        Dim ProfItem As ListViewItem
        Dim ProfitemD As PotentialDBDataSet.IdolProfileRow
        Dim ProfListItemD As ListViewItem
        Dim Idolitem As ListViewItem
        Dim Labels As Label()
        ' Red marks the active caption. The else branch turns every label blue, so a second click
        ' on the same caption returns to attribute mode.
        If sender.ForeColor <> Color.Red Then
            Labels = {ProfAgeCaptionLabel, ProfTypeCaptionLabel, _
                      ProfHeightCaptionLabel, ProfWeightCaptionLabel, _
                      ProfBloodTypeCaptionLabel, ProfDominantHandCaptionLabel, _
                      ProfBustCaptionLabel, ProfWaistCaptionLabel, _
                      Label114, ProfBirthdayCaptionLabel, _
                      ProfSunSignCaptionLabel, ProfBirthplaceCaptionLabel}
            For Each label As Label In Labels
                label.ForeColor = Color.Blue
            Next

            sender.ForeColor = Color.Red
            ProfileListView.BeginUpdate()
            ProfileListView.Items.Clear()
            ' Attribute mode has no check boxes. The card branch turns them back on.
            ProfileListView.CheckBoxes = False
            keyname = ""
            text = ""
            SearchText = ""
            ' Sortkey 0 runs an equality query on keyname. Sortkey 1 means the birthday case has
            ' already filled the list. Sortkey 2 means the value is not numeric, so only the
            ' current profile is listed.
            Sortkey = 0
            ' The branch is chosen by the caption's displayed text, so changing a caption's text
            ' changes which branch runs.
            Select Case sender.Text
                Case "年齢"
                    keyname = "ProfAge"
                    ' "16歳" gives "16", which is compared as a string against the ProfAge column.
                    text = Split(ProfAgeLabel.Text, "歳")(0)
                    SearchText = "年齢"
                    If IsNumeric(text) = False Then
                        Sortkey = 2
                        text = ProfAgeLabel.Text
                    End If
                Case "タイプ"
                    keyname = "ProfType"
                    text = ProfTypeLabel.Text
                    SearchText = "タイプ"
                Case "身長"
                    keyname = "ProfHeight"
                    ' Only the first three characters are kept, so "156cm" gives "156".
                    text = Microsoft.VisualBasic.Left(ProfHeightLabel.Text, 3)
                    SearchText = "身長"
                    If IsNumeric(text) = False Then
                        Sortkey = 2
                        text = ProfHeightLabel.Text
                    End If
                Case "体重"
                    keyname = "ProfWeight"
                    ' Only the first two characters are kept, so "42kg" gives "42".
                    text = Microsoft.VisualBasic.Left(ProfWeightLabel.Text, 2)
                    SearchText = "体重"
                    If IsNumeric(text) = False Then
                        Sortkey = 2
                        text = ProfWeightLabel.Text
                    End If
                Case "血液型"
                    keyname = "ProfBloodType"
                    text = ProfBloodTypeLabel.Text
                    SearchText = "血液型"
                Case "利き手"
                    keyname = "ProfDominantHand"
                    text = ProfDominantHandLabel.Text
                    SearchText = "利き手"
                Case "バスト"
                    keyname = "ProfBust"
                    text = ProfBustLabel.Text
                    SearchText = "バスト"
                    If IsNumeric(text) = False Then
                        Sortkey = 2
                        text = ProfBustLabel.Text
                    End If
                Case "ウエスト"
                    keyname = "ProfWaist"
                    text = ProfWaistLabel.Text
                    SearchText = "ウエスト"
                    If IsNumeric(text) = False Then
                        Sortkey = 2
                        text = ProfWaistLabel.Text
                    End If
                Case "ヒップ"
                    keyname = "ProfHip"
                    text = ProfHipCaptionLabel.Text
                    SearchText = "ヒップ"
                    If IsNumeric(text) = False Then
                        Sortkey = 2
                        text = ProfHipCaptionLabel.Text
                    End If
                Case "誕生日"

                    ' Matches are listed day by day for the current profile's birth month, so the
                    ' list comes out in day order.
                    Sortkey = 1
                    ' "4月3日" gives the month "4".
                    Birthday = Split(ProfBirthdayLabel.Text, "月")(0)
                    ' The LIKE pattern has no wildcard, so each pass matches dates such as "4月3日"
                    ' exactly. Days that no profile has add nothing.
                    For i = 1 To 31
                        For Each ProfitemR In Me.PotentialDBDataSet.IdolProfile.Select("ProfBirthday LIKE '" _
                                                                                      & Birthday.Replace("'", "''") & "月" & i & "日'")
                            ProfItem = New ListViewItem()
                            ' Produces "Name(3日)". ProfileListView_ItemSelectionChanged splits at "(" to
                            ' get the name back.
                            ProfItem.Text = ProfitemR.ProfName & "(" & i & "日)"
                            ProfileListView.Items.Add(ProfItem)
                        Next
                    Next
                    ' Produces a header such as "誕生日→4月(5名)".
                    ProfileListView.Columns.Item(0).Text = ("誕生日→" & Birthday & "月(" & ProfileListView.Items.Count & "名)")
                Case "星座"
                    keyname = "ProfSunSign"
                    text = ProfSunSignLabel.Text
                    SearchText = "星座"
                Case "出身地"
                    keyname = "Profbirthplace"
                    text = ProfBirthplaceLabel.Text
                    SearchText = "出身地"
            End Select

            If Sortkey = 0 Then
                ' Quotes are doubled because DataTable.Select uses them as string delimiters.
                For Each ProfitemD In Me.PotentialDBDataSet.IdolProfile.Select(keyname & " = '" & text.Replace("'", "''") & "'")
                    ProfListItemD = New ListViewItem()
                    ProfListItemD.Text = ProfitemD.ProfName
                    ProfileListView.Items.Add(ProfListItemD)
                Next

                ' The unit that was removed before the query is put back for the header, for
                ' example "年齢→16歳(5名)".
                If SearchText = "年齢" Then
                    text = text & "歳"
                ElseIf SearchText = "身長" Then
                    text = text & "cm"
                ElseIf SearchText = "体重" Then
                    text = text & "kg"
                End If
                ProfileListView.Columns.Item(0).Text = (SearchText & "→" & text & "(" & ProfileListView.Items.Count & "名)")
            ElseIf Sortkey = 2 Then
                ' A non-numeric value is not matched against other profiles. The header shows the
                ' full label text and a count of 1.
                Idolitem = New ListViewItem()
                Idolitem.Text = ProfNameBox.Text
                ProfileListView.Items.Add(Idolitem)
                ProfileListView.Columns.Item(0).Text = (SearchText & "→" & text & "(" & ProfileListView.Items.Count & "名)")

            End If
            ' The header shows the query summary, and clicking it does nothing.
            ProfileListView.HeaderStyle = ColumnHeaderStyle.Nonclickable

            ' -2 makes the ListView size the column itself, and the width read back is the result.
            ' That width is then reduced by 2 pixels.
            ProfileListView.Columns(0).Width = -2
            ProfileListView.Columns(0).Width = ProfileListView.Columns(0).Width - 2

            ProfileListView.EndUpdate()
        Else
            ' Card mode lists every IdolList row whose IdolName equals the current profile name,
            ' grouped in the order SSR, SR, R, N.
            Labels = {ProfAgeCaptionLabel, ProfTypeCaptionLabel, _
                      ProfHeightCaptionLabel, ProfWeightCaptionLabel, _
                      ProfBloodTypeCaptionLabel, ProfDominantHandCaptionLabel, _
                      ProfBustCaptionLabel, ProfWaistCaptionLabel, _
                      Label114, ProfBirthdayCaptionLabel, _
                      ProfSunSignCaptionLabel, ProfBirthplaceCaptionLabel}
            For Each label As Label In Labels
                label.ForeColor = Color.Blue
            Next
            ProfileListView.BeginUpdate()
            ProfileListView.Items.Clear()
            ProfileListView.CheckBoxes = True
            ' Detached so the Checked = True assignments below are not reverted by
            ' ProfileListView_ItemCheck. It is attached again at the end of this branch.
            RemoveHandler ProfileListView.ItemCheck, AddressOf ProfileListView_ItemCheck
            Dim rows As IdolDBDataSet.IdolListRow()
            ' Quotes are doubled because the name is placed inside a DataTable.Select string
            ' literal.
            rows = Me.IdolDBDataSet.IdolList.Select("Rarity = 'SSR'" & " AND " & "IdolName = '" & ProfText.Replace("'", "''") & "'")
            Dim listitemSSR As ListViewItem

            For Each row In rows
                listitemSSR = New ListViewItem()
                listitemSSR.Text = row.SearchName

                ' A card is shown checked when its IdolNum is at least 1. Users cannot change the
                ' checks because ProfileListView_ItemCheck reverts them.
                If row.IdolNum >= 1 Then
                    listitemSSR.Checked = True
                End If
                ProfileListView.Items.Add(listitemSSR)
            Next

            ' The SR cards follow the SSR ones. The R and N blocks below repeat the same pattern.
            rows = Me.IdolDBDataSet.IdolList.Select("Rarity = 'SR'" & " AND " & "IdolName = '" & ProfText.Replace("'", "''") & "'")
            Dim listitemSR As ListViewItem

            For Each row In rows
                listitemSR = New ListViewItem()
                listitemSR.Text = row.SearchName

                If row.IdolNum >= 1 Then
                    listitemSR.Checked = True
                End If
                ProfileListView.Items.Add(listitemSR)
            Next

            rows = Me.IdolDBDataSet.IdolList.Select("Rarity = 'R'" & " AND " & "IdolName = '" & ProfText.Replace("'", "''") & "'")
            Dim listitemR As ListViewItem

            For Each row In rows
                listitemR = New ListViewItem()
                listitemR.Text = row.SearchName

                If row.IdolNum >= 1 Then
                    listitemR.Checked = True
                End If
                ProfileListView.Items.Add(listitemR)
            Next

            rows = Me.IdolDBDataSet.IdolList.Select("Rarity = 'N'" & " AND " & "IdolName = '" & ProfText.Replace("'", "''") & "'")
            Dim listitemN As ListViewItem

            For Each row In rows
                listitemN = New ListViewItem()
                listitemN.Text = row.SearchName

                If row.IdolNum >= 1 Then
                    listitemN.Checked = True
                End If
                ProfileListView.Items.Add(listitemN)
            Next
            ' Card mode hides the header entirely.
            ProfileListView.HeaderStyle = ColumnHeaderStyle.None

            ProfileListView.Columns(0).Width = -2
            ProfileListView.Columns(0).Width = ProfileListView.Columns(0).Width - 2

            ProfileListView.EndUpdate()
            AddHandler ProfileListView.ItemCheck, AddressOf ProfileListView_ItemCheck
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Shows btn labelled with a profile name and tinted by that profile's type.
    ''' </summary>
    Public Sub DrawIntroBtn(ByVal txt As String, ByVal btn As Button)

        btn.Text = txt

        ' txt must be an existing ProfName, or the Nothing returned here throws on .ProfType.
        Dim idolproftype As String = PotentialDBDataSet.IdolProfile.FindByProfName(txt).ProfType

        ' A type other than these three leaves the button's previous BackColor unchanged.
        Select Case idolproftype
            Case "キュート"
                btn.BackColor = Color.LavenderBlush
            Case "クール"
                btn.BackColor = Color.AliceBlue
            Case "パッション"
                btn.BackColor = Color.FloralWhite
        End Select

        btn.Visible = True
    End Sub

    ''' <summary>
    ''' Does the same as DrawIntroBtn and also shows lbl with the profile's Intro1Theme.
    ''' </summary>
    Public Sub DrawInvIntroBtn(ByVal txt As String, ByVal btn As Button, ByVal lbl As Label)

        btn.Text = txt

        Dim idolproftype As String = PotentialDBDataSet.IdolProfile.FindByProfName(txt).ProfType

        Select Case idolproftype
            Case "キュート"
                btn.BackColor = Color.LavenderBlush
            Case "クール"
                btn.BackColor = Color.AliceBlue
            Case "パッション"
                btn.BackColor = Color.FloralWhite
        End Select

        btn.Visible = True

        ' txt must also exist as an IntroName in IdolIntroduce, or this lookup throws.
        lbl.Text = PotentialDBDataSet.IdolIntroduce.FindByIntroName(txt).Intro1Theme

        lbl.Visible = True
    End Sub

    ''' <summary>
    ''' All fourteen buttons share this handler and copy their caption into ComboBox1.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click
        ' ComboBox1 gets focus before its Text is set.
        ComboBox1.Select()
        ComboBox1.Text = sender.text
    End Sub

End Class
