Public Class SkillSearchTests

    ''' <summary>The ticked skills of CheckedListBox1 and CheckedListBox2, in list order.</summary>
    Private Shared Function Ticked(f As CGCalc.Form1) As String
        Return String.Join(" ", f.CheckedListBox1.CheckedItems.Cast(Of String).Concat(f.CheckedListBox2.CheckedItems.Cast(Of String)))
    End Function

    ''' <summary>
    ''' A user's change of one filter item: the check changes, then the list raises
    ''' SelectedIndexChanged for the clicked item, as a click does.
    ''' </summary>
    Private Shared Sub SetFilter(box As CheckedListBox, index As Integer, value As Boolean)
        box.ClearSelected()
        box.SetItemChecked(index, value)
        box.SelectedIndex = index
    End Sub

    ''' <summary>Opens the filter page of the skill-combination tab and adds SR cards to SSR.</summary>
    Private Shared Sub WithSR(f As CGCalc.Form1)
        f.MemberTab.SelectedTab = f.TabPage1
        f.TabControl1.SelectedTab = f.TabPage2
        SetFilter(f.CheckedListBox4, 1, True)
    End Sub

    <Fact>
    Public Sub EachFilterChangeReselectsTheTickedSkills()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             f.MemberTab.SelectedTab = f.TabPage1
                             ' Start-up: the skills of the SSR cards.
                             Assert.Equal("7/高/しばらく 7/中/少し 9/高/しばらく 9/中/しばらく 11/高/かなり 13/高/かなり", Ticked(f))
                             ' Rarity (CheckedListBox4): SR adds 7/高/少し, 11/中/かなり and 13/高/しばらく.
                             SetFilter(f.CheckedListBox4, 1, True)
                             Assert.Equal("7/高/しばらく 7/高/少し 7/中/少し 9/高/しばらく 9/中/しばらく 11/高/かなり 11/中/かなり 13/高/かなり 13/高/しばらく", Ticked(f))
                             ' Owned only (CheckBox5): the SSR card with 9/高/しばらく has a count of 0.
                             ' CheckState, since Mono raises CheckStateChanged for it (as for a click) and
                             ' not for Checked.
                             f.CheckBox5.CheckState = CheckState.Checked
                             Assert.Equal("7/高/しばらく 7/高/少し 7/中/少し 9/中/しばらく 11/高/かなり 11/中/かなり 13/高/かなり 13/高/しばらく", Ticked(f))
                             ' Skill (CheckedListBox3) without スコアアップ: 7/高/しばらく goes; 9/中/しばらく
                             ' stays for the cards with other skills.
                             SetFilter(f.CheckedListBox3, 0, False)
                             Assert.Equal("7/高/少し 7/中/少し 9/中/しばらく 11/高/かなり 11/中/かなり 13/高/かなり 13/高/しばらく", Ticked(f))
                             ' Type (CheckedListBox6) without パッション.
                             SetFilter(f.CheckedListBox6, 2, False)
                             Assert.Equal("7/高/少し 9/中/しばらく 11/高/かなり 13/高/かなり", Ticked(f))
                             ' Ticking back restores the skills.
                             f.CheckBox5.CheckState = CheckState.Unchecked
                             SetFilter(f.CheckedListBox3, 0, True)
                             SetFilter(f.CheckedListBox6, 2, True)
                             Assert.Equal("7/高/しばらく 7/高/少し 7/中/少し 9/高/しばらく 9/中/しばらく 11/高/かなり 11/中/かなり 13/高/かなり 13/高/しばらく", Ticked(f))
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub UncheckingACentreSkillTargetDropsOnlyTheSkillsOfCardsWithThatTarget()
        ' SSR and SR cards: 全アピール holds 11/高/かなり, 9/高/しばらく, 9/中/しばらく and 7/高/少し;
        ' ボーカル 7/高/しばらく and 11/中/かなり; ダンス 13/高/かなり and 9/中/しばらく; ビジュアル 7/中/少し.
        ' 11/高/かなり and 9/中/しばらく are also held by cards of another target, so they stay.
        Dim expected = {"7/高/しばらく 7/中/少し 9/中/しばらく 11/高/かなり 11/中/かなり 13/高/かなり 13/高/しばらく",
                        "7/高/少し 7/中/少し 9/高/しばらく 9/中/しばらく 11/高/かなり 13/高/かなり 13/高/しばらく",
                        "7/高/しばらく 7/高/少し 7/中/少し 9/高/しばらく 9/中/しばらく 11/高/かなり 11/中/かなり 13/高/しばらく",
                        "7/高/しばらく 7/高/少し 9/高/しばらく 9/中/しばらく 11/高/かなり 11/中/かなり 13/高/かなり 13/高/しばらく"}
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             WithSR(f)
                             Dim all = Ticked(f)
                             For i = 0 To 3
                                 SetFilter(f.CheckedListBox5, i, False)
                                 Assert.Equal(expected(i), Ticked(f))
                                 SetFilter(f.CheckedListBox5, i, True)
                                 Assert.Equal(all, Ticked(f))
                             Next
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SearchListsTheCombinationsAndARowClickListsTheirCards()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             WithSR(f)
                             SetFilter(f.CheckedListBox6, 0, False)
                             f.Button7.PerformClick()
                             Assert.Equal("", Ticked(f))

                             f.CheckedListBox1.SetItemChecked(f.CheckedListBox1.Items.IndexOf("9/中/しばらく"), True)
                             f.CheckedListBox2.SetItemChecked(f.CheckedListBox2.Items.IndexOf("13/高/かなり"), True)
                             ' Two skills taken two at a time (NumericUpDown10 = 2), repeats allowed.
                             f.Button6.PerformClick()
                             Assert.Same(f.TabPage3, f.TabControl1.SelectedTab)
                             Dim grid = f.DataGridView1
                             Dim pairs = grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(3).Value & "+" & r.Cells(4).Value).OrderBy(Function(s) s).ToArray()
                             Assert.Equal({"13/高/かなり+13/高/かなり", "9/中/しばらく+13/高/かなり", "9/中/しばらく+9/中/しばらく"}, pairs)
                             ' Sorted by probability, highest first (Mono's DataGridView.Sort leaves the
                             ' rows in place, so only the request is checked).
                             Assert.Same(grid.Columns(1), grid.SortedColumn)
                             Assert.Equal(SortOrder.Descending, grid.SortOrder)

                             ' A click on the row's button lists, per skill, the SSR and SR cards of the
                             ' ticked types (not キュート) that have it.
                             Dim row = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(3).Value = "9/中/しばらく" AndAlso r.Cells(4).Value = "13/高/かなり")
                             FormationTests.Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(0, row.Index))
                             Assert.Same(f.TabPage4, f.TabControl1.SelectedTab)
                             Dim cards = Function(c As Integer) f.DataGridView2.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(c).Value & "").Where(Function(s) s <> "").OrderBy(Function(s) s).ToArray()
                             Assert.Equal({"SR[静寂の図書館]黒川みお", "SSR[月影のソナタ]氷室れいな"}, cards(0))
                             Assert.Equal({"SSR[星降る回廊]青山しおり"}, cards(1))
                             Assert.Equal("9/中/しばらく", f.DataGridView2.Columns(0).HeaderText)
                             Assert.Equal("13/高/かなり", f.DataGridView2.Columns(1).HeaderText)

                             ' With no rarity ticked no card matches, so the click stays on the results.
                             f.TabControl1.SelectedTab = f.TabPage3
                             SetFilter(f.CheckedListBox4, 0, False)
                             SetFilter(f.CheckedListBox4, 1, False)
                             FormationTests.Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(0, row.Index))
                             Assert.Same(f.TabPage3, f.TabControl1.SelectedTab)
                         End Sub)
        End Using
    End Sub

End Class
