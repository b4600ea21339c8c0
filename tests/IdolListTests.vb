''' <summary>
''' The idol list: its six filters, the count and skill-level edits, adding and deleting a user
''' idol, and the potential edits (grid and the three context menus).
''' </summary>
Public Class IdolListTests

    ''' <summary>The SearchNames the idol grid shows, in its order.</summary>
    Private Shared Function Shown(f As CGCalc.Form1) As List(Of String)
        ' Reads the grid's rows rather than the data table, so the result reflects whatever filter
        ' the binding source currently applies; CStr turns each SearchName cell into a string for
        ' list comparison.
        Return f.IdolDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(f.SearchName.Name).Value)).ToList()
    End Function

    ''' <summary>
    ''' First throws InvalidOperationException when no row holds the value, so a missing card fails
    ''' the test at this call rather than later with a null row.
    ''' </summary>
    Private Shared Function RowOf(grid As DataGridView, column As String, value As String) As DataGridViewRow
        Return grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(column).Value) = value)
    End Function

    ''' <summary>Types text into a grid cell the way a user does: select, edit, commit.</summary>
    Private Shared Sub Edit(grid As DataGridView, row As DataGridViewRow, column As String, text As String)
        ' CurrentCell has to be set first because BeginEdit opens the editor on the current cell;
        ' EndEdit then commits the text through the grid's own parse and validation events, so the
        ' form's edit handlers run as they would for typing.
        grid.CurrentCell = row.Cells(column)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
    End Sub

    ''' <summary>Selects the idol's grid row alone, as a click on it does.</summary>
    Private Shared Sub SelectIdol(f As CGCalc.Form1, searchName As String)
        ' Clearing first leaves exactly one selected row, because the menu and button actions
        ' these tests drive act on the grid's selection.
        f.IdolDataGridView.ClearSelection()
        RowOf(f.IdolDataGridView, f.SearchName.Name, searchName).Selected = True
    End Sub

    ''' <summary>
    ''' Same idea for the member grid: only the row at this index stays selected, so the member
    ''' menus act on that slot.
    ''' </summary>
    Private Shared Sub SelectMember(f As CGCalc.Form1, index As Integer)
        f.MemberDataGridView.ClearSelection()
        f.MemberDataGridView.Rows(index).Selected = True
    End Sub

    <Fact>
    Public Sub EachFilterShowsOnlyItsRows()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Dim list = f.IdolDBDataSet.IdolList
                             ' With every filter on its first item (全て), all 21 cards of the made
                             ' data are listed.
                             Assert.Equal(21, Shown(f).Count)
                             ' Picks the item and compares the grid with the cards that must show.
                             Dim check = Sub(box As ToolStripComboBox, item As String, keep As Func(Of CGCalc.IdolDBDataSet.IdolListRow, Boolean))
                                             box.SelectedIndex = box.Items.IndexOf(item)
                                             Dim expected = list.Where(keep).Select(Function(r) r.SearchName).ToList()
                                             ' The range check makes sure each filter actually
                                             ' narrows the list: it must keep at least one card
                                             ' and drop at least one of the 21.
                                             Assert.InRange(expected.Count, 1, 20)
                                             ' A non-empty Filter string shows that the narrowing
                                             ' comes from the binding source and not from rows
                                             ' being removed.
                                             Assert.NotEqual("", f.IdolListBindingSource.Filter)
                                             Assert.Equal(expected, Shown(f))
                                             ' Back to 全て shows every row again.
                                             box.SelectedIndex = 0
                                             Assert.Equal(21, Shown(f).Count)
                                         End Sub
                             check(f.RaritySelect, "SR以上", Function(r) r.Rarity = "SSR" OrElse r.Rarity = "SR")
                             check(f.TypeSelect, "クール", Function(r) r.IdolType = "クール")
                             check(f.CenterSelect, "アピール系全て", Function(r) {"全アピール", "ボーカル", "ダンス", "ビジュアル"}.Contains(r.SklTgt))
                             check(f.AbilitySelect, "フォーカス", Function(r) r.AblTgt.EndsWith("フォーカス"))
                             ' A count of zero or below counts as not owned (未所属).
                             check(f.OtherSelect, "未所属", Function(r) r.IdolNum <= 0)
                             ' Backup3 holds the kana (the add test fills it from the kana box),
                             ' so its first character decides the あ行 group.
                             check(f.SearchSelect, "あ行", Function(r) "あいうえお".Contains(r.Backup3(0)))
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub SeveralFiltersNarrowTogetherAndFreeTextSearchesNameAndKana()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' The three filters combine with AND, so only owned Passion cards of
                             ' SR or SSR remain.
                             f.RaritySelect.SelectedIndex = f.RaritySelect.Items.IndexOf("SR以上")
                             f.TypeSelect.SelectedIndex = f.TypeSelect.Items.IndexOf("パッション")
                             f.OtherSelect.SelectedIndex = f.OtherSelect.Items.IndexOf("所属")
                             ' SSR 紅葉のリズム and R はじまりの一歩 are Passion too, but one is not owned and
                             ' the other is an R.
                             Assert.Equal({"SSR[向日葵マーチ]夏目ひまり", "SR[夕焼けダッシュ]橘ことね", "SR[水しぶきの午後]赤城かえで"}, Shown(f))
                             ' Free text is a substring of the name or of the kana.
                             f.SearchSelect.Text = "かえで"
                             Assert.Equal({"SR[水しぶきの午後]赤城かえで"}, Shown(f))
                             f.SearchSelect.Text = "夏目"
                             Assert.Equal({"SSR[向日葵マーチ]夏目ひまり"}, Shown(f))
                             ' Resetting the three combo boxes leaves the free text 夏目 in force,
                             ' so both cards of that idol appear, the R one included.
                             f.RaritySelect.SelectedIndex = 0
                             f.TypeSelect.SelectedIndex = 0
                             f.OtherSelect.SelectedIndex = 0
                             Assert.Equal({"SSR[向日葵マーチ]夏目ひまり", "R[はじまりの一歩]夏目ひまり"}, Shown(f))
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub SearchTextWithQuoteBracketOrWildcardIsTakenLiterally()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' Unescaped, a quote or a bracket breaks the filter expression (an
                             ' exception) and a * or % matches every row.
                             For Each typed In {"'", "こはる'", "[", "]", "[こ]", "*", "%", "こ*る"}
                                 f.SearchSelect.Text = typed
                                 Assert.Empty(Shown(f))
                             Next
                             f.SearchSelect.Text = "こはる"
                             ' Three cards contain こはる, so an ordinary search still works after
                             ' the special characters were tried.
                             Assert.Equal(3, Shown(f).Count)
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub CountAndSkillLevelEditsAreClampedAndRecounted()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Dim g = f.IdolDataGridView
                             Const Name As String = "SSR[春風のステップ]朝比奈こはる"
                             ' FindBySearchName returns the typed data row, so the test can check
                             ' the stored values behind the grid and not only the displayed text.
                             Dim card = f.IdolDBDataSet.IdolList.FindBySearchName(Name)
                             Dim row = RowOf(g, f.SearchName.Name, Name)
                             ' 26 copies in the made data, one of them this card.
                             Assert.Equal("26", f.StatisticsTotal0.Text)
                             ' 1500 is clamped to 999, and the total becomes 26 − 1 + 999 = 1024.
                             Edit(g, row, f.IdolNum.Name, "1500")
                             Assert.Equal(999D, card.IdolNum)
                             Assert.Equal("1024", f.StatisticsTotal0.Text)
                             ' A negative count is clamped to 0, so the total drops to 26 − 1 + 0
                             ' = 25.
                             Edit(g, row, f.IdolNum.Name, "-4")
                             Assert.Equal(0D, card.IdolNum)
                             Assert.Equal("25", f.StatisticsTotal0.Text)
                             Edit(g, row, f.IdolNum.Name, "7")
                             Assert.Equal(7D, card.IdolNum)
                             ' Skill levels stay within 1 to 12: 20 is stored as 12 and 0 as 1,
                             ' while 9 is kept as typed.
                             Edit(g, row, f.AblLv.Name, "20")
                             Assert.Equal(12D, card.AblLv)
                             Edit(g, row, f.AblLv.Name, "0")
                             Assert.Equal(1D, card.AblLv)
                             Edit(g, row, f.AblLv.Name, "9")
                             Assert.Equal(9D, card.AblLv)

                             ' A card without a skill (no AblTgt) keeps no skill level.
                             f.MemberTab.SelectedTab = f.DataEditTabPage
                             ' No nickname is given, so the key becomes "User" + rarity + name:
                             ' UserN試験みずき.
                             f.AddIdol_RarityComboBox.Text = "N"
                             f.AddIdol_IdolTypeComboBox.Text = "クール"
                             f.AddIdol_IdolNameTextBox.Text = "試験みずき"
                             f.AddIdolButton.PerformClick()
                             Dim plain = f.IdolDBDataSet.IdolList.FindBySearchName("UserN試験みずき")
                             ' The edit goes through the grid like any other, but with an empty
                             ' AblTgt the level column stays null.
                             Edit(g, RowOf(g, f.SearchName.Name, "UserN試験みずき"), f.AblLv.Name, "5")
                             Assert.True(plain.IsAblLvNull)
                         End Sub)
            ' The only dialog is the add confirmation; the clamped edits raise no message.
            Assert.Equal({"追加完了:N:試験みずき　を追加しました。"}, h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub SkillLevelMenuSetsTheLevelOfTheSelectedMember()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Dim list = f.IdolDBDataSet.IdolList
                             SelectIdol(f, "SR[蒼い灯台]青山しおり")
                             f.CenterToolStripMenuItem.PerformClick()
                             SelectIdol(f, "SSR[月影のソナタ]氷室れいな")
                             f.GuestToolStripMenuItem.PerformClick()
                             SelectMember(f, 0)
                             ' CMenuAblLv3 writes level 3 to the card behind the selected member
                             ' row, here the centre.
                             f.CMenuAblLv3.PerformClick()
                             Assert.Equal(3D, list.FindBySearchName("SR[蒼い灯台]青山しおり").AblLv)
                             ' The guest's level is not stored.
                             SelectMember(f, 5)
                             f.CMenuAblLv4.PerformClick()
                             ' The card keeps level 10 after the Lv4 item, so the menu click on
                             ' the guest row changes nothing in the list.
                             Assert.Equal(10D, list.FindBySearchName("SSR[月影のソナタ]氷室れいな").AblLv)
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub AddedUserIdolCanBeDeletedAndCancelKeepsIt()
        Using h As New FormHost()
            ' The expected key joins "User", the rarity, the nickname and the name: User + SR +
            ' [試し] + 月野テスト.
            Const User As String = "UserSR[試し]月野テスト"
            FormHost.Run(Sub()
                             Dim f = h.Form
                             f.MemberTab.SelectedTab = f.DataEditTabPage
                             f.AddIdol_RarityComboBox.Text = "SR"
                             f.AddIdol_IdolTypeComboBox.Text = "クール"
                             f.AddIdol_NickNameTextBox.Text = "[試し]"
                             ' The first press has no name yet, so it shows the required-field
                             ' error and the count stays at 21.
                             f.AddIdolButton.PerformClick()
                             Assert.Equal(21, f.IdolDBDataSet.IdolList.Count)
                             f.AddIdol_IdolNameTextBox.Text = "月野テスト"
                             f.AddIdol_KanaTextBox.Text = "つきのてすと"
                             f.AddIdol_IdolNumNumericUpDown.Value = 2
                             f.NumericUpDown3.Value = 4000
                             f.NumericUpDown4.Value = 3000
                             f.NumericUpDown5.Value = 2000
                             f.AddIdolButton.PerformClick()
                             Dim row = f.IdolDBDataSet.IdolList.FindBySearchName(User)
                             Assert.Equal({"SR", "クール", "月野テスト", "つきのてすと"}, {row.Rarity, row.IdolType, row.IdolName, row.Backup3})
                             ' TotalApl is the sum of the three appeal boxes: 4000 + 3000 + 2000 =
                             ' 9000.
                             Assert.Equal({2D, 9000D}, {row.IdolNum, row.TotalApl})
                             ' Pressing again with the same entries is refused as a duplicate, so
                             ' the count stays at 22.
                             f.AddIdolButton.PerformClick()
                             Assert.Equal(22, f.IdolDBDataSet.IdolList.Count)
                             ' 手動追加 lists it alone.
                             f.OtherSelect.SelectedIndex = f.OtherSelect.Items.IndexOf("手動追加")
                             Assert.Equal({User}, Shown(f))
                             f.OtherSelect.SelectedIndex = 0

                             SelectIdol(f, User)
                             ' Cancel on the confirmation keeps the row; OK deletes it and then
                             ' shows a second message, which is why 削除 appears three times below.
                             h.Answer = DialogResult.Cancel
                             f.DelIdolButton.PerformClick()
                             Assert.NotNull(f.IdolDBDataSet.IdolList.FindBySearchName(User))
                             h.Answer = DialogResult.OK
                             f.DelIdolButton.PerformClick()
                             Assert.Null(f.IdolDBDataSet.IdolList.FindBySearchName(User))
                             Assert.DoesNotContain(User, Shown(f))
                         End Sub)
            ' The dialogs come in the order the steps ran: missing name, added, duplicate,
            ' cancelled delete, then the confirmed delete and its completion message.
            Assert.Equal({"エラー:必須項目が入力されていません",
                          "追加完了:SR:[試し]月野テスト　を追加しました。",
                          "エラー:すでに登録されています",
                          "削除:下のリストで選択中のアイドルデータを削除します。",
                          "削除:下のリストで選択中のアイドルデータを削除します。",
                          "削除:削除が完了しました。"}, h.Dialogs)
            ' The file still holds the 21 cards and no user row.
            Dim file As New CGCalc.IdolDBDataSet.IdolListDataTable()
            ' Call is needed to invoke a method on a New expression; the adapter fills a fresh
            ' table straight from the database file, apart from the form's data set.
            Call New CGCalc.IdolDBDataSetTableAdapters.IdolListTableAdapter().Fill(file)
            Assert.Equal(21, file.Count)
            Assert.Null(file.FindBySearchName(User))
        End Using
    End Sub

    <Fact>
    Public Sub PotentialGridEditIsClampedAndTotalled()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' The potential grid sits on its own tab, which is selected first as
                             ' a user would.
                             f.IdolListTab.SelectedTab = f.PotentialTabPage
                             Dim g = f.PotentialDataGridView
                             Dim row = RowOf(g, f.PtIdolName.Name, "白石なな")
                             ' Vocal 12 is clamped to 10 and Dance −1 to 0, Visual stays 0, so the
                             ' total is 10 + 0 + 0 + 7 = 17 in both the row and the grid.
                             Edit(g, row, f.PtVocal.Name, "12")
                             Edit(g, row, f.PtDance.Name, "-1")
                             Edit(g, row, f.PtLife.Name, "7")
                             Dim pt = f.PotentialDBDataSet.IdolPotential.FindByPtIdolName("白石なな")
                             Assert.Equal({10, 0, 0, 7, 17}, {pt.PtVocal, pt.PtDance, pt.PtVisual, pt.PtLife, pt.PtTotal})
                             Assert.Equal(17, CInt(row.Cells(f.PtTotal.Name).Value))
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub PotentialMenusSetThePotentialOfMemberIdolAndSupport()
        Using h As New FormHost()
            ' The data table is taken once here and then read after each menu action to check the
            ' stored values.
            Dim pts = h.Form.PotentialDBDataSet.IdolPotential
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' Member grid: a unit member, and the guest (whose boxes take the value).
                             SelectIdol(f, "SR[静寂の図書館]黒川みお")
                             f.CenterToolStripMenuItem.PerformClick()
                             SelectMember(f, 0)
                             ' Only Vocal is set to 3; her other values 4, 1 and 0 stay as they
                             ' were, giving the total 3 + 4 + 1 + 0 = 8.
                             f.CMenuPtVo3.PerformClick()
                             Assert.Equal({3, 4, 1, 0, 8}, Pt(pts.FindByPtIdolName("黒川みお")))
                             SelectMember(f, 5)
                             f.CMenuPtDa7.PerformClick()
                             Assert.Equal("7", f.GuestDaPtBox.Text)
                         End Sub)
            ' Idol grid: a real right click on another idol's row selects her and shows her values
            ' in the submenus, and the value chosen there is hers.
            Dim click As Point
            FormHost.Run(Sub()
                             Dim f = h.Form
                             SelectIdol(f, "SR[静寂の図書館]黒川みお")
                             Dim row = RowOf(f.IdolDataGridView, f.SearchName.Name, "R[小さな冒険]橘ことね")
                             ' Scrolling makes the row visible; GetCellDisplayRectangle returns an
                             ' empty rectangle for a cell that is not displayed, which would put
                             ' the click in the wrong place.
                             f.IdolDataGridView.FirstDisplayedScrollingRowIndex = row.Index
                             click = FormationTests.CellOnScreen(f.IdolDataGridView, 3, row.Index)
                         End Sub)
            ' In xdotool, button 3 is the right button, so this opens the idol grid's context menu
            ' on that row.
            FormationTests.Xdo("mousemove {0} {1} sleep 0.2 click 3 sleep 0.5", click.X, click.Y)
            ' Under load the click can arrive after the sleep, so the asserts wait until it has selected the row.
            FormationTests.WaitUntil(h, Function(f) CStr(f.IdolDataGridView.SelectedRows(0).Cells(f.SearchName.Name).Value) = "R[小さな冒険]橘ことね")
            Try
                FormHost.Run(Sub()
                                 Dim f = h.Form
                                 Assert.Equal("R[小さな冒険]橘ことね", CStr(f.IdolDataGridView.SelectedRows(0).Cells(f.SearchName.Name).Value))
                                 ' The captions show the right-clicked idol's current values (Vo
                                 ' 7, Vi 3), not those of the idol selected before the click.
                                 Assert.Equal({"ポテンシャル(Vo=7)", "ポテンシャル(Da=0)", "ポテンシャル(Vi=3)", "ポテンシャル(Life=0)"},
                                              {f.CMenu2PtVoToolStripMenuItem.Text, f.CMenu2PtDaToolStripMenuItem.Text, f.CMenu2PtViToolStripMenuItem.Text, f.CMenu2PtLifeToolStripMenuItem.Text})
                                 Assert.True(f.CMenu2PtVo7.Checked AndAlso f.CMenu2PtDa0.Checked AndAlso f.CMenu2PtVi3.Checked AndAlso f.CMenu2PtLife0.Checked)
                                 Assert.False(f.CMenu2PtVo0.Checked OrElse f.CMenu2PtVi0.Checked)
                                 ' Setting Visual to 9 changes only her row: 7 + 0 + 9 + 0 = 16,
                                 ' and the previously selected idol keeps her total of 8.
                                 f.CMenu2PtVi9.PerformClick()
                                 Assert.Equal({7, 0, 9, 0, 16}, Pt(pts.FindByPtIdolName("橘ことね")))
                                 Assert.Equal({3, 4, 1, 0, 8}, Pt(pts.FindByPtIdolName("黒川みお")))
                             End Sub)
            Finally
                ' Escape closes the context menu if it is still open and the pointer moves away,
                ' so neither affects the support grid steps even when an assert fails.
                FormationTests.Xdo("key Escape sleep 0.3 mousemove 0 0")
                h.Pump()
            End Try
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' Support grid: the raised idol moves up, and the selection follows her.
                             f.MemberTab.SelectedTab = f.SupportTabPage
                             Dim s = f.SupportDataGridView
                             Const Momoka As String = "SR[いちごタルト]桜庭ももか"
                             ' Last takes the lowest listed row of that card in case it appears
                             ' more than once, so "moved up" is measured against the farthest
                             ' position.
                             Dim before = s.Rows.Cast(Of DataGridViewRow).Last(Function(r) CStr(r.Cells(f.SupportSearchName.Name).Value) = Momoka).Index
                             ' The protected OnCellMouseDown is invoked by reflection with a
                             ' right-button event, standing in for the right click that picks the
                             ' row the support menu acts on.
                             GetType(DataGridView).GetMethod("OnCellMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(s,
                                 {New DataGridViewCellMouseEventArgs(0, before, 5, 5, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))})
                             f.CMenu3PtVo10.PerformClick()
                             ' Vocal 10 with her other values 3, 3 and 1 gives a total of 17.
                             Assert.Equal({10, 3, 3, 1, 17}, Pt(pts.FindByPtIdolName("桜庭ももか")))
                             Assert.True(RowOf(s, f.SupportSearchName.Name, Momoka).Index < before)
                             Assert.Equal(Momoka, CStr(s.SelectedRows(0).Cells(f.SupportSearchName.Name).Value))
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    ''' <summary>
    ''' Same order as the expected arrays: Vocal, Dance, Visual, Life, then Total.
    ''' </summary>
    Private Shared Function Pt(r As CGCalc.PotentialDBDataSet.IdolPotentialRow) As Integer()
        Return {r.PtVocal, r.PtDance, r.PtVisual, r.PtLife, r.PtTotal}
    End Function

End Class
