''' <summary>
''' Auto formation (jobs.md §1.4): the normal search, loading one of its results, and co-op mode
''' with its own search. The cards are the 21 of IdolDB.sql with their owned counts; the song is
''' the shortest chart of the first song of a type.
''' </summary>
Public Class AutoFormationTests

    Private Shared Function Unit(f As CGCalc.Form1) As String()
        Return Enumerable.Range(0, 6).Select(Function(i) CStr(f.MemberDataGridView.Rows(i).Cells(f.MemberSearchName.Name).Value & "")).ToArray()
    End Function

    Private Shared Function ResultRow(f As CGCalc.Form1, row As Integer) As String()
        Return Enumerable.Range(2, 6).Select(Function(c) CStr(f.AutoFormationDataGridView.Rows(row).Cells(c).Value & "")).ToArray()
    End Function

    Private Shared Sub ChooseSong(f As CGCalc.Form1, type As Integer)
        f.MemberTab.SelectedTab = f.AutoFormationTabPage
        f.MusicTypeBox.SelectedIndex = type
        f.MusicDifficultBox.SelectedIndex = 0
    End Sub

    <Fact>
    Public Sub AutoFormationFillsTheUnitAndAResultLoadsBack()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ChooseSong(f, 0) ' 全タイプ
                             f.AutoFormationStartButton.PerformClick()

                             ' Rows 10-19 are re-scored by the unit evaluation, best first; the
                             ' unit takes the best one and the evaluation label its value.
                             Dim best = ResultRow(f, 10)
                             Assert.Equal(best, Unit(f))
                             Assert.Equal(5, best.Take(5).Where(Function(n) n <> "").Distinct().Count())
                             Assert.NotEqual("", best(5))
                             Dim values = Enumerable.Range(10, 10).Select(Function(r) CDec(f.AutoFormationDataGridView.Rows(r).Cells(1).Value)).ToArray()
                             Assert.Equal(values.OrderByDescending(Function(v) v), values)
                             Assert.Equal(values(0).ToString(), f.EvaluationValueLabel.Text)
                             Assert.True(f.MemberTab.Enabled AndAlso f.IdolDataGridView.Enabled)

                             ' Only 4 owned SSR can lead (SR are not counted, Form1.AutoFormation.vb), 6 or
                             ' fewer, so a 全タイプ song lets SR centres into the search as well.
                             Assert.Contains(Enumerable.Range(0, 20), Function(r) ResultRow(f, r)(0).StartsWith("SR["))

                             ' 適用 (column 0) loads a result row into the unit.
                             Dim other = ResultRow(f, 12)
                             Assert.NotEqual(best, other)
                             f.AutoFormationDataGridView.GetType().GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                 Invoke(f.AutoFormationDataGridView, {New DataGridViewCellEventArgs(0, 12)})
                             Assert.Equal(other, Unit(f))
                             Assert.Equal(f.MemberDataGridView.Rows(5).Cells(f.MemberSklType.Name).Value, f.GuestTypeLabel.Text)
                         End Sub)
            Assert.Single(h.Dialogs)
            Assert.StartsWith("自動編成結果:", h.Dialogs(0))
        End Using
    End Sub

    <Fact>
    Public Sub CoopModeSwitchesCaptionsAndRunsItsOwnAutoFormation()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ChooseSong(f, 0)
                             f.CoopModeBox.Checked = True
                             Assert.Equal({"Center", "Vocalist", "Dancer", "Performer", "Leader", "-"},
                                          Enumerable.Range(0, 6).Select(Function(i) CStr(f.MemberDataGridView.Rows(i).Cells(0).Value)).ToArray())
                             Assert.False(f.GuestToolStripMenuItem.Available)
                             Assert.False(f.AutoFormationGuestCheckBox.Enabled)
                             Assert.True(f.AutoFormationIgnoreSkillCheckBox.Checked)

                             ' The renamed menu items still reach their slots.
                             f.IdolDataGridView.Rows(0).Selected = True
                             Assert.Equal("ダンサー指名", f.ThirdToolStripMenuItem.Text)
                             f.ThirdToolStripMenuItem.PerformClick()
                             Assert.Equal(f.IdolDataGridView.Rows(0).Cells("SearchName").Value, Unit(f)(2))

                             ' The start button now runs the co-op search: five roles, no guest.
                             f.AutoFormationStartButton.PerformClick()
                             Dim formed = Unit(f)
                             Assert.Equal(5, formed.Take(5).Where(Function(n) n <> "").Distinct().Count())
                             Assert.Equal("", formed(5))
                         End Sub)
            Assert.Single(h.Dialogs)
            Dim coop = Unit(h.Form)
            Assert.Equal("自動編成結果:以下のメンバーでユニットを編成しました" & Environment.NewLine & Environment.NewLine &
                         coop(0) & " (センター)" & Environment.NewLine & coop(1) & " (ボーカリスト)" & Environment.NewLine &
                         coop(2) & " (ダンサー)" & Environment.NewLine & coop(3) & " (パフォーマー)" & Environment.NewLine &
                         coop(4) & " (リーダー)", h.Dialogs(0))

            ' Leaving co-op mode restores the captions and the normal search alone: with the
            ' centre fixed and no centre appointed, it stops with its own message.
            FormHost.Run(Sub()
                             Dim f = h.Form
                             f.CoopModeBox.Checked = False
                             Assert.Equal("ゲスト", f.MemberDataGridView.Rows(5).Cells(0).Value)
                             Assert.True(f.GuestToolStripMenuItem.Available)
                             f.AutoFormationCenterCheckBox.Checked = True
                             f.MemberDataGridView.Rows(0).Selected = True
                             f.CMenuRestIdolToolStripMenuItem.PerformClick()
                             f.AutoFormationStartButton.PerformClick()
                             Assert.True(f.MemberTab.Enabled)
                         End Sub)
            Assert.Equal(2, h.Dialogs.Count)
            Assert.StartsWith("編成エラー:センター候補が見つからないため編成できませんでした。" & Environment.NewLine & "(センター固定時", h.Dialogs(1))
        End Using
    End Sub

End Class
