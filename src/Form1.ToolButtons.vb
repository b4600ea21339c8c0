Imports System.IO
Imports System.Net
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Runs when the over-support box is toggled. Both branches send AppealCalcFlow the same
    ''' eight-flag array, so the recalculation happens either way. Only whether the numeric box is
    ''' enabled differs.
    ''' </summary>
    Private Sub OverSupportCheckBox_CheckedChanged(sender As Object, e As EventArgs)
        If OverSupportCheckBox.Checked Then
            OverSupportNumericUpDown.Enabled = True
            AppealCalcFlow({0, 0, 0, 0, 1, 1, 1, 0}, 0)
        Else
            OverSupportNumericUpDown.Enabled = False
            AppealCalcFlow({0, 0, 0, 0, 1, 1, 1, 0}, 0)
        End If
    End Sub

    ''' <summary>
    ''' Changing Value here raises ValueChanged again, but the second pass finds a whole number and
    ''' leaves Value as it is. For example, 2.4 becomes 2, and the nested call and this call each
    ''' run AppealCalcFlow once. Decimal Math.Round rounds to even, so 2.5 gives 2 and 3.5 gives 4.
    ''' If TryParse fails, trans stays 0.
    ''' </summary>
    Private Sub OverSupportNumericUpDown_ValueChanged(sender As Object, e As EventArgs)
        Dim trans As Decimal
        Decimal.TryParse(OverSupportNumericUpDown.Value, trans)
        OverSupportNumericUpDown.Value = Math.Round(trans, 0)
        AppealCalcFlow({0, 0, 0, 0, 1, 1, 1, 0}, 0)
    End Sub

    ''' <summary>
    ''' Only enables or disables NumericUpDown14. Nothing is recalculated here.
    ''' </summary>
    Private Sub OneMissCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles OneMissCheckBox.CheckedChanged
        If OneMissCheckBox.Checked Then
            NumericUpDown14.Enabled = True
        Else
            NumericUpDown14.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The button text holds the state and names the view now shown. It cycles アイドル別 → 特技別 → ライフ推移
    ''' → アイドル別. Each branch matches on the exact string the previous branch wrote, so renaming one
    ''' label means changing two branches. Any other text leaves everything as it is. This handler
    ''' only switches visibility; ScaleNumericUpDown_ValueChanged also handles this Click and does
    ''' the redraw.
    ''' </summary>
    Private Sub AblChangeButton_Click(sender As Object, e As EventArgs) Handles AblChangeButton.Click
        If AblChangeButton.Text = "アイドル別" Then
            AblChangeButton.Text = "特技別"
            AblTgtPictureBox.Visible = True
            AblIDolPictureBox.Visible = False
            AblLifePictureBox.Visible = False
            ' The skill view reuses CheckBox1 as the skill-name toggle and hides the other three
            ' boxes.
            CheckBox1.Text = "特技名"
            CheckBox2.Visible = False
            CheckBox3.Visible = False
            CheckBox4.Visible = False
        ElseIf AblChangeButton.Text = "特技別" Then
            AblChangeButton.Text = "ライフ推移"
            AblLifePictureBox.Visible = True
            AblIDolPictureBox.Visible = False
            AblTgtPictureBox.Visible = False
            CheckBox1.Visible = False
        ElseIf AblChangeButton.Text = "ライフ推移" Then
            AblChangeButton.Text = "アイドル別"
            AblIDolPictureBox.Visible = True
            AblTgtPictureBox.Visible = False
            AblLifePictureBox.Visible = False
            CheckBox1.Text = "名前"
            CheckBox1.Visible = True
            CheckBox2.Visible = True
            CheckBox3.Visible = True
            CheckBox4.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to seven events, not just the scale change. CheckBox1 to CheckBox4 state changes are
    ''' also handled by CheckBox1_CheckStateChanged, which calls DrawAblGrahic too, so toggling one
    ''' of those boxes draws twice.
    ''' </summary>
    Private Sub ScaleNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles ScaleNumericUpDown.ValueChanged, AblChangeButton.Click, CheckBox1.CheckStateChanged, CheckBox2.CheckStateChanged, AvilityLabelDrawCheckBox.CheckStateChanged, CheckBox3.CheckStateChanged, CheckBox4.CheckStateChanged
        DrawAblGrahic()
    End Sub

    ''' <summary>
    ''' Shared by the four display toggles. sender is used late-bound, so it relies on the sender
    ''' having checked and backcolor members. A checked box is highlighted in GreenYellow and an
    ''' unchecked one goes back to transparent.
    ''' </summary>
    Private Sub CheckBox1_CheckStateChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckStateChanged, CheckBox4.CheckStateChanged, CheckBox3.CheckStateChanged, CheckBox2.CheckStateChanged
        If sender.checked = True Then
            sender.backcolor = Color.GreenYellow
        Else
            sender.backcolor = Color.Transparent
        End If
        DrawAblGrahic()
    End Sub

    Private Sub VersionLabel_Click(sender As Object, e As MouseEventArgs) Handles VersionLabel.MouseClick

        ' Process.Start passes the address to the system's default handler. Any failure is shown
        ' with error code 01 instead of being thrown.
        Try
            Process.Start("https://social.example/calc_author")
        Catch ex As Exception
            MessageBox.Show("リンクオープンエラー 01" & Environment.NewLine & ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Compares a remote date text with the date kept in DBTime.Tag. Only when the remote one is
    ''' later does it replace the local database file, refill the tables, re-import lists and
    ''' recalculate everything. Any exception along the way ends in the single error box at the
    ''' bottom.
    ''' </summary>
    Private Sub DBUpdate_Click(sender As Object, e As EventArgs) Handles DBUpdate.Click
        Try
            Dim DateFile As String = "http://data.example/CGCDate.txt"
            Dim DateFileDTTMP As String
            Dim DateFileDT As Date
            Dim DateTagDT As Date
            ' UTF-8 is set before downloading so the text decodes as UTF-8 rather than the
            ' client's default encoding.
            Using WebClient As New WebClient
            WebClient.Encoding = System.Text.Encoding.UTF8

            DateFileDTTMP = WebClient.DownloadString(DateFile)
            End Using

            ' A failed TryParse leaves the date at Date.MinValue. An unreadable remote date
            ' therefore never counts as newer, while an unreadable Tag makes any readable remote
            ' date trigger the update.
            Date.TryParse(DateFileDTTMP, DateFileDT)
            Date.TryParse(DBTime.Tag, DateTagDT)

            ' For example, a remote date one day after the Tag's date takes the update branch, and
            ' an equal date reports no new data.
            If DateFileDT > DateTagDT Then
                MessageBox.Show("新規データがあるため更新を行います。", "データベース更新", MessageBoxButtons.OK,
                        MessageBoxIcon.Information)
                ' ListExport runs before the database file is overwritten, and ListImport runs
                ' after the tables are refilled from the new file. Swapping either step would run
                ' it against the other database.
                ListExport()
                ' Arguments: empty user name and password, progress UI shown, a 60000 ms timeout
                ' and overwrite on. With UICancelOption.DoNothing, cancelling the dialog does not
                ' throw. The relative path resolves against the current working directory.
                My.Computer.Network.DownloadFile("http://data.example/IdolDB.accdb", ".\IdolDB.accdb", "", "", True, 60000, True, FileIO.UICancelOption.DoNothing)
                ' The Tag keeps the full date-time text for the next comparison, while the label
                ' shows only the short date.
                DBTime.Tag = DateFileDT.ToString
                DBTime.Text = DateFileDT.ToShortDateString

                ' All four tables are refilled because the file under them has just been replaced.
                IdolListTableAdapter.Fill(IdolDBDataSet.IdolList)
                MusicListTableAdapter.Fill(IdolDBDataSet.MusicList)
                MusicGeneralTableAdapter.Fill(IdolDBDataSet.MusicGeneral)
                NotesListTableAdapter.Fill(IdolDBDataSet.NotesList)
                ListImport()
                NotesListImport()

                ' Every flag set to 1 asks AppealCalcFlow for a full recalculation on the new
                ' data.
                AppealCalcFlow({1, 1, 1, 1, 1, 1, 1, 1}, 0)

                calcStatistics()

                DBUpdate.Text = "更新完了"

                MessageBox.Show("データベースを更新しました。" & Environment.NewLine &
                                "新曲データがある場合、一度楽曲タイプを変更すると表示されます",
                                "データベース更新",
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                DBUpdate.Text = "更新なし"
                MessageBox.Show("新規データはありませんでした。", "データベース更新",
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show("データダウンロードエラー 01" & Environment.NewLine & ex.Message, "エラー",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the screen area under the form's bounds, including anything drawn over the form, into
    ''' a bitmap. It saves the bitmap as JPEG under the first free name Cap00001.jpg, Cap00002.jpg
    ''' and so on in the working directory.
    ''' </summary>
    Private Sub CaptureButton_Click(sender As Object, e As EventArgs) Handles CaptureButton.Click
        Try
            Dim bmp As Bitmap
            Dim imgPath As String = "Cap"
            ' For a top-level form, Bounds is in screen coordinates, which is what CopyFromScreen
            ' expects as its source origin.
            Dim rect = Me.Bounds

            Dim Sert As Integer

            bmp = New Bitmap(rect.Width, rect.Height, Imaging.PixelFormat.Format32bppArgb)
            ' The Using block disposes the bitmap on every exit path, including the Exit Sub in
            ' the loop.
            Using bmp
            Using g = Graphics.FromImage(bmp)
                g.CopyFromScreen(rect.X, rect.Y, 0, 0, rect.Size, CopyPixelOperation.SourceCopy)
            End Using

            If Not bmp Is Nothing Then
                Sert = 0
                Dim fileCount As Integer = 0
                ' Probes names upward from 1. If Cap00001 and Cap00002 exist, the image is saved
                ' as Cap00003.jpg. Format with "00000" pads to five digits.
                Do
                    fileCount += 1
                    ' Reaching 100000 means 00001 to 99999 are all taken. The number would need
                    ' six digits, so the method reports the error and stops.
                    If fileCount = 100000 Then
                        MessageBox.Show("画面キャプチャエラー 02" & Environment.NewLine &
                                        "スクリーンショットファイルが多すぎます。ファイルを移動させてください。", "エラー",
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    If Not File.Exists(imgPath & Format(fileCount, "00000") & ".jpg") Then
                        bmp.Save(imgPath & Format(fileCount, "00000") & ".jpg", Imaging.ImageFormat.Jpeg)
                        Sert = 1
                    End If
                Loop Until Sert = 1
            End If
            End Using
        Catch ex As Exception
            MessageBox.Show("画面キャプチャエラー 01" & Environment.NewLine & ex.Message, "エラー",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a summary of the formation, appeal totals, song and predicted scores, then copies it
    ''' to the clipboard. Holding Shift while clicking gives tab-separated fields for pasting into a
    ''' spreadsheet; otherwise it gives colon-separated readable text.
    ''' </summary>
    Private Sub CopyButton_Click(sender As Object, e As EventArgs) Handles CopyButton.Click
        Try
            Dim sb As New System.Text.StringBuilder(500)

            If (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
                sb.Append("デレステ計算機" & vbTab & "Ver2.32" & Environment.NewLine)

                For a As Integer = 0 To 5
                    ' Concatenating with "" turns a Nothing cell into an empty string, so rows
                    ' without a name are skipped instead of throwing. The grid must have at least
                    ' six rows, or the exception is caught below.
                    If MemberDataGridView.Rows(a).Cells(MemberSearchName.Name).Value & "" <> "" Then
                        sb.Append(MemberDataGridView.Rows(a).Cells(MemberSearchName.Name).Value)
                        sb.Append(vbTab)
                        sb.Append(MemberDataGridView.Rows(a).Cells(MemberRevTotalApl.Name).Value)
                        sb.Append(vbTab)
                        ' Row 0 is the center and row 5 the guest, so only those two get a
                        ' position tag.
                        If a = 0 Then
                            sb.Append("(センター)")
                        ElseIf a = 5 Then
                            sb.Append("(ゲスト)")
                        End If
                        sb.Append(Environment.NewLine)
                    End If
                Next

                sb.Append("サポメンアピール合計" & vbTab & AppealSupportLabel.Text & vbTab & "アピール総合計" & vbTab &
                          AppealTotalLabel.Text &
                          Environment.NewLine)
                sb.Append("曲名" & vbTab & MusicTitleBox.Text & vbTab & "難易度" & vbTab & MusicDifficultBox.Text & vbTab &
                          "楽曲レベル" & vbTab &
                          MusicLvLabel.Text & Environment.NewLine)
                sb.Append("予想スコア(平均)" & vbTab & AverageScoreLabel.Text & vbTab & " 予想スコア(理論値)" & vbTab &
                          MaxScoreLabel.Text)
            Else
                sb.Append("デレステ計算機 Ver2.32" & Environment.NewLine)

                For a As Integer = 0 To 5
                    If MemberDataGridView.Rows(a).Cells(MemberSearchName.Name).Value & "" <> "" Then
                        sb.Append(MemberDataGridView.Rows(a).Cells(MemberSearchName.Name).Value)
                        sb.Append("：")
                        sb.Append(MemberDataGridView.Rows(a).Cells(MemberRevTotalApl.Name).Value)
                        If a = 0 Then
                            sb.Append(" (センター)")
                        ElseIf a = 5 Then
                            sb.Append(" (ゲスト)")
                        End If
                        sb.Append(Environment.NewLine)
                    End If
                Next

                sb.Append("サポメンアピール合計：" & AppealSupportLabel.Text & " アピール総合計：" & AppealTotalLabel.Text &
                          Environment.NewLine)
                sb.Append("曲名：" & MusicTitleBox.Text & " 難易度：" & MusicDifficultBox.Text & " 楽曲レベル：" &
                          MusicLvLabel.Text &
                          Environment.NewLine)
                sb.Append("予想スコア(平均)：" & AverageScoreLabel.Text & " 予想スコア(理論値)：" & MaxScoreLabel.Text)
            End If

            ' Clipboard.SetText throws on an empty string, but sb always holds the title line at
            ' this point.
            Clipboard.SetText(sb.ToString)

        Catch ex As Exception
            MessageBox.Show("データコピーエラー 01" & Environment.NewLine & ex.Message, "エラー",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Tag toggles between 0 and 1 and holds the state. Any value other than 0 falls to the Else
    ''' branch and resets it to 0. Only the skill graphic is redrawn here; appeal values are not
    ''' recalculated.
    ''' </summary>
    Private Sub SetAblLvButton_Click(sender As Object, e As EventArgs) Handles SetAblLvButton.Click
        If SetAblLvButton.Tag = 0 Then
            SetAblLvButton.Tag = 1
            SetAblLvButton.Text = "特技Lv" & Environment.NewLine & "ALL10"
            SetAblLvButton.BackColor = Color.GreenYellow
        Else
            SetAblLvButton.Tag = 0
            SetAblLvButton.Text = "特技Lv" & Environment.NewLine & "通常"
            SetAblLvButton.BackColor = SystemColors.Control
        End If

        DrawAblGrahic()
    End Sub

    ''' <summary>
    ''' When turned on, the button text lists the four potential values in the order Vo/Da/Vi/Life.
    ''' Both branches run the same recalculation, with the first flag off.
    ''' </summary>
    Private Sub SetPotentialButton_Click(sender As Object, e As EventArgs) Handles SetPotentialButton.Click
        If SetPotentialButton.Tag = 0 Then
            SetPotentialButton.Tag = 1
            SetPotentialButton.Text = "ポテンシャル" & Environment.NewLine & SetPtVoUpDown.Value & "/" &
                                      SetPtDaUpDown.Value & "/" & SetPtViUpDown.Value & "/" &
                                      SetPtLifeUpDown.Value
            SetPotentialButton.BackColor = Color.GreenYellow
            AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
        Else
            SetPotentialButton.Tag = 0
            SetPotentialButton.Text = "ポテンシャル" & Environment.NewLine & "通常"
            SetPotentialButton.BackColor = SystemColors.Control
            AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only for whatever events it is attached to elsewhere. It
    ''' acts only while potential mode is on. The recalculation and the button text then follow the
    ''' new value, and changes made while the mode is off take effect when it is switched on.
    ''' </summary>
    Private Sub SetPtUpDown_ValueChanged(sender As Object, e As EventArgs)
        If SetPotentialButton.Tag = 1 Then
            AppealCalcFlow({0, 1, 1, 1, 1, 1, 1, 1}, 0)
            SetPotentialButton.Text = "ポテンシャル" & Environment.NewLine & SetPtVoUpDown.Value & "/" &
                                      SetPtDaUpDown.Value & "/" & SetPtViUpDown.Value & "/" &
                                      SetPtLifeUpDown.Value
        End If
    End Sub

    ''' <summary>
    ''' Switches the member grid between co-op roles and normal positions. It also swaps the handler
    ''' behind the auto-formation button and turns off the options co-op does not use. Each branch
    ''' ends with a full recalculation.
    ''' </summary>
    Private Sub CoopModeBox_CheckedChanged(sender As Object, e As EventArgs)
        If CoopModeBox.Checked Then
            MemberDataGridView.Columns(0).DefaultCellStyle.Font = New Font("MS UI Gothic", 7.5!)

            MemberDataGridView.Rows(0).Cells(0).Value = "Center"
            MemberDataGridView.Rows(1).Cells(0).Value = "Vocalist"
            MemberDataGridView.Rows(2).Cells(0).Value = "Dancer"
            MemberDataGridView.Rows(3).Cells(0).Value = "Performer"
            MemberDataGridView.Rows(4).Cells(0).Value = "Leader"
            MemberDataGridView.Rows(5).Cells(0).Value = "-"

            ' In co-op mode each row's colour is repeated on the matching nomination menu item
            ' below, so row and menu stay visually paired.
            MemberDataGridView.Rows(0).DefaultCellStyle.BackColor = Color.Snow
            MemberDataGridView.Rows(1).DefaultCellStyle.BackColor = Color.GhostWhite
            MemberDataGridView.Rows(2).DefaultCellStyle.BackColor = Color.Azure
            MemberDataGridView.Rows(3).DefaultCellStyle.BackColor = Color.Cornsilk
            MemberDataGridView.Rows(4).DefaultCellStyle.BackColor = Color.Honeydew
            MemberDataGridView.Rows(5).DefaultCellStyle.BackColor = Color.LightGray

            CenterGroup.Enabled = False
            CenterGroup.Text = "(協力ライブでは各アイドルの効果が適用されます)"

            ' RemoveHandler comes before AddHandler so only one formation routine stays attached.
            ' Removing a handler that is not attached does nothing.
            RemoveHandler AutoFormationStartButton.Click, AddressOf AutoFormationV1_6_Click
            AddHandler AutoFormationStartButton.Click, AddressOf AutoFormationCoopButton_Click

            CenterToolStripMenuItem.Text = "センター指名"
            SecondToolStripMenuItem.Text = "ボーカリスト指名"
            ThirdToolStripMenuItem.Text = "ダンサー指名"
            FourthToolStripMenuItem.Text = "パフォーマー指名"
            FifthToolStripMenuItem.Text = "リーダー指名"

            CenterToolStripMenuItem.BackColor = Color.Snow
            SecondToolStripMenuItem.BackColor = Color.GhostWhite
            ThirdToolStripMenuItem.BackColor = Color.Azure
            FourthToolStripMenuItem.BackColor = Color.Cornsilk
            FifthToolStripMenuItem.BackColor = Color.Honeydew

            ToolStripSeparator1.Visible = False
            GuestToolStripMenuItem.Visible = False

            AutoFormationGuestCheckBox.Enabled = False
            AutoFormationGuestHoldCheckBox.Enabled = False

            AutoFormationCenterCheckBox.Enabled = False

            AutoFormationHealCheckBox.Enabled = False
            AutoFormationGuardCheckBox.Enabled = False

            AutoFormationIgnoreSkillCheckBox.Checked = True

            EvaluationCaptionLabel.Text = "平均値"

            AppealCalcFlow({1, 1, 1, 1, 1, 1, 1, 1}, 0)
        Else
            ' Reading DefaultCellStyle after it has been set to Nothing gives a fresh style, so
            ' the next line sets alignment on it. The smaller co-op font is dropped.
            MemberDataGridView.Columns(0).DefaultCellStyle = Nothing
            MemberDataGridView.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            MemberDataGridView.Rows(0).Cells(0).Value = "センター"
            MemberDataGridView.Rows(1).Cells(0).Value = "二番手"
            MemberDataGridView.Rows(2).Cells(0).Value = "三番手"
            MemberDataGridView.Rows(3).Cells(0).Value = "四番手"
            MemberDataGridView.Rows(4).Cells(0).Value = "五番手"
            MemberDataGridView.Rows(5).Cells(0).Value = "ゲスト"

            ' Rows 0 to 4 go back to white and the guest row to ivory.
            For b As Integer = 0 To 4
                MemberDataGridView.Rows(b).DefaultCellStyle.BackColor = Color.White
            Next
            MemberDataGridView.Rows(5).DefaultCellStyle.BackColor = Color.Ivory

            CenterGroup.Enabled = True
            CenterGroup.Text = "センター効果"

            RemoveHandler AutoFormationStartButton.Click, AddressOf AutoFormationCoopButton_Click
            AddHandler AutoFormationStartButton.Click, AddressOf AutoFormationV1_6_Click

            CenterToolStripMenuItem.Text = "センター指名"
            SecondToolStripMenuItem.Text = "二番手指名"
            ThirdToolStripMenuItem.Text = "三番手指名"
            FourthToolStripMenuItem.Text = "四番手指名"
            FifthToolStripMenuItem.Text = "五番手指名"

            CenterToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
            SecondToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
            ThirdToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
            FourthToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
            FifthToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control

            ToolStripSeparator1.Visible = True
            GuestToolStripMenuItem.Visible = True

            AutoFormationGuestCheckBox.Enabled = True
            AutoFormationGuestHoldCheckBox.Enabled = True

            AutoFormationCenterCheckBox.Enabled = True

            AutoFormationHealCheckBox.Enabled = True
            AutoFormationGuardCheckBox.Enabled = True

            AutoFormationIgnoreSkillCheckBox.Checked = False

            EvaluationCaptionLabel.Text = "評価値"

            AppealCalcFlow({1, 1, 1, 1, 1, 1, 1, 1}, 0)
        End If
    End Sub

    ''' <summary>
    ''' The clicked button's text picks the entry type. Each case builds a nine-column row: current
    ''' time, rarity, slot, idol name, medal count, song title, difficulty, score and star rank.
    ''' Unused columns get empty strings, and Now is converted to text. Buttons with any other text
    ''' add nothing.
    ''' </summary>
    Private Sub CaravanAddButton_Click(sender As Object, e As EventArgs) Handles CaravanR2AddButton.Click,
                                                                                 CaravanR1AddButton.Click,
                                                                                 CaravanSR1AddButton.Click,
                                                                                 CaravanNothingAddButton.Click,
                                                                                 CaravanMedalAddButton.Click,
                                                                                 CaravanSR2AddButton.Click
        Dim Suretsu As Integer
        Dim RecipeDetail As ListViewItem

        Select Case sender.Text
            Case "SR1"
                RecipeDetail =
                        New ListViewItem(New String() _
                                    {Now, "SR", "SR1", CaravanSR1NameBox.Text, "", CaravanMusicTitleBox.Text,
                                     CaravanMusicDifficultyBox.Text, CaravanMusicScoreBox.Text,
                                     CaravanStarRankBox.Text})
                RecipeDetail.BackColor = Color.LightPink

            Case "SR2"
                RecipeDetail =
                        New ListViewItem(New String() _
                                    {Now, "SR", "SR2", CaravanSR2NameBox.Text, "", CaravanMusicTitleBox.Text,
                                     CaravanMusicDifficultyBox.Text, CaravanMusicScoreBox.Text,
                                     CaravanStarRankBox.Text})
                RecipeDetail.BackColor = Color.LavenderBlush

            Case "R1"
                RecipeDetail =
                        New ListViewItem(New String() _
                                    {Now, "R", "R1", CaravanR1NameBox.Text, "", CaravanMusicTitleBox.Text,
                                     CaravanMusicDifficultyBox.Text, CaravanMusicScoreBox.Text,
                                     CaravanStarRankBox.Text})
                RecipeDetail.BackColor = Color.LightSkyBlue

            Case "R2"
                RecipeDetail =
                        New ListViewItem(New String() _
                                    {Now, "R", "R2", CaravanR2NameBox.Text, "", CaravanMusicTitleBox.Text,
                                     CaravanMusicDifficultyBox.Text, CaravanMusicScoreBox.Text,
                                     CaravanStarRankBox.Text})
                RecipeDetail.BackColor = Color.LightCyan

            Case "Medal"
                RecipeDetail =
                        New ListViewItem(New String() _
                                    {Now, "Medal", "Medal", "", CaravanMedalUpDown.Value, CaravanMusicTitleBox.Text,
                                     CaravanMusicDifficultyBox.Text, CaravanMusicScoreBox.Text,
                                     CaravanStarRankBox.Text})
                RecipeDetail.BackColor = Color.Gainsboro

            ' The なし row keeps the ListView's default colour; only this case sets no BackColor.
            Case "なし"
                RecipeDetail =
                        New ListViewItem(New String() _
                                    {Now, "なし", "なし", "", "", CaravanMusicTitleBox.Text,
                                     CaravanMusicDifficultyBox.Text, CaravanMusicScoreBox.Text,
                                     CaravanStarRankBox.Text})

            Case Else
                Exit Sub
        End Select

        ' Add returns the inserted item. Its Index is used to scroll the new row into view before
        ' CaravanCounter runs.
        Suretsu = CaravanListView.Items.Add(RecipeDetail).Index

        CaravanListView.EnsureVisible(Suretsu)

        CaravanCounter()
    End Sub
End Class
