''' <summary>
''' Drives the batch-calculation and statistics tabs of Form1 through its controls and checks what
''' lands in grids, labels, an exported file and the clipboard. Each test opens a FormHost, runs its
''' steps on the form inside FormHost.Run, and afterwards reads h.Dialogs, the messages the form
''' showed, each compared as caption, colon and text. The batch tests chain the song filters,
''' BatchCalcButton and BatchExportButton, so the calculator state a batch run leaves behind is
''' checked as well, and h.Answer supplies the reply to the overwrite question. The protected grid
''' handlers OnCellContentClick and OnSortCompare are called through reflection.
''' </summary>
Public Class BatchTests

    ''' <summary>A Favorite.txt with one unit of skilled Cute/Cool/Passion cards.</summary>
    Private Shared ReadOnly UnitFile As New Dictionary(Of String, String) From {{"Favorite.txt",
        "2,3,2,144" & vbCrLf & ",,,テスト,SSR[春風のステップ]朝比奈こはる,,,SSR[まどろみの庭]白石なな,,,SR[いちごタルト]桜庭ももか,,," &
        "SSR[月影のソナタ]氷室れいな,,,SR[夕焼けダッシュ]橘ことね,,,SSR[向日葵マーチ]夏目ひまり,," & vbCrLf}}

    ''' <summary>
    ''' Empty cells give Nothing from CStr; String.Join in the export test treats those as empty
    ''' text.
    ''' </summary>
    Private Shared Function Cells(r As DataGridViewRow) As String()
        Return r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).ToArray()
    End Function

    ''' <summary>Opens the batch tab and sets the four filter boxes as a user does.</summary>
    Private Shared Sub Choose(f As CGCalc.Form1, type As String, difficulty As String, low As String, high As String)
        ' The batch tab is shown first, then the four boxes get their Text as typed values rather
        ' than by index.
        f.MemberTab.SelectedTab = f.BatchCalcTabPage
        f.BatchTypeBox.Text = type
        f.BatchDifficultBox.Text = difficulty
        f.BatchLvLowBox.Text = low
        f.BatchLvHighBox.Text = high
    End Sub

    <Fact>
    Public Sub BatchCalcButtonRunsTheCalculatorOverEveryMatchingSong()
        Using h As New FormHost(UnitFile)
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' Column 0 of favourite row 0 is clicked through the protected
                             ' handler, as a click on that row's button would, so the saved unit
                             ' is on the calculator before the batch runs.
                             GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                                 .Invoke(f.FavoriteDataGridView, {New DataGridViewCellEventArgs(0, 0)})
                             Choose(f, "全楽曲", "Master", "25", "28")
                             ' The caption counts the matching songs before anything runs; 6 here
                             ' is the number of rows the batch must produce.
                             Assert.Equal("対象曲指定(曲数=6)", f.BatchGroupBox.Text)
                             f.BatchCalcButton.PerformClick()

                             ' "全楽曲" runs each song under its own type; Master levels 25 to 28 only.
                             Dim rows = f.BatchDataGridView.Rows.Cast(Of DataGridViewRow).Select(AddressOf Cells).ToList()
                             ' Assert.Equal compares the sequences element by element, so the row
                             ' order is checked along with the first four columns.
                             Assert.Equal({"全タイプ,きらめきポストカード,Master,26", "全タイプ,ななつ星ランタン,Master,28", "キュート,こもれびワルツ,Master,27",
                                           "クール,星屑トランジット,Master,28", "クール,夜明けのコンパス,Master,25", "パッション,ソーダ色ファンファーレ,Master,26"},
                                          rows.Select(Function(r) String.Join(",", r.Take(4))))
                             For Each r In rows
                                 ' Twelve columns, the same as the export header: type, title,
                                 ' difficulty, Lv, average, maximum, full combo and five chances.
                                 Assert.Equal(12, r.Length)
                                 ' Column 4 is the average and column 5 the maximum, so a positive
                                 ' average may not exceed the maximum.
                                 Assert.True(CInt(r(4)) > 0 AndAlso CInt(r(4)) <= CInt(r(5)))
                                 ' The five chance columns hold two decimals and a percent sign,
                                 ' for example 12.34%.
                                 For Each p In r.Skip(7)
                                     Assert.Matches("^\d+\.\d\d%$", p)
                                 Next
                             Next
                             ' The last song is still on the calculator, and its row holds the calculator's figures.
                             Assert.Equal("ソーダ色ファンファーレ", f.MusicTitleBox.Text)
                             ' Columns 4 to 11 of the last row must equal, text for text, the
                             ' eight labels the calculator shows for the last song.
                             Assert.Equal({f.AverageScoreLabel.Text, f.MaxScoreLabel.Text, f.ScoreFullComboLabel.Text, f.ScoreChanceLabel1.Text,
                                           f.ScoreChanceLabel2.Text, f.ScoreChanceLabel3.Text, f.ScoreChanceLabel4.Text, f.ScoreChanceLabel5.Text}, rows(5).Skip(4))
                             ' One progress step per song, so six songs leave the bar at 6.
                             Assert.Equal(6, f.BatchProgressBar.Value)

                             ' No song matches: a message, and the last result stays.
                             Choose(f, "キュート", "Debut", "20", "30")
                             ' A cute Debut song between levels 20 and 30 matches nothing in the
                             ' data, so the run stops before touching the grid.
                             f.BatchCalcButton.PerformClick()
                             Assert.Equal(6, f.BatchDataGridView.Rows.Count)
                         End Sub)
            ' The message has an empty caption, hence the leading colon; it is the only dialog of
            ' the test.
            Assert.Equal({":該当曲がありませんでした"}, h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub BatchExportButtonWritesShiftJisCsvAndAsksBeforeOverwriting()
        Using h As New FormHost()
            ' The export writes into the host's folder under this fixed name.
            Dim csv = Path.Combine(h.Folder, "BatchCalc.csv")
            ' Code page 932 is Shift-JIS, the encoding the export must use.
            Dim sjis = Text.Encoding.GetEncoding(932)
            ' Filled inside Run and read after it, so the file can be checked against exactly what
            ' the grid showed.
            Dim rows As List(Of String) = Nothing
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Choose(f, "キュート", "Master", "5", "30")
                             f.BatchCalcButton.PerformClick()
                             f.BatchExportButton.PerformClick()
                             rows = f.BatchDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(",", Cells(r))).ToList()
                         End Sub)
            Dim header = "タイプ,曲名,難易度,Lv,平均スコア,最高スコア,フルコンボ,確率1,確率2,確率3,確率4,確率5"
            ' Bytes are compared, so the encoding, the CRLF after every line including the last,
            ' and the absence of any preamble before the header are all checked at once.
            Assert.Equal(sjis.GetBytes(header & vbCrLf & String.Join(vbCrLf, rows) & vbCrLf), File.ReadAllBytes(csv))
            ' Only two cute Master songs lie between levels 5 and 30.
            Assert.Equal(2, rows.Count)
            ' The file did not exist before, so the first export asks nothing.
            Assert.Empty(h.Dialogs)

            ' The file exists now: No keeps it, Yes rewrites it.
            File.WriteAllText(csv, "old")
            ' The host answers No to the next confirmation, and the existing file must keep its
            ' text.
            h.Answer = DialogResult.No
            FormHost.Run(Sub() h.Form.BatchExportButton.PerformClick())
            Assert.Equal("old", File.ReadAllText(csv))
            ' With Yes the file is written again and starts with the header once more.
            h.Answer = DialogResult.Yes
            FormHost.Run(Sub() h.Form.BatchExportButton.PerformClick())
            Assert.StartsWith(header & vbCrLf, File.ReadAllText(csv, sjis))
            ' Each of the two clicks asked the same overwrite question once.
            Assert.Equal({"確認:データを上書きしてもよろしいですか？", "確認:データを上書きしてもよろしいですか？"}, h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub SortCompareOrdersPercentColumnsByTheirDigitsAndScoreColumnsAsNumbers()
        ' Mono's DataGridView.Sort never raises SortCompare, so the grid's OnSortCompare is called as
        ' .NET's sorter calls it, with two cell values of one column.
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim g = h.Form.BatchDataGridView
                             ' Builds the event for rows 0 and 1 of one column, lets the grid's
                             ' handler decide, and returns the sign of its result, or 99 when the
                             ' handler left the pair to the grid's default order.
                             Dim compare = Function(column As Integer, a As String, b As String)
                                               Dim e As New DataGridViewSortCompareEventArgs(g.Columns(column), a, b, 0, 1)
                                               GetType(DataGridView).GetMethod("OnSortCompare", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {e})
                                               Return If(e.Handled, Math.Sign(e.SortResult), 99)
                                           End Function
                             ' Percent columns 7-11: "9.50%" < "12.34%" < "100.00%", unlike text order.
                             Assert.Equal(-1, compare(7, "9.50%", "12.34%"))
                             ' As text, "100.00%" would sort before "12.34%" since '0' comes
                             ' before '2'; the digits rank it higher.
                             Assert.Equal(1, compare(11, "100.00%", "12.34%"))
                             Assert.Equal(0, compare(9, "50.00%", "50.00%"))
                             ' Level and score columns 3-6 compare as numbers.
                             Assert.Equal(-1, compare(4, "99999", "100000"))
                             Assert.Equal(-1, compare(3, "9", "10"))
                             ' Type, title and difficulty keep the grid's own order.
                             Assert.Equal(99, compare(1, "b", "a"))
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub StatisticsCountOwnedCardsAtStartAndAfterAnEdit()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' 21 cards, 18 owned, 26 copies; SSR 5 of 6 (limited 2 of 3).
                             Assert.Equal("18/21(85.7%)", f.Statistics0.Text)
                             Assert.Equal("5/6(83.3%)", f.Statistics4.Text)
                             Assert.Equal("2/3(66.7%)", f.Statistics6.Text)
                             ' In the release-kind view R cards all count as permanent.
                             Assert.Equal("4/5(80%)", f.Statistics13.Text)
                             Assert.Equal("0/0 (0%)", f.Statistics14.Text)
                             Assert.Equal({"26", "6", "9", "5", "6"}, {f.StatisticsTotal0.Text, f.StatisticsTotal1.Text, f.StatisticsTotal2.Text, f.StatisticsTotal3.Text, f.StatisticsTotal4.Text})
                             Assert.Equal("SSR所持率 5/6[限定 2/3] SR所持率 6/6[限定 1/1,イベント 2/2] byデレステ計算機", f.StatisticsTextBox.Text)

                             ' The user owns two copies of the unowned limited SSR now.
                             Dim g = f.IdolDataGridView
                             ' The card is found by its search name, not by a row index, so the
                             ' grid's order does not matter.
                             Dim row = g.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("SearchName").Value) = "SSR[紅葉のリズム]赤城かえで")
                             ' The edit goes through the grid's editing control and EndEdit, so
                             ' the form sees the change as a user's typing and recounts.
                             g.CurrentCell = row.Cells("IdolNum")
                             g.BeginEdit(True)
                             g.EditingControl.Text = "2"
                             g.EndEdit()
                             ' One more owned card: 19/21 = 90.47… shows 90.5%, and the owned SSR
                             ' become 6/6.
                             Assert.Equal("19/21(90.5%)", f.Statistics0.Text)
                             Assert.Equal("6/6(100%)", f.Statistics4.Text)
                             ' Two copies added to the 26 give 28.
                             Assert.Equal("28", f.StatisticsTotal0.Text)
                             Assert.Equal("SSR所持率 6/6[限定 3/3] SR所持率 6/6[限定 1/1,イベント 2/2] byデレステ計算機", f.StatisticsTextBox.Text)
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Button3TogglesTheAttributeViewAndCopyPutsTheSummaryOnTheClipboard()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             f.MemberTab.SelectedTab = f.StatisticsTabPage
                             f.Button3.PerformClick()
                             ' Tag 1 marks the by-attribute view; the four captions switch to
                             ' total and the three types.
                             Assert.Equal(1, CInt(f.Button3.Tag))
                             Assert.Equal({"合計", "キュート", "クール", "パッション"}, {f.Label59.Text, f.Label60.Text, f.Label61.Text, f.Label62.Text})
                             ' Statistics14 is shown only in this view.
                             Assert.True(f.Statistics14.Visible)
                             ' Now by attribute: SSR Passion 1 of 2 owned, R Cool 1 of 1.
                             Assert.Equal("1/2(50%)", f.Statistics7.Text)
                             Assert.Equal("1/1(100%)", f.Statistics14.Text)
                             Assert.Equal("SSR所持率 5/6[Cu 2/2,Co 2/2,Pa 1/2] SR所持率 6/6[Cu 2/2,Co 2/2,Pa 2/2] byデレステ計算機", f.StatisticsTextBox.Text)

                             f.StatisticsCopyButton.PerformClick()
                             ' The copy button puts the summary text on the clipboard unchanged.
                             Assert.Equal(f.StatisticsTextBox.Text, Clipboard.GetText())

                             f.Button3.PerformClick()
                             ' A second click returns Tag to 0 and the release-kind captions,
                             ' hides Statistics14 and restores the earlier summary.
                             Assert.Equal(0, CInt(f.Button3.Tag))
                             Assert.Equal({"合計", "恒常", "限定", "イベント"}, {f.Label59.Text, f.Label60.Text, f.Label61.Text, f.Label62.Text})
                             Assert.False(f.Statistics14.Visible)
                             Assert.Equal("SSR所持率 5/6[限定 2/3] SR所持率 6/6[限定 1/1,イベント 2/2] byデレステ計算機", f.StatisticsTextBox.Text)
                         End Sub)
        End Using
    End Sub

End Class
