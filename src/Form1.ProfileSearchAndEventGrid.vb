' Links a name combo box, a profile text box, a profile tab control and an event grid on the form.
' Typing a name in ComboBox1 fills the introduction buttons from its IdolIntroduce row and copies
' the name into ProfNameBox. That change loads the IdolProfile row into labels, lists the name's
' IdolList rows by rarity into CheckedListBox7 and ProfileListView, and writes the name back to
' ComboBox1 unless it is one of four fixed names. Selecting tab 2 or 3 takes the next
' "&"-separated name from a tab page Tag, advancing the counters ProfTabSplit and ProfTabSplit2,
' and returns to the tab stored in ProfTabId by the Click handler. Edits, clicks and combo
' selections in DataGridView3 all call EventPointCalc, which picks a calculation from Button1's
' caption.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '誕生日

    '更新停止のシステムコール

    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs) Handles ComboBox1.TextChanged
        '親密度TLP
        EnableDoubleBuffering(TableLayoutPanel6)
        ' Holds the introduction row for the typed name; stays Nothing when the name has no row.
        Dim IntroduceSingleRow As PotentialDBDataSet.IdolIntroduceRow
        Dim NameIntroduce = Me.ComboBox1.Text
        ' The profile box is updated before the lookup, so the profile handler runs even when the
        ' name has no introduction row.
        Me.ProfNameBox.Text = Me.ComboBox1.Text

        ' The typed-dataset FindBy method looks the name up by key and returns Nothing when no row
        ' matches.
        IntroduceSingleRow = Me.PotentialDBDataSet.IdolIntroduce.FindByIntroName(NameIntroduce)
        ' For an unknown name the introduction buttons and labels keep whatever the previous name
        ' put there. The exit comes before SuspendLayout, so no layout suspension is left open.
        If IntroduceSingleRow Is Nothing Then
            Exit Sub
        End If

        ' Layout is suspended while up to fourteen buttons and seven labels change, and resumed
        ' once at the end.
        TableLayoutPanel6.SuspendLayout()


        Me.Label94.Text = IntroduceSingleRow.Intro1Theme
        Me.Label102.Text = IntroduceSingleRow.Intro1Text

        ' Intro1Idol1 through Intro1Idol7 map in order to Button8 through Button14. A null column
        ' hides the button and blanks its text, so a shorter list does not leave stale names from
        ' the previous row. A non-null value goes to DrawIntroBtn with its button.
        If IntroduceSingleRow.IsIntro1Idol1Null Then
            Me.Button8.Visible = False
            Me.Button8.Text = ""
        Else
            DrawIntroBtn(IntroduceSingleRow.Intro1Idol1, Me.Button8)
        End If

        If IntroduceSingleRow.IsIntro1Idol2Null Then
            Me.Button9.Visible = False
            Me.Button9.Text = ""
        Else
            DrawIntroBtn(IntroduceSingleRow.Intro1Idol2, Me.Button9)
        End If

        If IntroduceSingleRow.IsIntro1Idol3Null Then
            Me.Button10.Visible = False
            Me.Button10.Text = ""
        Else
            DrawIntroBtn(IntroduceSingleRow.Intro1Idol3, Me.Button10)
        End If

        If IntroduceSingleRow.IsIntro1Idol4Null Then
            Me.Button11.Visible = False
            Me.Button11.Text = ""
        Else
            DrawIntroBtn(IntroduceSingleRow.Intro1Idol4, Me.Button11)
        End If

        If IntroduceSingleRow.IsIntro1Idol5Null Then
            Me.Button12.Visible = False
            Me.Button12.Text = ""
        Else
            DrawIntroBtn(IntroduceSingleRow.Intro1Idol5, Me.Button12)
        End If

        If IntroduceSingleRow.IsIntro1Idol6Null Then
            Me.Button13.Visible = False
            Me.Button13.Text = ""
        Else
            DrawIntroBtn(IntroduceSingleRow.Intro1Idol6, Me.Button13)
        End If

        If IntroduceSingleRow.IsIntro1Idol7Null Then
            Me.Button14.Visible = False
            Me.Button14.Text = ""
        Else
            DrawIntroBtn(IntroduceSingleRow.Intro1Idol7, Me.Button14)
        End If


        ' Each inverse slot drives a button and a label together, and a null column hides and
        ' blanks both. Slots 2 and 3 go to Button17 and Button16 in that order, not in
        ' button-number order.
        If IntroduceSingleRow.IsInvIntro1IdolNull Then
            Me.Button15.Visible = False
            Me.Button15.Text = ""
            Me.Label95.Visible = False
            Me.Label95.Text = ""
        Else
            DrawInvIntroBtn(IntroduceSingleRow.InvIntro1Idol, Me.Button15, Me.Label95)
        End If
        If IntroduceSingleRow.IsInvIntro2IdolNull Then
            Me.Button17.Visible = False
            Me.Button17.Text = ""
            Me.Label96.Visible = False
            Me.Label96.Text = ""
        Else
            DrawInvIntroBtn(IntroduceSingleRow.InvIntro2Idol, Me.Button17, Me.Label96)
        End If
        If IntroduceSingleRow.IsInvIntro3IdolNull Then
            Me.Button16.Visible = False
            Me.Button16.Text = ""
            Me.Label97.Visible = False
            Me.Label97.Text = ""
        Else
            DrawInvIntroBtn(IntroduceSingleRow.InvIntro3Idol, Me.Button16, Me.Label97)
        End If
        If IntroduceSingleRow.IsInvIntro4IdolNull Then
            Me.Button18.Visible = False
            Me.Button18.Text = ""
            Me.Label98.Visible = False
            Me.Label98.Text = ""
        Else
            DrawInvIntroBtn(IntroduceSingleRow.InvIntro4Idol, Me.Button18, Me.Label98)
        End If
        If IntroduceSingleRow.IsInvIntro5IdolNull Then
            Me.Button19.Visible = False
            Me.Button19.Text = ""
            Me.Label99.Visible = False
            Me.Label99.Text = ""
        Else
            DrawInvIntroBtn(IntroduceSingleRow.InvIntro5Idol, Me.Button19, Me.Label99)
        End If
        If IntroduceSingleRow.IsInvIntro6IdolNull Then
            Me.Button20.Visible = False
            Me.Button20.Text = ""
            Me.Label100.Visible = False
            Me.Label100.Text = ""
        Else
            DrawInvIntroBtn(IntroduceSingleRow.InvIntro6Idol, Me.Button20, Me.Label100)
        End If
        If IntroduceSingleRow.IsInvIntro7IdolNull Then
            Me.Button21.Visible = False
            Me.Button21.Text = ""
            Me.Label101.Visible = False
            Me.Label101.Text = ""
        Else
            DrawInvIntroBtn(IntroduceSingleRow.InvIntro7Idol, Me.Button21, Me.Label101)
        End If

        TableLayoutPanel6.ResumeLayout()
    End Sub


    Private Sub ProfNameBox_TextChanged(sender As Object, e As EventArgs) Handles ProfNameBox.TextChanged
        'プロフィール
        EnableDoubleBuffering(ProfileTLP)
        ' Stays Nothing when the name has no profile row.
        Dim ProfileSingleRow As PotentialDBDataSet.IdolProfileRow
        Dim NameProf = Me.ProfNameBox.Text
        Dim ProfSelectedIndex As Integer
        ' These four names get index 0 and every other name gets 1. Only index 1 copies the name
        ' back to ComboBox1, so for the four names the introduction panel keeps its previous
        ' contents.
        If NameProf = "ルーキートレーナー" OrElse NameProf = "トレーナー" OrElse
           NameProf = "ベテラントレーナー" OrElse NameProf = "マスタートレーナー" Then
            ProfSelectedIndex = 0
        Else
            ProfSelectedIndex = 1
        End If

        If ProfSelectedIndex <> 0 Then
            ' When the edit came from ComboBox1, the two texts already match here, so this
            ' assignment does not start another round of the combo box handler.
            Me.ComboBox1.Text = Me.ProfNameBox.Text
        End If

        'テキストボックス
        ProfileSingleRow = Me.PotentialDBDataSet.IdolProfile.FindByProfName(NameProf)
        ' Without a profile row, every label and both lists keep the previous name's data.
        If ProfileSingleRow Is Nothing Then
            Exit Sub
        End If

        ProfileTLP.SuspendLayout()
        ' From here on, text labels are overwritten directly. Numeric fields are only overwritten
        ' when non-zero.
        Me.ProfKanaLabel.Text = ProfileSingleRow.ProfKana

        '年齢
        If ProfileSingleRow.ProfAge <> 0 Then
            Me.ProfAgeLabel.Text = ProfileSingleRow.ProfAge & "歳"
        Else
            ' An age of 0 counts as missing. Only one name gets fixed text; for any other name
            ' with 0, the label keeps the previous profile's age.
            Select Case NameProf
                Case "安部菜々"
                    Me.ProfAgeLabel.Text = "永遠の17歳"
            End Select
        End If

        'Type
        Me.ProfTypeLabel.Text = ProfileSingleRow.ProfType

        ' The type chooses Panel13's background. A type other than these three leaves the previous
        ' color in place.
        Select Case ProfileSingleRow.ProfType
            Case "キュート"
                Panel13.BackColor = Color.LavenderBlush
            Case "クール"
                Panel13.BackColor = Color.AliceBlue
            Case "パッション"
                Panel13.BackColor = Color.FloralWhite
        End Select

        '身長
        Me.ProfHeightLabel.Text = ProfileSingleRow.ProfHeight & "cm"

        '体重
        If ProfileSingleRow.ProfWeight <> 0 Then
            Me.ProfWeightLabel.Text = ProfileSingleRow.ProfWeight & "kg"
        Else
            ' A weight of 0 gets replacement text for one name only; for other names the old label
            ' text stays.
            Select Case NameProf
                Case "佐藤心"
                    Me.ProfWeightLabel.Text = "ダイエットちゅう"
            End Select
        End If

        '血液型
        Me.ProfBloodTypeLabel.Text = ProfileSingleRow.ProfBloodType

        '利き手
        Me.ProfDominantHandLabel.Text = ProfileSingleRow.ProfDominantHand

        'バスト
        If ProfileSingleRow.ProfBust <> 0 Then
            Me.ProfBustLabel.Text = ProfileSingleRow.ProfBust
        Else
            ' Bust, waist and hip follow the same rule: 0 means missing, three names get fixed
            ' text, and any other name keeps the previous value. The integers are converted to
            ' text on assignment.
            Select Case NameProf
                Case "大沼くるみ"
                    Me.ProfBustLabel.Text = "おっきい"
                Case "佐藤心"
                    Me.ProfBustLabel.Text = "ぼんっ"
                Case "双葉杏"
                    Me.ProfBustLabel.Text = "？"
            End Select
        End If

        'Waist
        If ProfileSingleRow.ProfWaist <> 0 Then
            Me.ProfWaistLabel.Text = ProfileSingleRow.ProfWaist
        Else
            Select Case NameProf
                Case "大沼くるみ"
                    Me.ProfWaistLabel.Text = "ふつう"
                Case "佐藤心"
                    Me.ProfWaistLabel.Text = "きゅっ"
                Case "双葉杏"
                    Me.ProfWaistLabel.Text = "？"
            End Select
        End If

        'Hip
        If ProfileSingleRow.ProfHip <> 0 Then
            Me.ProfHipCaptionLabel.Text = ProfileSingleRow.ProfHip
        Else
            Select Case NameProf
                Case "大沼くるみ"
                    Me.ProfHipCaptionLabel.Text = "まぁまぁ"
                Case "佐藤心"
                    Me.ProfHipCaptionLabel.Text = "ぼんっ♪"
                Case "双葉杏"
                    Me.ProfHipCaptionLabel.Text = "？"
            End Select
        End If

        '誕生日
        Me.ProfBirthdayLabel.Text = ProfileSingleRow.ProfBirthday

        '星座
        Me.ProfSunSignLabel.Text = ProfileSingleRow.ProfSunSign

        '出身地
        Me.ProfBirthplaceLabel.Text = ProfileSingleRow.ProfBirthplace

        '趣味
        Me.ProfHobbyLabel.Text = ProfileSingleRow.ProfHobby


        ' BeginUpdate and EndUpdate bracket the clear and refill, so the list is redrawn once
        ' rather than per item.
        Me.CheckedListBox7.BeginUpdate()
        Me.CheckedListBox7.Items.Clear()

        ' Four queries run in the order SSR, SR, R, N, so the list is grouped by rarity in that
        ' order. The name is placed inside single quotes in the filter text. An item is checked
        ' when IdolNum is at least 1, so IdolNum 0 gives unchecked and 2 gives checked.
        Dim rowsIdolListA As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("Rarity = 'SSR' AND IdolName = '" & NameProf & "'")
        Dim IdolListRowA As IdolDBDataSet.IdolListRow
        For Each IdolListRowA In rowsIdolListA
            Dim CheckList3 As Boolean
            If IdolListRowA.IdolNum >= 1 Then
                CheckList3 = True
            Else
                CheckList3 = False
            End If
            Me.CheckedListBox7.Items.Add(IdolListRowA.SearchName, CheckList3)
        Next
        Dim rowsIdolListA2 As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("Rarity = 'SR' AND IdolName = '" & NameProf & "'")
        Dim IdolListRowA2 As IdolDBDataSet.IdolListRow
        For Each IdolListRowA2 In rowsIdolListA2
            Dim CheckList3 As Boolean
            If IdolListRowA2.IdolNum >= 1 Then
                CheckList3 = True
            Else
                CheckList3 = False
            End If
            Me.CheckedListBox7.Items.Add(IdolListRowA2.SearchName, CheckList3)
        Next
        Dim rowsIdolListA3 As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("Rarity = 'R' AND IdolName = '" & NameProf & "'")
        Dim IdolListRowA3 As IdolDBDataSet.IdolListRow
        For Each IdolListRowA3 In rowsIdolListA3
            Dim CheckList3 As Boolean
            If IdolListRowA3.IdolNum >= 1 Then
                CheckList3 = True
            Else
                CheckList3 = False
            End If
            Me.CheckedListBox7.Items.Add(IdolListRowA3.SearchName, CheckList3)
        Next
        Dim rowsIdolListA4 As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("Rarity = 'N' AND IdolName = '" & NameProf & "'")
        Dim IdolListRowA4 As IdolDBDataSet.IdolListRow
        For Each IdolListRowA4 In rowsIdolListA4
            Dim CheckList3 As Boolean
            If IdolListRowA4.IdolNum >= 1 Then
                CheckList3 = True
            Else
                CheckList3 = False
            End If
            Me.CheckedListBox7.Items.Add(IdolListRowA4.SearchName, CheckList3)
        Next
        Me.CheckedListBox7.EndUpdate()


        ' Profile layout resumes here, before the list view is filled.
        ProfileTLP.ResumeLayout()

        '所持アイドルLV
        Me.ProfileListView.CheckBoxes = False
        Me.ProfileListView.HeaderStyle = ColumnHeaderStyle.None
        Me.ProfileListView.BeginUpdate()
        Me.ProfileListView.Items.Clear()
        Me.ProfileListView.CheckBoxes = True
        ' The ItemCheck handler is detached while items are added and checked, so restoring the
        ' owned state does not run ProfileListView_ItemCheck. It is attached again at the end.
        RemoveHandler Me.ProfileListView.ItemCheck, AddressOf ProfileListView_ItemCheck

        ' Every profile load resets these caption labels to blue.
        Dim ProfileListViewLabels() As Label = {ProfAgeCaptionLabel, ProfTypeCaptionLabel, ProfHeightCaptionLabel, ProfWeightCaptionLabel,
                           ProfBloodTypeCaptionLabel, ProfDominantHandCaptionLabel, ProfBustCaptionLabel, ProfWaistCaptionLabel,
                           Label114, ProfBirthdayCaptionLabel, ProfSunSignCaptionLabel, ProfBirthplaceCaptionLabel}
        For Each LabelText As Label In ProfileListViewLabels
            LabelText.ForeColor = Color.Blue
        Next

        ' The list view repeats the same four rarity queries and order as CheckedListBox7. Each
        ' item is added first and checked afterwards. With the ItemCheck handler detached, that
        ' check only restores the owned state.
        Dim rowsIdolListB1 As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("Rarity = 'SSR' AND IdolName = '" & NameProf & "'")
        Dim NewProfLvSsr As IdolDBDataSet.IdolListRow
        For Each NewProfLvSsr In rowsIdolListB1
            Dim newViewItemSSR As New ListViewItem
            newViewItemSSR.Text = NewProfLvSsr.SearchName
            Me.ProfileListView.Items.Add(newViewItemSSR)
            If NewProfLvSsr.IdolNum >= 1 Then
                newViewItemSSR.Checked = True
            End If
        Next


        Dim rowsIdolListB2 As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("Rarity = 'SR' AND IdolName = '" & NameProf & "'")
        Dim NewProfLvSr As IdolDBDataSet.IdolListRow
        For Each NewProfLvSr In rowsIdolListB2
            Dim newViewItemSR As New ListViewItem
            newViewItemSR.Text = NewProfLvSr.SearchName
            Me.ProfileListView.Items.Add(newViewItemSR)
            If NewProfLvSr.IdolNum >= 1 Then
                newViewItemSR.Checked = True
            End If
        Next


        Dim rowsIdolListB3 As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("Rarity = 'R' AND IdolName = '" & NameProf & "'")
        Dim NewProfLvR As IdolDBDataSet.IdolListRow
        For Each NewProfLvR In rowsIdolListB3
            Dim newViewItemR As New ListViewItem
            ' For R rows the item is added before its text is set. The other three groups set the
            ' text first.
            Me.ProfileListView.Items.Add(newViewItemR)
            newViewItemR.Text = NewProfLvR.SearchName
            If NewProfLvR.IdolNum >= 1 Then
                newViewItemR.Checked = True
            End If
        Next


        Dim rowsIdolListB4 As IdolDBDataSet.IdolListRow() = Me.IdolDBDataSet.IdolList.Select("Rarity = 'N' AND IdolName = '" & NameProf & "'")
        Dim NewProfLvN As IdolDBDataSet.IdolListRow
        For Each NewProfLvN In rowsIdolListB4
            Dim newViewItemN As New ListViewItem
            newViewItemN.Text = NewProfLvN.SearchName
            Me.ProfileListView.Items.Add(newViewItemN)
            If NewProfLvN.IdolNum >= 1 Then
                newViewItemN.Checked = True
            End If
        Next
        ' A width of -2 asks the list view to size the column to its header, or, for the last
        ' column, to fill the remaining width. Reading Width back gives the real pixel size, so a
        ' fill of 180 ends at 178.
        Me.ProfileListView.Columns(0).Width = -2
        Me.ProfileListView.Columns(0).Width = Me.ProfileListView.Columns(0).Width - 2
        Me.ProfileListView.EndUpdate()
        ' Re-attaching after EndUpdate means later user clicks on the check boxes reach
        ' ProfileListView_ItemCheck again.
        AddHandler Me.ProfileListView.ItemCheck, AddressOf ProfileListView_ItemCheck
    End Sub

    'Sub で宣言
    Private Sub ProfileTabControl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ProfileTabControl.SelectedIndexChanged
        '選択されたタブの場所によって処理を変える
        Dim BirthDaySubject As String = ""
        ' With four tabs, index 2 reads the Tag of BitrhdayTabPage. With three tabs, index 2 reads
        ' NextBirthdayTabPage's Tag, and index 3 always reads it. Other tabs exit without changes.
        If Me.ProfileTabControl.SelectedIndex = 2 Then
            If Me.ProfileTabControl.TabCount = 4 Then
                Dim TabSplitAry() As String
                TabSplitAry = Split(Me.BitrhdayTabPage.Tag, "&")
                ' Each visit advances the counter and wraps to 1 after the last name. For a Tag of
                ' "A & B", starting from 0, the counter runs 1, 2, then 3, which wraps to 1,
                ' giving A, B, A. Trim removes the spaces around each "&".
                ProfTabSplit += 1
                If ProfTabSplit >= TabSplitAry.Length + 1 Then
                    ProfTabSplit = 1
                End If
                BirthDaySubject = TabSplitAry(ProfTabSplit - 1).Trim
            ElseIf Me.ProfileTabControl.TabCount = 3 Then
                Dim TabSplitAry() As String
                TabSplitAry = Split(Me.NextBirthdayTabPage.Tag, "&")
                ProfTabSplit2 += 1
                If ProfTabSplit2 >= TabSplitAry.Length + 1 Then
                    ProfTabSplit2 = 1
                End If
                BirthDaySubject = TabSplitAry(ProfTabSplit2 - 1).Trim
            End If
        ElseIf Me.ProfileTabControl.SelectedIndex = 3 Then
            Dim TabSplitAry() As String
            TabSplitAry = Split(Me.NextBirthdayTabPage.Tag, "&")
            ProfTabSplit2 += 1
            If ProfTabSplit2 >= TabSplitAry.Length + 1 Then
                ProfTabSplit2 = 1
            End If
            BirthDaySubject = TabSplitAry(ProfTabSplit2 - 1).Trim
        Else
            Exit Sub
        End If

        'プロフィール名と登場人物名を変更
        Dim SelectIndex As Integer
        ' The same four fixed names as in the profile handler, with the index values the other way
        ' round: here 1 marks them.
        If BirthDaySubject = "ルーキートレーナー" OrElse BirthDaySubject = "トレーナー" OrElse
                    BirthDaySubject = "ベテラントレーナー" OrElse BirthDaySubject = "マスタートレーナー" Then
            SelectIndex = 1
        Else
            SelectIndex = 0
        End If
        If SelectIndex <> 0 Then
            ' Fixed names only update the profile box and jump to tab 0.
            Me.ProfNameBox.Text = BirthDaySubject
            Me.ProfileTabControl.SelectedIndex = 0
        Else
            ' Other names update both boxes and return to the tab last stored by the Click
            ' handler. Setting SelectedIndex raises this handler again, which exits at once for
            ' tabs 0 and 1.
            Me.ProfNameBox.Text = BirthDaySubject
            Me.ComboBox1.Text = BirthDaySubject
            Me.ProfileTabControl.SelectedIndex = ProfTabId
        End If

    End Sub

    ''' <summary>
    ''' ProfTabId is the tab restored after a name is taken from a birthday tab.
    ''' </summary>
    Private Sub ProfileTabControl_Click(sender As Object, e As EventArgs) Handles ProfileTabControl.Click
        'タブのクリック位置を記録

        Me.ProfTabId = Me.ProfileTabControl.SelectedIndex

    End Sub

    ''' <summary>
    ''' Only the three combo columns get a SelectedIndexChanged hook, so choosing an item
    ''' recalculates immediately rather than waiting for the edit to end.
    ''' </summary>
    Private Sub DataGridView3_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView3.EditingControlShowing
        If TypeOf (e.Control) Is DataGridViewComboBoxEditingControl Then

            Dim dgv As DataGridView = CType(sender, DataGridView)

            'ComboBoxEditingControlならば
            If dgv.CurrentCell.OwningColumn.Name = "Column29" OrElse
                dgv.CurrentCell.OwningColumn.Name = "Column31" OrElse dgv.CurrentCell.OwningColumn.Name = "Column32" Then

                'ComboBoxEditingControlを取得
                dataGridViewComboBox = DirectCast(e.Control,
                   DataGridViewComboBoxEditingControl)

                'SelectedIndexChangedイベントハンドラを追加する
                AddHandler dataGridViewComboBox.SelectedIndexChanged,
                    New EventHandler(AddressOf dataGridViewComboBox_SelectedIndexChanged)
            End If
        End If
    End Sub

    Private Sub DataGridView3_CellEndEdit(ByVal sender As Object,
    ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellEndEdit

        ' The grid reuses its editing control. Detaching here keeps the hook from being attached a
        ' second time on the next combo edit. The check for Nothing covers edits in columns that
        ' never set the field.
        If Not (dataGridViewComboBox Is Nothing) Then
            'SelectedIndexChangedイベントハンドラを削除する
            RemoveHandler dataGridViewComboBox.SelectedIndexChanged,
                AddressOf dataGridViewComboBox_SelectedIndexChanged
            dataGridViewComboBox = Nothing
        End If
        ' Every finished edit recalculates, whatever its column.
        EventPointCalc()
    End Sub

    Private Sub DataGridView3_CellValueChanged(ByVal sender As Object,
        ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellValueChanged

        ' Only changes in columns 0 to 5 recalculate; higher columns do not affect the points.
        If Not e.ColumnIndex > 5 Then
            EventPointCalc()
        End If
    End Sub

    Private Sub DataGridView3_CellEnter(ByVal sender As Object,
        ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellEnter

        Dim dgv As DataGridView = CType(sender, DataGridView)

        ' On entering one of the three combo columns, F4, the grid's key for opening a combo
        ' cell's drop-down, is sent so the list opens without a second click.
        If dgv.Columns(e.ColumnIndex).Name = "Column29" OrElse
           dgv.Columns(e.ColumnIndex).Name = "Column31" OrElse
           dgv.Columns(e.ColumnIndex).Name = "Column32" Then

            'セルがDataGridViewComboBoxCellならば
            If TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then

                'CurrentCellのドロップダウンリストを表示する
                SendKeys.Send("{F4}")

            End If
        End If
    End Sub

    Private Sub DataGridView3_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView3.CellMouseClick
        ' A click on column 0 or 5 flips the Boolean in the current row, which is the clicked row.
        ' Header clicks have row index -1 and toggle nothing.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex = 0 Then
            If Me.DataGridView3.CurrentRow.Cells(0).Value Then
                Me.DataGridView3.CurrentRow.Cells(0).Value = False
            Else
                Me.DataGridView3.CurrentRow.Cells(0).Value = True
            End If
        ElseIf e.RowIndex >= 0 AndAlso e.ColumnIndex = 5 Then
            If Me.DataGridView3.CurrentRow.Cells(5).Value Then
                Me.DataGridView3.CurrentRow.Cells(5).Value = False
            Else
                Me.DataGridView3.CurrentRow.Cells(5).Value = True
            End If
        End If
        ' Recalculation also runs for row-header clicks, whose column index is -1, since -1 is not
        ' greater than 5.
        If e.ColumnIndex <= 5 Then
            EventPointCalc()
        End If

    End Sub
    ''' <summary>
    ''' Besides the combo hook attached in EditingControlShowing, this handler also runs on
    ''' NumericUpDown12 and NumericUpDown13 value changes.
    ''' </summary>
    Private Sub dataGridViewComboBox_SelectedIndexChanged(
        ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown12.ValueChanged, NumericUpDown13.ValueChanged
        EventPointCalc()
    End Sub

    ''' <summary>
    ''' The mode is read from Button1's caption. A caption matching none of the three cases runs no
    ''' calculation.
    ''' </summary>
    Public Sub EventPointCalc()
        Select Case Button1.Text
            Case "モード：アタポン"
                EventPointCalcAtapon()
            Case "モード：グルーブ"
                EventPointCalcGroove()
            Case "モード：パレード"
                EventPointCalcParade()
        End Select

    End Sub

End Class
