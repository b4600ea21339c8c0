' Runs the batch-calculation tab and a few related controls on the main form. The filter combo
' boxes rebuild each other's level ranges and show how many songs in IdolDBDataSet.MusicList
' match. The batch button then walks those songs type by type, loads each one into the single-song
' input boxes, fires CalcButton and copies the result labels into BatchDataGridView. That grid's
' twelve columns are what the sort handler and the Shift_JIS CSV export both read, so the column
' order must match in all three places. Button3 switches the statistics headings, and the
' evaluation button gathers unit members for UnitEVA.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Flips Button3.Tag between 0 and 1. This switches the three statistics headings between the
    ''' type breakdown, which has tinted backgrounds and shows the extra Statistics panels, and the
    ''' 恒常/限定/イベント breakdown, which is transparent and hides them.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' If the Tag holds any other value, nothing is switched, but calcStatistics still runs.
        Select Case Button3.Tag
            Case 0
                Button3.Tag = 1
                Label59.Text = "合計"
                Label60.Text = "キュート"
                Label61.Text = "クール"
                Label62.Text = "パッション"

                Label60.BackColor = Color.LavenderBlush
                Label61.BackColor = Color.AliceBlue
                Label62.BackColor = Color.FloralWhite

                Statistics7.Visible = True
                Statistics14.Visible = True
                Statistics15.Visible = True
                Statistics18.Visible = True
                Statistics19.Visible = True

            Case 1
                Button3.Tag = 0
                Label59.Text = "合計"
                Label60.Text = "恒常"
                Label61.Text = "限定"
                Label62.Text = "イベント"

                Label60.BackColor = Color.Transparent
                Label61.BackColor = Color.Transparent
                Label62.BackColor = Color.Transparent

                Statistics7.Visible = False
                Statistics14.Visible = False
                Statistics15.Visible = False
                Statistics18.Visible = False
                Statistics19.Visible = False

        End Select
        calcStatistics()
    End Sub
    ''' <summary>
    ''' Runs the single-song calculator once for every song that matches the batch filters and adds
    ''' each result to the grid as a row.
    ''' </summary>
    Private Sub BatchCalcButton_Click(sender As Object, e As EventArgs) Handles BatchCalcButton.Click
        ' The type filter ends in " AND " so the level range can follow it, and quotes are doubled
        ' to keep the DataTable expression valid. Choosing 全楽曲 drops the type filter.
        Dim sqlString As String = "MusicType = '" & BatchTypeBox.Text.Replace("'", "''") & "' AND "

        If BatchTypeBox.Text = "全楽曲" Then sqlString = ""

        Dim lvString As String = ""
        ' Each difficulty has its own level column, and the low and high boxes give an inclusive
        ' range. For example, Pro with 20 and 25 selects ProLv >=20 AND ProLv <=25.
        Select Case BatchDifficultBox.Text
            Case "Debut"
                lvString = "DebutLv >=" & BatchLvLowBox.Text & " AND DebutLv <=" & BatchLvHighBox.Text
            Case "Regular"
                lvString = "RegularLv >=" & BatchLvLowBox.Text & " AND RegularLv <=" & BatchLvHighBox.Text
            Case "Pro"
                lvString = "ProLv >=" & BatchLvLowBox.Text & " AND ProLv <=" & BatchLvHighBox.Text
            Case "Master"
                lvString = "MasterLv >=" & BatchLvLowBox.Text & " AND MasterLv <=" & BatchLvHighBox.Text
            Case "Master+"
                lvString = "MasterPlusLv >=" & BatchLvLowBox.Text & " AND MasterPlusLv <=" & BatchLvHighBox.Text
        End Select
        ' This first Select is used only for the empty check and the progress bar size; the rows
        ' are fetched again for each type below.
        Dim musicListRow() As DataRow = Me.IdolDBDataSet.MusicList.Select(sqlString & lvString)
        If musicListRow.Length = 0 Then
            MessageBox.Show("該当曲がありませんでした")
            Exit Sub
        End If

        Dim batchTypes() As String
        ' For all songs the work is split by these four MusicType values, so a song stored under
        ' any other type is not calculated.
        If BatchTypeBox.Text = "全楽曲" Then
            batchTypes = {"全タイプ", "キュート", "クール", "パッション"}
        Else
            batchTypes = {BatchTypeBox.Text}
        End If

        BatchDataGridView.Rows.Clear()
        ' The difficulty is set once for the whole run; the type and title are set for each song
        ' inside the loops.
        MusicDifficultBox.Text = BatchDifficultBox.Text
        BatchProgressBar.Value = 0
        ' Each per-type result is a subset of this first selection and the types are distinct, so
        ' the increments cannot pass this maximum.
        BatchProgressBar.Maximum = musicListRow.Length

        For Each musicTypes In batchTypes
            MusicTypeBox.Text = musicTypes
            sqlString = "MusicType = '" & musicTypes.Replace("'", "''") & "' AND "
            musicListRow = Me.IdolDBDataSet.MusicList.Select(sqlString & lvString)
            ' PerformClick raises CalcButton's Click handler synchronously, so the labels are read
            ' only after that handler has returned for this song.
            For Each musicRow As IdolDBDataSet.MusicListRow In musicListRow
                MusicTitleBox.Text = musicRow.MusicTitle
                CalcButton.PerformClick()

                Dim nextRow As New DataGridViewRow
                nextRow.CreateCells(BatchDataGridView)

                ' This cell order fixes the column meanings used by BatchDataGridView_SortCompare
                ' (columns 3–6 numeric, 7–11 compared by their leading digits) and by the CSV
                ' export.
                nextRow.Cells(0).Value = MusicTypeBox.Text
                nextRow.Cells(1).Value = MusicTitleBox.Text
                nextRow.Cells(2).Value = MusicDifficultBox.Text
                nextRow.Cells(3).Value = MusicLvLabel.Text
                nextRow.Cells(4).Value = AverageScoreLabel.Text
                nextRow.Cells(5).Value = MaxScoreLabel.Text
                nextRow.Cells(6).Value = ScoreFullComboLabel.Text
                nextRow.Cells(7).Value = ScoreChanceLabel1.Text
                nextRow.Cells(8).Value = ScoreChanceLabel2.Text
                nextRow.Cells(9).Value = ScoreChanceLabel3.Text
                nextRow.Cells(10).Value = ScoreChanceLabel4.Text
                nextRow.Cells(11).Value = ScoreChanceLabel5.Text
                BatchDataGridView.Rows.Add(nextRow)

                BatchProgressBar.Value += 1
            Next
        Next
    End Sub


    ''' <summary>
    ''' Shared by all four filter boxes. It rebuilds the level lists so that the low box cannot
    ''' offer a level above the current high and the high box none below the current low, then shows
    ''' how many songs match the filter.
    ''' </summary>
    Private Sub BatchBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchTypeBox.SelectedIndexChanged, BatchDifficultBox.SelectedIndexChanged, BatchLvHighBox.SelectedIndexChanged, BatchLvLowBox.SelectedIndexChanged
        ' Any error, such as a filter expression that fails to parse, is skipped and execution
        ' carries on with the next statement.
        On Error Resume Next
        Dim sqlString As String = "MusicType = '" & BatchTypeBox.Text.Replace("'", "''") & "' AND "
        If BatchTypeBox.Text = "全楽曲" Then sqlString = ""
        Select Case BatchDifficultBox.Text
            Case "Debut"
                sqlString = sqlString & "DebutLv >=" & BatchLvLowBox.Text & " AND DebutLv <=" & BatchLvHighBox.Text
            Case "Regular"
                sqlString = sqlString & "RegularLv >=" & BatchLvLowBox.Text & " AND RegularLv <=" & BatchLvHighBox.Text
            Case "Pro"
                sqlString = sqlString & "ProLv >=" & BatchLvLowBox.Text & " AND ProLv <=" & BatchLvHighBox.Text
            Case "Master"
                sqlString = sqlString & "MasterLv >=" & BatchLvLowBox.Text & " AND MasterLv <=" & BatchLvHighBox.Text
            Case "Master+"
                sqlString = sqlString & "MasterPlusLv >=" & BatchLvLowBox.Text & " AND MasterPlusLv <=" & BatchLvHighBox.Text
            ' With no recognized difficulty only the type filter is used, without the trailing
            ' AND. For 全楽曲 the filter is empty, and Select then returns every song.
            Case Else
                sqlString = "MusicType = '" & BatchTypeBox.Text.Replace("'", "''") & "'"
                If BatchTypeBox.Text = "全楽曲" Then sqlString = ""
        End Select

        Dim lvlow As Integer
        Dim lvhigh As Integer

        Integer.TryParse(BatchLvLowBox.Text, lvlow)
        Integer.TryParse(BatchLvHighBox.Text, lvhigh)

        ' TryParse leaves 0 when parsing fails, so blank or non-numeric text falls back to the
        ' full 5–30 range.
        If lvlow = 0 Then lvlow = 5
        If lvhigh = 0 Then lvhigh = 30
        BatchLvLowBox.Items.Clear()
        BatchLvHighBox.Items.Clear()
        ' Example: a low of 10 and a high of 20 give low choices 5–20 and high choices 10–30.
        For i = 5 To lvhigh
            BatchLvLowBox.Items.Add(i)
        Next

        For i = lvlow To 30
            BatchLvHighBox.Items.Add(i)
        Next

        ' The handlers are detached while the texts are written back, so selecting the matching
        ' item does not run this handler again.
        RemoveHandler BatchLvLowBox.SelectedIndexChanged, AddressOf BatchBox_SelectedIndexChanged
        RemoveHandler BatchLvHighBox.SelectedIndexChanged, AddressOf BatchBox_SelectedIndexChanged
        ' Writing the values back restores the selection after Items.Clear, and shows the default
        ' 5 or 30 where parsing failed.
        BatchLvLowBox.Text = lvlow
        BatchLvHighBox.Text = lvhigh
        AddHandler BatchLvLowBox.SelectedIndexChanged, AddressOf BatchBox_SelectedIndexChanged
        AddHandler BatchLvHighBox.SelectedIndexChanged, AddressOf BatchBox_SelectedIndexChanged

        ' The count uses the filter built from the texts as they were before the defaults were
        ' applied.
        Dim selrow() As DataRow = Me.IdolDBDataSet.MusicList.Select(sqlString)
        BatchGroupBox.Text = "対象曲指定(曲数=" & selrow.Length & ")"
    End Sub

    ''' <summary>
    ''' Writes the grid to BatchCalc.csv in the current working directory, asking for confirmation
    ''' first if the file already exists.
    ''' </summary>
    Private Sub BatchExportButton_Click(sender As Object, e As EventArgs) Handles BatchExportButton.Click
        Try
            Dim titleLine As New DataGridViewRow


            titleLine.CreateCells(BatchDataGridView)

            If System.IO.File.Exists(".\BatchCalc.csv") Then
                Dim message As String = MessageBox.Show("データを上書きしてもよろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If message <> DialogResult.Yes Then
                    Exit Sub
                End If
            End If

            Dim sjisEnc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
            Dim fileName As String = "BatchCalc.csv"
            ' The file is written in Shift_JIS and replaced rather than appended, because the
            ' append argument is False.
            Using writer As New System.IO.StreamWriter(fileName, False, sjisEnc)

            Dim writeLine As String = ""

            ' Header texts are written as they are, unquoted and joined by commas.
            For Each column As DataGridViewColumn In BatchDataGridView.Columns
                writeLine = writeLine & column.HeaderText
                writeLine = writeLine & ","
            Next
            ' The loop leaves a trailing comma, which is trimmed off here.
            If writeLine.EndsWith(",") Then writeLine = writeLine.Substring(0, writeLine.Length - 1)
            writer.Write(writeLine)
            writer.Write(Chr(13) & Chr(10))

            writeLine = ""

            For Each cellVal As DataGridViewRow In BatchDataGridView.Rows
                For Each cellData As Object In cellVal.Cells
                    Dim cellText As String = Convert.ToString(cellData.value)
                    ' A field containing a comma, quote, CR or LF is wrapped in quotes with its
                    ' inner quotes doubled, so ab"c becomes "ab""c". Other fields are written
                    ' bare, and Nothing becomes an empty field.
                    If cellText.IndexOfAny({","c, """"c, ChrW(13), ChrW(10)}) >= 0 Then
                        cellText = """" & cellText.Replace("""", """""") & """"
                    End If
                    writeLine = writeLine & cellText
                    writeLine = writeLine & ","
                Next
                If writeLine.EndsWith(",") Then writeLine = writeLine.Substring(0, writeLine.Length - 1)
                writer.Write(writeLine)
                writer.Write(Chr(13) & Chr(10))
                writeLine = ""
            Next
            writer.Close()
            End Using

        Catch ex As Exception
            MessageBox.Show("一括計算データ出力エラー" & Environment.NewLine & ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Columns 3–6 sort by numeric value and columns 7–11 by the digits in their leading text. Any
    ''' other column keeps the grid's default text comparison, because Handled stays False.
    ''' </summary>
    Private Sub BatchDataGridView_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles BatchDataGridView.SortCompare
        Dim numFlag As Integer

        Select Case e.Column.Index
            Case 3 To 6
                numFlag = 1
            Case Else
                numFlag = 0
        End Select

        If numFlag Then
            ' The sign of the difference gives the order.
            e.SortResult = CDbl(e.CellValue1) - CDbl(e.CellValue2)
            e.Handled = True
        Else
            Dim pcntFlag As Integer = 0

            Select Case e.Column.Index
                Case 7 To 11
                    pcntFlag = 1
                Case Else
                    pcntFlag = 0
            End Select

            If pcntFlag Then
                Dim cellVal1 As Double
                Dim cellVal2 As Double

                ' Only the first six characters are kept and every non-digit is removed, so
                ' "12.5%" yields 125. Decimal points are dropped and only the digit sequence is
                ' compared.
                cellVal1 = System.Text.RegularExpressions.Regex.Replace(Microsoft.VisualBasic.Left(e.CellValue1, 6),
                                      "[^0-9]", "")
                cellVal2 = System.Text.RegularExpressions.Regex.Replace(Microsoft.VisualBasic.Left(e.CellValue2, 6),
                                      "[^0-9]", "")
                e.SortResult = cellVal1 - cellVal2
                e.Handled = True
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gathers the members listed in MemberDataGridView and passes them to UnitEVA with 1 as the
    ''' second argument.
    ''' </summary>
    Private Sub UnitEVA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowEvaButton.Click
        ' Any error, such as a missing grid row, is skipped, and the remaining lookups still run.
        On Error Resume Next
        ' There are seven slots, 0–6. Grid rows 0–4 fill slots 0–4, row 5 goes to slot 6, and slot
        ' 5 stays Nothing.
        Dim members(6) As IdolDBDataSet.IdolListRow
        Dim evaValues(7) As Double

        ' A SearchName with no matching IdolList row leaves its slot as Nothing.
        members(0) = Me.IdolDBDataSet.IdolList.FindBySearchName(MemberDataGridView.Rows(0).Cells(MemberSearchName.Name).Value)
        For i = 1 To 4
            members(i) = Me.IdolDBDataSet.IdolList.FindBySearchName(MemberDataGridView.Rows(i).Cells(MemberSearchName.Name).Value)
        Next
        members(6) = Me.IdolDBDataSet.IdolList.FindBySearchName(MemberDataGridView.Rows(5).Cells(MemberSearchName.Name).Value)
        evaValues = UnitEVA(members, 1)
    End Sub
End Class
