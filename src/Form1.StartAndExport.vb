' Sets up the main form at startup and writes user-editable card data back to text files.
' Form1_Load checks that both Access database files and the ACE OLE DB provider exist, fills the
' typed datasets, prepares the grids and selectors, and runs the file import routines. Event
' handlers are attached only at the end of loading. Form1_Shown then runs a first calculation
' while the form is hidden and restores the saved window size and position. ListExport and
' PtListExport save only the grid columns that loading leaves editable.
Imports System.Runtime.InteropServices
Imports System.Text

Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Math
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any exception in loading is caught at the end and reported as startup error 01. The steps
    ''' that have not yet run are skipped, but the form still opens.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The stopwatch is only used to write elapsed times for each loading phase to the
            ' console.
            Dim soutime As New Stopwatch()
            soutime.Start()

            ' Both paths are relative, so they resolve against the current working directory. If
            ' either file is missing, the process exits before any table adapter is filled.
            If System.IO.File.Exists(".\IdolDB.accdb") = True AndAlso System.IO.File.Exists(".\PotentialDB.accdb") = True Then
            Else
                MessageBox.Show("データベースファイルが見つかりませんでした。" & Environment.NewLine & "ホームページからファイルを再入手してください。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                System.Environment.Exit(0)
                Exit Sub
            End If

            ' The provider is checked before the Fill calls below. If it is missing, the program
            ' ends with a message instead of failing partway through loading.
            Dim OLEflag = IsExistOleDbProvider("Microsoft.ACE.OLEDB.12.0")
            If OLEflag = False Then
                MessageBox.Show("Microsoft.ACE.OLEDB.12.0がインストールされていません。" & Environment.NewLine &
                                "ReadMeに記載のURLよりインストールしてください。" & Environment.NewLine & "(もしくは32bit版と64bit版を変更してソフトを再起動してください)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                System.Environment.Exit(0)
                Exit Sub
            End If
            ' All seven tables are loaded into memory here. The list building, import routines and
            ' exports later in this class read these tables.
            Me.IdolListTableAdapter.Fill(Me.IdolDBDataSet.IdolList)
            Me.MusicListTableAdapter.Fill(Me.IdolDBDataSet.MusicList)
            Me.MusicGeneralTableAdapter.Fill(Me.IdolDBDataSet.MusicGeneral)
            Me.NotesListTableAdapter.Fill(Me.IdolDBDataSet.NotesList)
            Me.IdolPotentialTableAdapter.Fill(Me.PotentialDBDataSet.IdolPotential)
            Me.IdolIntroduceTableAdapter.Fill(Me.PotentialDBDataSet.IdolIntroduce)
            Me.IdolProfileTableAdapter.Fill(Me.PotentialDBDataSet.IdolProfile)
            Console.WriteLine("データ読込 " & soutime.Elapsed.ToString)

            ' The grid gets six fixed slots, labelled in column 0. The last slot (index 5) is the
            ' guest and is tinted so it stands apart from the five members.
            MemberDataGridView.Rows.Add(6)
            MemberDataGridView.Rows(0).Cells(0).Value = "センター"
            MemberDataGridView.Rows(1).Cells(0).Value = "二番手"
            MemberDataGridView.Rows(2).Cells(0).Value = "三番手"
            MemberDataGridView.Rows(3).Cells(0).Value = "四番手"
            MemberDataGridView.Rows(4).Cells(0).Value = "五番手"
            MemberDataGridView.Rows(5).Cells(0).Value = "ゲスト"
            MemberDataGridView.Rows(5).DefaultCellStyle.BackColor = Color.Ivory
            ' There are twenty support rows. The second half, rows 10 to 19, gets a grey
            ' background.
            SupportDataGridView.Rows.Add(20)
            For tmp As Integer = 10 To 19
                SupportDataGridView.Rows(tmp).DefaultCellStyle.BackColor = Color.Gainsboro
            Next
            FavoriteDataGridView.Rows.Add(20)
            AutoFormationDataGridView.Rows.Add(20)

            ' Member and support rows keep a fixed slot order. Column sorting is turned off so a
            ' header click cannot reorder them.
            For Each col As DataGridViewColumn In MemberDataGridView.Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            For Each col As DataGridViewColumn In SupportDataGridView.Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            ' Every idol column is locked first, then only the number and ability level columns
            ' are reopened. These are the values ListExport writes for built-in rows.
            For Each col As DataGridViewColumn In IdolDataGridView.Columns
                col.ReadOnly = True
            Next
            IdolDataGridView.Columns(IdolNum.Name).ReadOnly = False
            IdolDataGridView.Columns(AblLv.Name).ReadOnly = False
            ' The same pattern applies here: only the four potential columns stay editable. They
            ' match the four values that PtListExport saves per idol.
            For Each col2 As DataGridViewColumn In PotentialDataGridView.Columns
                col2.ReadOnly = True
            Next
            PotentialDataGridView.Columns(PtVocal.Name).ReadOnly = False
            PotentialDataGridView.Columns(PtDance.Name).ReadOnly = False
            PotentialDataGridView.Columns(PtVisual.Name).ReadOnly = False
            PotentialDataGridView.Columns(PtLife.Name).ReadOnly = False

            RaritySelect.Text = "全て"
            TypeSelect.Text = "全て"
            CenterSelect.Text = "全て"
            AbilitySelect.Text = "全て"
            OtherSelect.Text = "全て"
            SearchSelect.Text = "全て"
            PtTypeSelect.Text = "全て"
            PtAllocateSelect.Text = "全て"
            PtViewSelect.Text = ""
            ComboBox4.Text = "全アピール"
            ComboBox5.Text = "中確率"
            ComboBox6.Text = "少しの間"
            ComboBox7.Text = "スコアアップ"
            ComboBox8.Text = "-"
            ComboBox9.Text = "-"
            ComboBox10.Text = "-"
            TrainingRarity.Text = "SSR"
            Trainer1Rarity.Text = "R/ベテトレ"
            Trainer2Rarity.Text = "R/ベテトレ"
            Trainer3Rarity.Text = "SR/マストレ"
            Trainer4Rarity.Text = "SR/マストレ"

            ' The three ability picture boxes get fixed pixel sizes before any drawing code runs.
            AblIDolPictureBox.Width = 560
            AblIDolPictureBox.Height = 120
            AblTgtPictureBox.Width = 560
            AblTgtPictureBox.Height = 120
            AblLifePictureBox.Width = 600
            AblLifePictureBox.Height = 120

            DrawGradient(AblInfoJudgeCaptionLabel.Width, AblInfoJudgeCaptionLabel.Height, AblInfoJudgeCaptionLabel, "Judge")

            Console.WriteLine("項目初期化 " & soutime.Elapsed.ToString)

            ' The imports run after the datasets are filled and the grid rows exist, so they can
            ' write into both.
            ListImport()
            PtListImport()
            FavoriteImport()
            SettingImport()
            NotesListImport()
            Console.WriteLine("ファイルデータ読込 " & soutime.Elapsed.ToString)


            DrawLifeLine()

            calcStatistics()

            ' The R-side lists take only rows of rarity "R". The SR-side lists take both "R" and
            ' "N" rows. Names are sorted and then de-duplicated.
            Dim sr_list As New List(Of String)
            Dim r_list As New List(Of String)
            For Each rows As IdolDBDataSet.IdolListRow In Me.IdolDBDataSet.IdolList
                If rows(Rarity.Name) = "R" Then
                    sr_list.Add(rows(IdolName.Name))
                    r_list.Add(rows(IdolName.Name))
                ElseIf rows(Rarity.Name) = "N" Then
                    sr_list.Add(rows(IdolName.Name))
                End If
            Next
            r_list.Sort()
            sr_list.Sort()

            ' Distinct keeps the first occurrence of each name in its existing order, so the
            ' arrays stay sorted. The same name on several rows appears once.
            Dim r_array As String() = r_list.Distinct.ToArray 'SRのスーツ状態が異なる場合 
            Dim sr_array As String() = sr_list.Distinct.ToArray 'RはSR側のみ追加

            CaravanSR1NameBox.Items.Clear()
            CaravanSR1NameBox.Items.AddRange(sr_array.ToArray)
            CaravanSR2NameBox.Items.Clear()
            CaravanSR2NameBox.Items.AddRange(sr_array.ToArray)
            CaravanR1NameBox.Items.Clear()
            CaravanR1NameBox.Items.AddRange(r_array.ToArray)
            CaravanR2NameBox.Items.Clear()
            CaravanR2NameBox.Items.AddRange(r_array.ToArray)

            Dim musictitle_list As New List(Of String)
            For Each rows As IdolDBDataSet.MusicListRow In Me.IdolDBDataSet.MusicList
                musictitle_list.Add(rows("MusicTitle"))
            Next
            musictitle_list.Sort()
            CaravanMusicTitleBox.Items.Clear()
            CaravanMusicTitleBox.Items.AddRange(musictitle_list.ToArray)

            BatchTypeBox.Text = "全タイプ"
            BatchDifficultBox.Text = "Master"
            BatchLvLowBox.Text = 5
            BatchLvHighBox.Text = 30

            ' Every item in lists 3, 5 and 6 is checked by default, but only the first item in
            ' list 4. Their handlers are attached after this, so setting the defaults does not run
            ' them.
            For i = 0 To CheckedListBox3.Items.Count - 1
                CheckedListBox3.SetItemChecked(i, True)
            Next
            CheckedListBox4.SetItemChecked(0, True)
            For i = 0 To CheckedListBox5.Items.Count - 1
                CheckedListBox5.SetItemChecked(i, True)
            Next
            For i = 0 To CheckedListBox6.Items.Count - 1
                CheckedListBox6.SetItemChecked(i, True)
            Next
            AddHandler CheckedListBox3.SelectedIndexChanged, AddressOf ItemCheckCheck3
            AddHandler CheckedListBox4.SelectedIndexChanged, AddressOf ItemCheckCheck4
            AddHandler CheckedListBox5.SelectedIndexChanged, AddressOf ItemCheckCheck5
            AddHandler CheckedListBox6.SelectedIndexChanged, AddressOf ItemCheckCheck6
            AddHandler CheckBox5.CheckStateChanged, AddressOf CoopModeInvert
            AblSel()

            ' If DBTime's text fails to parse, savetime keeps Date.MinValue. The fixed date is
            ' then later and is shown. A saved time later than the fixed date is kept instead.
            Dim a As Date = CDate("2017/09/08 21:20:00")
            Dim savetime As Date
            Date.TryParse(DBTime.Text, savetime)
            If a > savetime Then
                ' Tag holds the full date and time, while Text shows only the short date.
                DBTime.Tag = a.ToString
                DBTime.Text = a.ToShortDateString
            Else
                DBTime.Tag = savetime.ToString
                DBTime.Text = savetime.ToShortDateString
            End If

            Dim today_birthday As String = ""
            Dim today_happy_birthday As String = "Happy Birthday! "
            Dim nowdate As Date = Today
            ' Sub-item 1 is read as a date. A month/day text converts to that day in the current
            ' year, so it equals Today only on the birthday. Several matches are joined with " &
            ' ".
            For Each buf2 As ListViewItem In IdolListView.Items
                If CDate(buf2.SubItems(1).Text) = nowdate Then
                    If today_birthday = "" Then
                        today_birthday = buf2.Text
                    Else
                        today_birthday += " & " & buf2.Text
                    End If
                End If
            Next
            If today_birthday <> "" Then
                Me.Text = "デレステ計算機 Happy Birthday! " & today_birthday
                BitrhdayTabPage.Text = today_happy_birthday & today_birthday
                BitrhdayTabPage.Tag = today_birthday
            Else
                BitrhdayTabPage.Text = "本日誕生日のアイドルはいません"
                ' When there is no birthday today, the tab at index 2 of the profile tab control
                ' is removed.
                ProfileTabControl.TabPages.RemoveAt(2)
            End If

            Dim next_birthday As String = ""
            ' The label starts with tomorrow's month/day. Each day without a match rebuilds it for
            ' the following day, so the label always names the day being searched.
            Dim next_happy_birthday As String = "Next Birthday(" & nowdate.AddDays(1).Month & "/" & nowdate.AddDays(1).Day & ") "
            ' Days 1 to 30 ahead are scanned, and the loop stops at the first day with any match.
            ' For example, with no match at h=1, the label moves to day 2; a match at h=2 then
            ' shows day 2 with all names for that day. If there is no match within 30 days, the
            ' tab text is left unchanged.
            For h = 1 To 30
                For Each buf2 As ListViewItem In IdolListView.Items
                    ' This is a text comparison, so the sub-item must be written as month/day
                    ' without leading zeros to match.
                    If buf2.SubItems(1).Text = nowdate.AddDays(h).Month & "/" & nowdate.AddDays(h).Day Then
                        If next_birthday = "" Then
                            next_birthday = buf2.Text
                        Else
                            next_birthday += " & " & buf2.Text
                        End If
                    End If
                Next
                If next_birthday <> "" Then
                    NextBirthdayTabPage.Text = next_happy_birthday & next_birthday
                    NextBirthdayTabPage.Tag = next_birthday
                    Exit For
                Else
                    next_happy_birthday = "Next Birthday(" & nowdate.AddDays(h + 1).Month & "/" & nowdate.AddDays(h + 1).Day & ") "
                End If
            Next

            ' The heading text changes from day 3 of month 9 to the end of that month.
            If Today.Month = 9 Then
                If Today.Day >= 3 Then
                    MusicGroup.Text = "楽曲データ ───── Happy Anniversaly! The IdolM@ster Cinderella Girls Starlight Stage!!"
                End If
            End If

            IdolListTab.TabPages.Remove(TSupportTabPage)

            ' Handlers are attached last, so control changes made during loading, including those
            ' by the import routines, do not trigger the recalculation and update handlers.
            HandlePlus()
            soutime.Stop()
            Console.WriteLine("起動時間 " & soutime.Elapsed.ToString)

        Catch ex As Exception
            MessageBox.Show("起動時エラー 01" & Environment.NewLine & ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Errors are reported as startup error 02. The Finally block makes the form visible again even
    ''' if the calculation or resizing throws.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' The form stays hidden while the first calculation runs and the window is resized and
            ' moved, so these changes are not drawn one by one.
            Me.Visible = False
            AppealCalcFlow({1, 1, 1, 1, 1, 1, 1, 1}, 0)

            ' Clearing the current cells leaves no grid cell selected when the form first appears.
            IdolDataGridView.CurrentCell = Nothing
            MemberDataGridView.CurrentCell = Nothing
            SupportDataGridView.CurrentCell = Nothing
            MusicDataGridView.CurrentCell = Nothing

            Dim ScreenHeight As Integer = Screen.GetWorkingArea(Me).Height
            Dim ScreenWidth As Integer = Screen.GetWorkingArea(Me).Width
            ' The saved size and position come from label Text and Tag values. Each is applied
            ' only if it is numeric, so a missing or damaged value keeps the designer default.
            If IsNumeric(WinSizeLabel.Text) = True Then Me.Width = WinSizeLabel.Text
            If IsNumeric(WinSizeLabel.Tag) = True Then Me.Height = WinSizeLabel.Tag
            If IsNumeric(WinPosLabel.Text) = True Then Me.Top = WinPosLabel.Text
            If IsNumeric(WinPosLabel.Tag) = True Then Me.Left = WinPosLabel.Tag
            ' A restored size larger than the working area is reduced to 50 pixels less than it.
            ' For example, a 1200-pixel-high saved height on a 1040-pixel working area becomes
            ' 990.
            If Me.Height > ScreenHeight Then
                Me.Height = ScreenHeight - 50
            End If
            If Me.Width > ScreenWidth Then
                Me.Width = ScreenWidth - 50
            End If
            MusicTypeBox.Focus()
            Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
            Me.Visible = True
            ' The idol grid may grow to the screen width and to the working height minus 500, but
            ' never below 200. For example, a height of 1040 gives 540, and a height of 600 gives
            ' 200.
            IdolDataGridView.MaximumSize = New System.Drawing.Size(ScreenWidth, Math.Max(ScreenHeight - 500, 200))

        Catch ex As Exception
            MessageBox.Show("起動時エラー 02" & Environment.NewLine & ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Visible = True
        End Try
    End Sub

    ''' <summary>
    ''' Several controls share one handler. Title and difficulty changes go to the music update,
    ''' while event, groove and room values go to the appeal recalculation. Both KeyUp and
    ''' ValueChanged on the over-support spinner call the same method.
    ''' </summary>
    Sub HandlePlus()
        AddHandler MusicTitleBox.SelectedIndexChanged, AddressOf NeedMusicUpdate_SelectedIndexChanged
        AddHandler MusicDifficultBox.SelectedIndexChanged, AddressOf NeedMusicUpdate_SelectedIndexChanged
        AddHandler EventTypeBox.SelectedIndexChanged, AddressOf NeedApeealRecalc_SelectedIndexChanged
        AddHandler EventTargetBox.SelectedIndexChanged, AddressOf NeedApeealRecalc_SelectedIndexChanged
        AddHandler EventEffectUpDown.ValueChanged, AddressOf NeedApeealRecalc_SelectedIndexChanged
        AddHandler EventGrooveBox.SelectedIndexChanged, AddressOf NeedApeealRecalc_SelectedIndexChanged
        AddHandler RoomCuUpDown.ValueChanged, AddressOf NeedApeealRecalc_SelectedIndexChanged
        AddHandler RoomCoUpDown.ValueChanged, AddressOf NeedApeealRecalc_SelectedIndexChanged
        AddHandler RoomPaUpDown.ValueChanged, AddressOf NeedApeealRecalc_SelectedIndexChanged
        AddHandler IdolDataGridView.CellEndEdit, AddressOf IdolDataGridView_CellEndEdit
        AddHandler PotentialDataGridView.CellEndEdit, AddressOf PotentialDataGridView_CellEndEdit
        AddHandler GuestVoPtBox.TextChanged, AddressOf GuestPtBox_TextChanged
        AddHandler GuestDaPtBox.TextChanged, AddressOf GuestPtBox_TextChanged
        AddHandler GuestViPtBox.TextChanged, AddressOf GuestPtBox_TextChanged
        AddHandler GuestLifePtBox.TextChanged, AddressOf GuestPtBox_TextChanged
        AddHandler OverSupportCheckBox.CheckedChanged, AddressOf OverSupportCheckBox_CheckedChanged
        AddHandler OverSupportNumericUpDown.ValueChanged, AddressOf OverSupportNumericUpDown_ValueChanged
        AddHandler OverSupportNumericUpDown.KeyUp, AddressOf OverSupportNumericUpDown_ValueChanged
        AddHandler SetPtVoUpDown.ValueChanged, AddressOf SetPtUpDown_ValueChanged
        AddHandler SetPtDaUpDown.ValueChanged, AddressOf SetPtUpDown_ValueChanged
        AddHandler SetPtViUpDown.ValueChanged, AddressOf SetPtUpDown_ValueChanged
        AddHandler SetPtLifeUpDown.ValueChanged, AddressOf SetPtUpDown_ValueChanged
        AddHandler CoopModeBox.CheckedChanged, AddressOf CoopModeBox_CheckedChanged
    End Sub

    ''' <summary>
    ''' The file is overwritten in Shift_JIS with a fixed header line, then one line per idol row.
    ''' Errors are shown as save error 01 and are not rethrown.
    ''' </summary>
    Sub ListExport()
        Try
            Using objStreamWriter As New StreamWriter(".\IdolData.txt", False, System.Text.Encoding.GetEncoding("shift_jis"))
            Dim buf As String = ""
            buf = "2,3,2,144"
            objStreamWriter.WriteLine(buf)
            For Each rows As IdolDBDataSet.IdolListRow In Me.IdolDBDataSet.IdolList
                ' Rows whose SearchName starts with "User" are written in full: every column in
                ' table order, each followed by a comma. All other rows store only the key and the
                ' two editable values, so database data is not duplicated.
                If Strings.Left(rows(SearchName.Name), 4) = "User" Then
                    buf = "User,"
                    For i = 0 To Me.IdolDBDataSet.IdolList.Columns.Count - 1
                        buf += rows(i) & ","
                    Next
                Else
                    ' A built-in row becomes "Master,<SearchName>,<IdolNum>,<AblLv>", with no
                    ' trailing comma, unlike the User lines.
                    buf = "Master," & rows(SearchName.Name) & "," & rows(IdolNum.Name) & "," & rows(AblLv.Name)
                End If
                objStreamWriter.WriteLine(buf)
            Next
            objStreamWriter.Close()
            End Using
        Catch ex As Exception
            MsgBox("終了時データ保存エラー 01" & Chr(13) & Chr(10) & ex.Message, vbCritical, "エラー")
        End Try
    End Sub

    ''' <summary>
    ''' This writes the same header as ListExport, then one comma-separated line per potential row.
    ''' Each line holds the idol name and its vocal, dance, visual and life values, the four columns
    ''' loading leaves editable. Errors are shown as save error 02.
    ''' </summary>
    Sub PtListExport()
        Try
            Using objStreamWriter As New StreamWriter(".\PotentialData.txt", False, System.Text.Encoding.GetEncoding("shift_jis"))
            Dim buf As String
            buf = "2,3,2,144"
            objStreamWriter.WriteLine(buf)
            For Each rows2 As PotentialDBDataSet.IdolPotentialRow In Me.PotentialDBDataSet.IdolPotential
                buf = rows2(PtIdolName.Name) & "," & rows2(PtVocal.Name) & "," & rows2(PtDance.Name) & "," & rows2(PtVisual.Name) & "," & rows2(PtLife.Name)
                objStreamWriter.WriteLine(buf)
            Next
            objStreamWriter.Close()
            End Using
        Catch ex As Exception
            MsgBox("終了時データ保存エラー 02" & Chr(13) & Chr(10) & ex.Message, vbCritical, "エラー")
        End Try
    End Sub
End Class
