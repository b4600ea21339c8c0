''' <summary>
''' Checks the caravan drop log on Form1. Prepare fills the name, song, difficulty, score and star
''' boxes that each logged row copies, and the add buttons then append rows to CaravanListView; Rows
''' turns each row into comma-joined text without the date. Each test sends its clicks through
''' FormHost.Run, and it splits the steps over several Run calls when a confirmation must be
''' answered between them. The tests set h.Answer before a prompt and read the prompt texts back
''' from h.Dialogs. They cover the per-kind counts and percentages, the Shift-JIS CSV save with its
''' overwrite prompt, reloading that file, and deleting selected rows.
''' </summary>
Public Class CaravanTests

    ''' <summary>The texts of each CaravanListView row after the date, joined by commas.</summary>
    Private Shared Function Rows(f As CGCalc.Form1) As String()
        ' Skip(1) drops SubItems(0), which in a ListViewItem is the item's own Text, the timestamp
        ' that differs on every run. The remaining columns are joined as they stand, so an empty
        ' idol or medal column shows as two commas in a row, as in "SR,SR1,name,,song".
        Return f.CaravanListView.Items.Cast(Of ListViewItem).Select(
            Function(i) String.Join(",", i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Skip(1).Select(Function(s) s.Text))).ToArray()
    End Function

    ''' <summary>Opens the caravan tab and fills the boxes that every logged drop copies.</summary>
    Private Shared Sub Prepare(f As CGCalc.Form1)
        f.MemberTab.SelectedTab = f.CaravanTabPage
        ' The expected rows show that each add button copies its own box into the idol column (SR1
        ' box into the SR1 row and so on), while なし and Medal rows leave that column empty.
        f.CaravanSR1NameBox.Text = "朝比奈こはる"
        f.CaravanSR2NameBox.Text = "黒川みお"
        f.CaravanR1NameBox.Text = "桜庭ももか"
        f.CaravanR2NameBox.Text = "橘ことね"
        f.CaravanMusicTitleBox.Text = "こもれびワルツ"
        f.CaravanMusicDifficultyBox.Text = "Master"
        f.CaravanMusicScoreBox.Text = "S"
        ' The star rank shows up as the last column of every row, here 5.
        f.CaravanStarRankBox.Value = 5
    End Sub

    <Fact>
    Public Sub AddButtonsLogOneDropEachAndCountThem()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Prepare(f)
                             ' Taken one second early because the row's date text is parsed back
                             ' by CDate and carries no fractions of a second. A click at
                             ' 12:00:00.7 is read back as 12:00:00, which is still no earlier than
                             ' this bound.
                             Dim before = Now.AddSeconds(-1)
                             ' The なし button appears twice, so two なし rows are logged and the
                             ' count below is 2.
                             For Each b In {f.CaravanSR1AddButton, f.CaravanSR2AddButton, f.CaravanR1AddButton, f.CaravanR2AddButton, f.CaravanNothingAddButton, f.CaravanNothingAddButton}
                                 b.PerformClick()
                             Next
                             ' The medal column takes whatever the up-down holds at the moment of
                             ' the click, so the two Medal rows carry 100 and then 150.
                             f.CaravanMedalUpDown.Value = 100
                             f.CaravanMedalAddButton.PerformClick()
                             f.CaravanMedalUpDown.Value = 150
                             f.CaravanMedalAddButton.PerformClick()

                             ' Rows keep click order. The columns follow the CSV header used in
                             ' the save test: rarity, kind, idol, medal, song, difficulty, score
                             ' and star.
                             Assert.Equal({"SR,SR1,朝比奈こはる,,こもれびワルツ,Master,S,5",
                                           "SR,SR2,黒川みお,,こもれびワルツ,Master,S,5",
                                           "R,R1,桜庭ももか,,こもれびワルツ,Master,S,5",
                                           "R,R2,橘ことね,,こもれびワルツ,Master,S,5",
                                           "なし,なし,,,こもれびワルツ,Master,S,5",
                                           "なし,なし,,,こもれびワルツ,Master,S,5",
                                           "Medal,Medal,,100,こもれびワルツ,Master,S,5",
                                           "Medal,Medal,,150,こもれびワルツ,Master,S,5"}, Rows(f))
                             Assert.InRange(CDate(f.CaravanListView.Items(0).Text), before, Now)

                             ' 8 drops: one each of SR1, SR2, R1, R2 and two each of Medal and なし.
                             Dim nl = Environment.NewLine
                             ' Each single kind is 1 drop of the 8 logged, so 1/8 = 12.5%.
                             Assert.Equal("1 (12.5%)", f.CaravanSR1CountLabel.Text)
                             Assert.Equal("1 (12.5%)", f.CaravanSR2CountLabel.Text)
                             ' The SR label adds SR1 and SR2, 2 of 8 = 25%. It puts the count and
                             ' the percentage on separate lines, unlike the single-kind labels.
                             Assert.Equal("2" & nl & "(25%)", f.CaravanSRCountLabel.Text)
                             Assert.Equal("1 (12.5%)", f.CaravanR1CountLabel.Text)
                             Assert.Equal("1 (12.5%)", f.CaravanR2CountLabel.Text)
                             Assert.Equal("2" & nl & "(25%)", f.CaravanRCountLabel.Text)
                             Assert.Equal("2 (25%)", f.CaravanMedalCountLabel.Text)
                             Assert.Equal("2 (25%)", f.CaravanNothingCountLabel.Text)
                             Assert.Equal("8", f.CaravanTotalCountLabel.Text)
                             ' 100 + 150 = 250 medals in total. The bracketed 125 matches 250
                             ' split over the two Medal rows of this data.
                             Assert.Equal("250枚" & nl & "(125枚)", f.CaravanMedalValueLabel.Text)
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesShiftJisCsvAndOverwritesOnlyAfterYes()
        Using h As New FormHost()
            ' The save writes Caravan.csv into the host's folder, where this test reads it back
            ' outside Run.
            Dim csv = Path.Combine(h.Folder, "Caravan.csv")
            ' Code page 932 is Shift-JIS. Comparing bytes through it checks the encoding as well
            ' as the text.
            Dim sjis = Text.Encoding.GetEncoding(932)
            ' Built inside Run because it needs the dates that the list shows, and compared
            ' outside once Run has returned.
            Dim expected As String = Nothing
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Prepare(f)
                             f.CaravanSR1AddButton.PerformClick()
                             f.CaravanMedalUpDown.Value = 80
                             f.CaravanMedalAddButton.PerformClick()
                             ' The first save with no file present shows no prompt; the empty
                             ' dialog list checked next proves this.
                             f.CaravanSaveButton.PerformClick()
                             ' The header comes first, then one line per row with the date column
                             ' added back. Every line, including the last, ends in CRLF, so the
                             ' byte comparison also fixes the line endings.
                             expected = "日時,レアリティ,種別,アイドル,メダル,楽曲,難易度,スコア,★" & vbCrLf &
                                 f.CaravanListView.Items(0).Text & ",SR,SR1,朝比奈こはる,,こもれびワルツ,Master,S,5" & vbCrLf &
                                 f.CaravanListView.Items(1).Text & ",Medal,Medal,,80,こもれびワルツ,Master,S,5" & vbCrLf
                         End Sub)
            Assert.Empty(h.Dialogs)
            Assert.Equal(sjis.GetBytes(expected), File.ReadAllBytes(csv))

            ' The file exists now: a No keeps it, a Yes rewrites it with the new row.
            h.Answer = DialogResult.No
            FormHost.Run(Sub()
                             h.Form.CaravanNothingAddButton.PerformClick()
                             h.Form.CaravanSaveButton.PerformClick()
                         End Sub)
            Assert.Equal({"確認:データを上書きしてもよろしいですか？"}, h.Dialogs)
            Assert.Equal(sjis.GetBytes(expected), File.ReadAllBytes(csv))
            h.Answer = DialogResult.Yes
            FormHost.Run(Sub() h.Form.CaravanSaveButton.PerformClick())
            Assert.Equal(2, h.Dialogs.Count)
            Dim lines = File.ReadAllLines(csv, sjis)
            ' Header plus SR1, Medal and the なし row added before the declined save makes 4 lines,
            ' with なし last.
            Assert.Equal(4, lines.Length)
            Assert.EndsWith(",なし,なし,,,こもれびワルツ,Master,S,5", lines(3))
        End Using
    End Sub

    <Fact>
    Public Sub LoadReadsTheSavedLogBackAfterConfirming()
        Using h As New FormHost()
            Dim saved As String() = Nothing
            Dim dates As String() = Nothing
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Prepare(f)
                             ' Loading before anything is saved reports that the file is missing.
                             ' It shows no confirmation first, so exactly one dialog is logged.
                             f.CaravanLoadButton.PerformClick()
                         End Sub)
            Assert.Equal({"エラー:ファイルが見つかりませんでした"}, h.Dialogs)

            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' The Medal click takes the up-down at its current value. The saved
                             ' rows are captured just after the save so the load can be compared
                             ' with them.
                             For Each b In {f.CaravanSR1AddButton, f.CaravanSR2AddButton, f.CaravanR1AddButton, f.CaravanMedalAddButton}
                                 b.PerformClick()
                             Next
                             f.CaravanSaveButton.PerformClick()
                             saved = Rows(f)
                             dates = f.CaravanListView.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()
                             ' Changes after the save, which the load must undo.
                             f.CaravanNothingAddButton.PerformClick()
                             f.CaravanSR1NameBox.Text = ""
                             f.CaravanSR2NameBox.Text = ""
                             f.CaravanR1NameBox.Text = ""
                         End Sub)

            ' Answering No to the erase prompt leaves the list as it was: the 4 saved rows plus
            ' the なし row added afterwards.
            h.Answer = DialogResult.No
            FormHost.Run(Sub() h.Form.CaravanLoadButton.PerformClick())
            Assert.Equal("確認:現在のデータは消去されますがよろしいですか？", h.Dialogs.Last())
            FormHost.Run(Sub() Assert.Equal(5, h.Form.CaravanListView.Items.Count))

            h.Answer = DialogResult.Yes
            FormHost.Run(Sub()
                             Dim f = h.Form
                             f.CaravanLoadButton.PerformClick()
                             Assert.Equal(saved, Rows(f))
                             Assert.Equal(dates, f.CaravanListView.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray())
                             ' The name boxes that were cleared after the save are filled again by
                             ' the load.
                             Assert.Equal("朝比奈こはる", f.CaravanSR1NameBox.Text)
                             Assert.Equal("黒川みお", f.CaravanSR2NameBox.Text)
                             Assert.Equal("桜庭ももか", f.CaravanR1NameBox.Text)
                             ' The counts are recomputed from the loaded rows: 4 in total, 1 Medal
                             ' = 25%.
                             Assert.Equal("4", f.CaravanTotalCountLabel.Text)
                             Assert.Equal("1 (25%)", f.CaravanMedalCountLabel.Text)
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedRowsAfterConfirming()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Prepare(f)
                             For Each b In {f.CaravanSR1AddButton, f.CaravanR1AddButton, f.CaravanNothingAddButton}
                                 b.PerformClick()
                             Next
                             ' Selects the SR1 and なし rows, so that only the R1 row should remain.
                             f.CaravanListView.Items(0).Selected = True
                             f.CaravanListView.Items(2).Selected = True
                         End Sub)
            ' No keeps all three rows; the next Run checks the count before deleting.
            h.Answer = DialogResult.No
            FormHost.Run(Sub() h.Form.CaravanDeleteButton.PerformClick())
            Assert.Equal({"確認:選択している項目を削除してもよろしいですか？"}, h.Dialogs)
            h.Answer = DialogResult.Yes
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Assert.Equal(3, f.CaravanListView.Items.Count)
                             f.CaravanDeleteButton.PerformClick()
                             Assert.Equal({"R,R1,桜庭ももか,,こもれびワルツ,Master,S,5"}, Rows(f))
                             ' With one row left, SR1 is 0 of 1 = 0% and R1 is 1 of 1 = 100%.
                             Assert.Equal("0 (0%)", f.CaravanSR1CountLabel.Text)
                             Assert.Equal("1 (100%)", f.CaravanR1CountLabel.Text)
                             Assert.Equal("1", f.CaravanTotalCountLabel.Text)

                             ' With the last row gone every count shows 0.
                             f.CaravanListView.Items(0).Selected = True
                             f.CaravanDeleteButton.PerformClick()
                             Assert.Empty(f.CaravanListView.Items)
                             ' With a total of zero, the labels drop the percentage part and show
                             ' a bare 0, and the medal label shows 0 as well.
                             Assert.Equal("0", f.CaravanR1CountLabel.Text)
                             Assert.Equal("0", f.CaravanTotalCountLabel.Text)
                             Assert.Equal("0", f.CaravanMedalValueLabel.Text)
                         End Sub)
        End Using
    End Sub

End Class
