''' <summary>
''' Checks the unit evaluation on Form1. Unit writes a Favorite.txt whose first favourite holds up
''' to six SearchNames and hands it to FormHost. Prepare picks the Cute Master song, raises the
''' favourite grid's cell-content click on row 0 through reflection, presses DebugAutoFButton and
''' opens the evaluation tab. The tests then press ShowEvaButton or EasyEvaButton and read the
''' subset list, the slot labels and their colours, and the skill shares; they also call
''' CalcCombRate directly and check the messages of the easy search.
''' </summary>
Public Class EvaluationTests

    ''' <summary>A Favorite.txt whose first unit holds the given six SearchNames (centre … guest).</summary>
    Private Shared Function Unit(ParamArray names() As String) As Dictionary(Of String, String)
        ' The first line of the file is passed as it stands. The unit line starts with three empty
        ' fields and テスト, then adds each name followed by two empty fields; one name gives
        ' ",,,テスト,X,,". An empty string leaves that slot empty.
        Dim line = ",,,テスト"
        For Each n In names
            line &= "," & n & ",,"
        Next
        Return New Dictionary(Of String, String) From {{"Favorite.txt", "2,3,2,144" & vbCrLf & line & vbCrLf}}
    End Function

    ''' <summary>Picks the Cute Master song, loads favourite 0 and opens the evaluation tab as a user does.</summary>
    Private Shared Sub Prepare(f As CGCalc.Form1)
        f.MusicTypeBox.Text = "キュート"
        f.MusicDifficultBox.Text = "Master"
        ' OnCellContentClick is protected, so it is invoked by reflection to raise the event as a
        ' click on cell (column 0, row 0) would.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(f.FavoriteDataGridView, {New DataGridViewCellEventArgs(0, 0)})
        f.MemberTab.SelectedTab = f.AutoFormationTabPage
        f.DebugAutoFButton.PerformClick()
        f.IdolListTab.SelectedTab = f.TSupportTabPage
    End Sub

    Private Shared Function Members(f As CGCalc.Form1) As String()
        ' Reads the SearchName cell of each grid row through the column's Name, giving the members
        ' in slot order.
        Return f.MemberDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(f.MemberSearchName.Name).Value)).ToArray()
    End Function

    <Fact>
    Public Sub ShowEvaButtonFillsTheSubsetListAndTheUnitLabels()
        Using h As New FormHost(Unit("SSR[春風のステップ]朝比奈こはる", "SSR[まどろみの庭]白石なな", "SR[いちごタルト]桜庭ももか",
                                     "SSR[月影のソナタ]氷室れいな", "SR[夕焼けダッシュ]橘ことね", "SSR[向日葵マーチ]夏目ひまり"))
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' The evaluation tab is taken out at start; its button works only once the tab is back.
                             Assert.DoesNotContain(f.TSupportTabPage, f.IdolListTab.TabPages.Cast(Of TabPage))
                             Prepare(f)
                             f.ShowEvaButton.PerformClick()

                             ' 64 rows, one per subset of slots 0-5, named by their slots lowest first.
                             Assert.Equal(64, f.ListView4.Items.Count)
                             ' The row index is a bit mask over the slots C, 2, 3, 4, 5, G, with
                             ' the lowest bit for the centre. Index 5 = binary 000101 gives "C3",
                             ' and index 63 sets all six bits, giving "C2345G".
                             Assert.Equal({"", "C", "2", "C2", "3", "C3"}, f.ListView4.Items.Cast(Of ListViewItem).Take(6).Select(Function(i) i.Text))
                             Assert.Equal("C2345G", f.ListView4.Items(63).Text)
                             ' 14 counts the item's own text as SubItems(0), plus 13 further
                             ' columns.
                             Assert.Equal(14, f.ListView4.Items(1).SubItems.Count)
                             ' The centre's score-up acts alone for some ticks.
                             Assert.True(CInt(f.ListView4.Items(1).SubItems(1).Text) > 0)

                             Assert.Equal({"SSR[春風のステップ]朝比奈こはる", "SSR[まどろみの庭]白石なな", "SR[いちごタルト]桜庭ももか",
                                           "SSR[月影のソナタ]氷室れいな", "SR[夕焼けダッシュ]橘ことね", "SSR[向日葵マーチ]夏目ひまり"},
                                          {f.Label64.Text, f.Label65.Text, f.Label67.Text, f.Label68.Text, f.Label69.Text, f.Label70.Text})
                             Assert.Equal(Color.DeepPink, f.Label64.ForeColor)
                             Assert.Equal(Color.SteelBlue, f.Label68.ForeColor)
                             Assert.Equal(Color.DarkOrange, f.Label70.ForeColor)
                             ' Skill shares are coloured by kind: score-type red, combo-type orange.
                             Assert.Equal(Color.Red, f.Label75.ForeColor)
                             Assert.Equal(Color.Orange, f.Label76.ForeColor)
                             Assert.Equal(Color.Red, f.Label78.ForeColor)
                             For Each l In {f.Label75, f.Label76, f.Label77, f.Label79, f.Label81, f.Label82, f.Label83, f.Label84, f.Label85, f.Label86}
                                 ' Each share label begins with a number of three decimals and a
                                 ' space, sometimes opened by a bracket.
                                 Assert.Matches("^\(?\d+\.\d{3} ", l.Text)
                             Next
                             ' Label87 opens with the support appeal formatted to three decimals.
                             Assert.StartsWith(CDbl(f.AppealSupportLabel.Text).ToString("F3"), f.Label87.Text)
                             ' The total is the appeal plus the skills of slots 0-4, and Label88 repeats it.
                             Assert.True(CDbl(f.TextBox100.Text) > CDbl(f.AppealTotalLabel.Text))
                             Assert.StartsWith(f.TextBox100.Text & " ★×", f.Label88.Text)
                         End Sub)
            ' The whole evaluation runs without any dialog.
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub ShowEvaButtonWorksBeforeASongIsChosen()
        Using h As New FormHost(Unit("SSR[春風のステップ]朝比奈こはる"))
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Prepare(f)
                             f.MusicTitleBox.Text = ""
                             ' Clearing the title leaves the notes at 0, and the evaluation still
                             ' fills all 64 rows and the centre label.
                             Assert.Equal("0", f.NotesLabel.Text)
                             f.ShowEvaButton.PerformClick()
                             Assert.Equal(64, f.ListView4.Items.Count)
                             Assert.Equal("SSR[春風のステップ]朝比奈こはる", f.Label64.Text)
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub EqualRatesShareTheChanceThatAnyOfThemFires()
        ' n equal rates of 0.5: the base gets a 1/n share of 1 - 0.5^n.
        Using h As New FormHost()
            FormHost.Run(Sub()
                             For n = 1 To 6
                                 Dim rates = Enumerable.Repeat(0.5, n).ToArray()
                                 ' For n = 2 the expected value is (1 - 0.25) / 2 = 0.375. The
                                 ' last argument, 12, compares to twelve decimal places.
                                 Assert.Equal((1 - 0.5 ^ n) / n, h.Form.CalcCombRate(n, 0, rates, {}), 12)
                             Next
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub FocusSkillCountsOnlyInASingleTypeUnitAndAnEmptySlotShowsNothing()
        ' Centre: the Cool focus card; the rest Cool too, slot 4 empty; the guest decides the types.
        For Each guest In {"SR[静寂の図書館]黒川みお", "SSR[春風のステップ]朝比奈こはる"}
            ' Each guest gets its own host, because the favourite file is written when the host is
            ' created. The empty fifth name leaves slot 4 empty.
            Using h As New FormHost(Unit("SSR[星降る回廊]青山しおり", "SSR[月影のソナタ]氷室れいな", "R[放課後の音楽室]氷室れいな",
                                         "N黒川みお", "", guest))
                FormHost.Run(Sub()
                                 Dim f = h.Form
                                 Prepare(f)
                                 f.ShowEvaButton.PerformClick()
                                 If guest.EndsWith("黒川みお") Then
                                     ' Split(" ") takes the number in front of the first space.
                                     ' With the other guest, the share is the bare "0.000 ".
                                     Assert.True(CDbl(f.Label75.Text.Split(" "c)(0)) > 0)
                                 Else
                                     Assert.Equal("0.000 ", f.Label75.Text)
                                 End If
                                 ' The empty slot gives a blank unit label and blank share labels,
                                 ' not zeros.
                                 Assert.Equal("", f.Label69.Text)
                                 Assert.Equal("", f.Label79.Text)
                                 Assert.Equal("", f.Label85.Text)
                             End Sub)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub EasyEvaButtonFillsTheUnlockedSlotsAndKeepsAnUnbeatableUnit()
        Using h As New FormHost(Unit("SSR[春風のステップ]朝比奈こはる", "R[ひだまりの窓辺]白石なな", "N朝比奈こはる",
                                     "N黒川みお", "R[放課後の音楽室]氷室れいな", "SSR[向日葵マーチ]夏目ひまり"))
            Dim after As String() = Nothing
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Prepare(f)
                             ' Lock the third slot (item 1 = 三番手).
                             f.EvaLockCheckedListBox.SetItemChecked(1, True)
                             f.EasyEvaButton.PerformClick()
                             after = Members(f)
                         End Sub)
            ' The centre, the locked third slot and the guest come through the search unchanged.
            Assert.Equal("SSR[春風のステップ]朝比奈こはる", after(0))
            Assert.Equal("N朝比奈こはる", after(2))
            Assert.Equal("SSR[向日葵マーチ]夏目ひまり", after(5))
            ' Slots 1, 3 and 4 now hold owned scoring cards instead of the weak ones.
            Dim pool = {"SSR[まどろみの庭]白石なな", "SSR[月影のソナタ]氷室れいな", "SSR[星降る回廊]青山しおり", "SSR[向日葵マーチ]夏目ひまり",
                        "SR[いちごタルト]桜庭ももか", "SR[夕焼けダッシュ]橘ことね", "SR[蒼い灯台]青山しおり"}
            For Each i In {1, 3, 4}
                Assert.Contains(after(i), pool)
            Next
            ' A single dialog reports the result. It ends with the old value, ⇒, the new value and
            ' the gain in brackets.
            Assert.Single(h.Dialogs)
            Assert.StartsWith("簡易編成結果:編成結果", h.Dialogs(0))
            Assert.Matches("ユニット評価値　[\d.]+⇒[\d.]+\(\+[\d.]+\)$", h.Dialogs(0))

            ' A second search finds nothing better: the message says so and the unit stays.
            FormHost.Run(Sub()
                             h.Form.EasyEvaButton.PerformClick()
                             Assert.Equal(after, Members(h.Form))
                         End Sub)
            Assert.Equal("簡易編成結果:現在より良い編成は発見できませんでした。", h.Dialogs(1))
        End Using
    End Sub

End Class
