' Keeps a log of caravan results in CaravanListView, saves it to Caravan.csv in the current
' directory, loads it back from there, and shows per-kind tallies; it also computes a level-up
' amount from rarity and level tables. Loading and deleting both end by calling CaravanCounter,
' which recounts every row from the list's third column, so the labels are rebuilt from the list
' rather than updated step by step. Saving writes the column captions and then each row's sub-item
' texts joined by commas. Loading skips rows whose first field is "日時" and rebuilds items from the
' rest. Both directions use code page 932 (Shift_JIS), so a saved file reads back with the same
' characters.
Option Explicit On
Option Strict Off

Imports Microsoft.VisualBasic.FileIO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub CaravanSaveButton_Click(sender As Object, e As EventArgs) Handles CaravanSaveButton.Click

        ' Any exception while writing, such as a locked file or too few columns, is caught and
        ' reported as output error 01.
        Try
            If System.IO.File.Exists(".\Caravan.csv") Then
                Dim R As String = MessageBox.Show("データを上書きしてもよろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

                ' Any answer other than Yes leaves the existing file untouched.
                If R <> vbYes Then
                    Exit Sub
                End If
            End If

            'まず書き込むファイル名を決めておく
            Dim encoding As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
            ' A relative name resolves against the current working directory, so this is the same
            ' file checked above as ".\Caravan.csv".
            Dim fileName As String = "Caravan.csv"
            'そしてファイルを開いたりつくったりする Create.
            Using writer As New System.IO.StreamWriter(fileName, False, encoding)
            Dim writeText_line As String = ""
            ' The header uses exactly the first nine column captions; with fewer than nine
            ' columns, Columns.Item throws and the Catch reports it.
            writeText_line = CaravanListView.Columns.Item(0).Text &
                    "," & CaravanListView.Columns.Item(1).Text &
                    "," & CaravanListView.Columns.Item(2).Text &
                    "," & CaravanListView.Columns.Item(3).Text &
                    "," & CaravanListView.Columns.Item(4).Text &
                    "," & CaravanListView.Columns.Item(5).Text &
                    "," & CaravanListView.Columns.Item(6).Text &
                    "," & CaravanListView.Columns.Item(7).Text &
                    "," & CaravanListView.Columns.Item(8).Text
            writer.Write(writeText_line)
            ' Each line ends with an explicit CR LF pair, whatever the writer's NewLine setting
            ' is.
            writer.Write(vbCr + vbLf)
            writeText_line = ""

            For Each liv As ListViewItem In CaravanListView.Items
                ' SubItems includes the item's own text at index 0, so each row's fields line up
                ' with the header columns.
                For Each lsi As ListViewItem.ListViewSubItem In liv.SubItems
                    writeText_line = writeText_line & lsi.Text & ","
                Next
                ' TrimEnd removes every trailing comma, not just the last one, so empty sub-items
                ' at the end of a row leave no fields in the file.
                writeText_line = writeText_line.TrimEnd(","c)
                writer.Write(writeText_line)
                writer.Write(vbCr + vbLf)
                writeText_line = ""
            Next

            writer.Close()
            End Using
        Catch ex As Exception
            MessageBox.Show("ファイル出力エラー 01" + Environment.NewLine + ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub CaravanLoadButton_Click(sender As Object, e As EventArgs) Handles CaravanLoadButton.Click

        Dim CaravanView As New ArrayList
        Dim CaravanFileName = ".\Caravan.csv"
        If Not System.IO.File.Exists(CaravanFileName) Then
            MessageBox.Show("ファイルが見つかりませんでした", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Confirmation is asked only when the list already has rows; an empty list loads without a
        ' prompt.
        If CaravanListView.Items.Count > 0 Then
            Dim R As String = MessageBox.Show("現在のデータは消去されますがよろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

            If R <> vbYes Then
                Exit Sub
            End If
        End If

        ' Code page 932 is the Shift_JIS encoding used when saving.
        Using MyReader As New TextFieldParser(CaravanFileName, System.Text.Encoding.GetEncoding(932))

        MyReader.TextFieldType = FieldType.Delimited
        MyReader.Delimiters = New String() {","}
        ' Quoted fields are unwrapped, so a quoted value may contain commas; surrounding spaces
        ' are trimmed from every field.
        MyReader.HasFieldsEnclosedInQuotes = True
        MyReader.TrimWhiteSpace = True

        ' The whole file is parsed into CaravanView before the list is cleared, so a parse
        ' exception leaves the current rows in place.
        Do While Not MyReader.EndOfData
            Dim currentRow As String() = MyReader.ReadFields()
            'ArrayListに追加する
            CaravanView.Add(currentRow)
        Loop

        MyReader.Close()
        End Using

        CaravanListView.Items.Clear()
        Dim SR1TextCopy As String = ""
        Dim SR2TextCopy As String = ""
        Dim R1TextCopy As String = ""
        For Each aryO In CaravanView

            ' Every data row must have at least nine fields, or the indexing below throws.
            If aryO(0) <> "日時" Then
                Dim ary = New String(8) {}
                ' CDate parses the text with the current culture, and storing the Date in a String
                ' array converts it back to text, so the first column is reformatted in that
                ' culture's date format; text that is not a date throws.
                ary(0) = CDate(aryO(0))
                ary(1) = aryO(1)
                ary(2) = aryO(2)
                ary(3) = aryO(3)
                ary(4) = aryO(4)
                ary(5) = aryO(5)
                ary(6) = aryO(6)
                ary(7) = aryO(7)
                ary(8) = aryO(8)
                Dim text As String() = ary
                Dim lvi As New ListViewItem(text)

                ' Only these six kinds are added; a row with any other third field is dropped
                ' without notice.
                Select Case aryO(2).ToString
                    Case "SR1"
                        lvi.BackColor = Color.LightPink
                        CaravanListView.Items.Add(lvi)
                        ' Each match overwrites the copy, so the name box ends up with the fourth
                        ' field of the last row of that kind, or stays empty if there is none.
                        SR1TextCopy = aryO(3).ToString
                    Case "SR2"
                        lvi.BackColor = Color.LavenderBlush
                        CaravanListView.Items.Add(lvi)
                        SR2TextCopy = aryO(3).ToString
                    Case "R1"
                        lvi.BackColor = Color.LightSkyBlue
                        CaravanListView.Items.Add(lvi)
                        R1TextCopy = aryO(3).ToString
                    Case "R2"
                        lvi.BackColor = Color.LightCyan
                        CaravanListView.Items.Add(lvi)
                    Case "Medal"
                        lvi.BackColor = Color.Gainsboro
                        CaravanListView.Items.Add(lvi)
                    Case "なし"
                        CaravanListView.Items.Add(lvi)
                End Select

            End If
        Next
        CaravanSR1NameBox.Text = SR1TextCopy
        CaravanSR2NameBox.Text = SR2TextCopy
        CaravanR1NameBox.Text = R1TextCopy
        CaravanCounter()
    End Sub
    Sub CaravanCounter()
        ' Suspending layout batches the label changes below so that the panel lays out once, at
        ' ResumeLayout.
        TableLayoutPanel1.SuspendLayout()

        Dim SR1Count As Integer = 0
        Dim SR2Count As Integer = 0
        Dim R1Count As Integer = 0
        Dim R2Count As Integer = 0
        Dim MedalCount As Integer = 0
        Dim NothingCount As Integer = 0
        ' An Integer local with no initializer starts at 0, so the medal sum starts from zero.
        Dim MedalValue As Integer
        Dim TotalCount As Integer = 0

        For Each itm As ListViewItem In CaravanListView.Items
            Select Case itm.SubItems(2).Text
                Case "SR1"
                    SR1Count = SR1Count + 1
                Case "SR2"
                    SR2Count = SR2Count + 1
                Case "R1"
                    R1Count = R1Count + 1
                Case "R2"
                    R2Count = R2Count + 1
                Case "Medal"
                    MedalCount = MedalCount + 1
                    ' The fifth column of a Medal row must hold integer text, because CInt throws
                    ' on anything else.
                    MedalValue = MedalValue + CInt(itm.SubItems(4).Text)
                Case "なし"
                    NothingCount = NothingCount + 1
            End Select
        Next
        ' Rows of unlisted kinds are left out, so the percentages are shares of the counted rows
        ' only.
        TotalCount = SR1Count + SR2Count + R1Count + R2Count + MedalCount + NothingCount

        ' A zero total would make every division below divide by zero, so plain zeros are shown
        ' instead.
        If TotalCount = 0 Then
            CaravanSR1CountLabel.Text = 0
            CaravanSR2CountLabel.Text = 0
            CaravanSRCountLabel.Text = 0
            CaravanR1CountLabel.Text = 0
            CaravanR2CountLabel.Text = 0
            CaravanRCountLabel.Text = 0
            CaravanMedalCountLabel.Text = 0
            CaravanNothingCountLabel.Text = 0
            CaravanTotalCountLabel.Text = 0
            CaravanMedalValueLabel.Text = 0
        Else
            ' The share is rounded to three decimals before scaling, for example 7 of 30 gives
            ' 0.2333, then 0.233, then 23.3%; Math.Round rounds exact midpoints to even by
            ' default.
            CaravanSR1CountLabel.Text = SR1Count & " (" & Math.Round(SR1Count / TotalCount, 3) * 100 & "%)"
            CaravanSR2CountLabel.Text = SR2Count & " (" & Math.Round(SR2Count / TotalCount, 3) * 100 & "%)"
            ' The + binds tighter than &, so the two counts are added before they are joined to
            ' the text.
            CaravanSRCountLabel.Text = SR1Count + SR2Count & Environment.NewLine & "(" & Math.Round((SR1Count + SR2Count) / TotalCount, 3) * 100 & "%)"
            CaravanR1CountLabel.Text = R1Count & " (" & Math.Round(R1Count / TotalCount, 3) * 100 & "%)"
            CaravanR2CountLabel.Text = R2Count & " (" & Math.Round(R2Count / TotalCount, 3) * 100 & "%)"
            CaravanRCountLabel.Text = R1Count + R2Count & Environment.NewLine & "(" & Math.Round((R1Count + R2Count) / TotalCount, 3) * 100 & "%)"
            CaravanMedalCountLabel.Text = MedalCount & " (" & Math.Round(MedalCount / TotalCount, 3) * 100 & "%)"
            CaravanNothingCountLabel.Text = NothingCount & " (" & Math.Round(NothingCount / TotalCount, 3) * 100 & "%)"
            CaravanTotalCountLabel.Text = TotalCount
            If MedalCount = 0 Then
                CaravanMedalValueLabel.Text = MedalValue & "枚" & Environment.NewLine & "(0枚)"
            Else
                ' The average is rounded to one decimal, for example 250 medals over 3 Medal rows
                ' gives 83.3.
                CaravanMedalValueLabel.Text = MedalValue & "枚" & Environment.NewLine &
                    "(" & Math.Round(MedalValue / MedalCount, 1) & "枚)"
            End If

        End If
        TableLayoutPanel1.ResumeLayout()
    End Sub
    Private Sub CaravanDeleteButton_Click(sender As Object, e As EventArgs) Handles CaravanDeleteButton.Click

        ' The prompt appears before the selection check, so it is shown even when nothing is
        ' selected.
        Dim R As String = MessageBox.Show("選択している項目を削除してもよろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        If R <> vbYes Then
            Exit Sub
        End If

        If CaravanListView.SelectedItems.Count < 1 Then
            Exit Sub
        Else
            For Each item As ListViewItem In CaravanListView.SelectedItems
                item.Remove()
            Next
        End If
        CaravanCounter()

    End Sub

    ''' <summary>
    ''' Looks up a factor for the pair of rarities, scales it by the trainer-level table and divides
    ''' by the target-level table, then applies the same bonus and multiplies by Num and 100,
    ''' rounding up twice.
    ''' </summary>
    Function CalcAblLvUp(TargetRarity As String, TrainerRarity As String, TargetLv As Integer, TrainerLv As Integer, SameSW As Integer, Num As Integer) As Decimal
        Dim Targetlvup As Decimal
        ' TargetLv indexes this ten-entry table (0–9) and TrainerLv indexes the eleven-entry one
        ' (0–10); values outside those ranges throw IndexOutOfRangeException.
        Dim GenaiLvArray() As Decimal = {1, 10, 15, 20, 25, 30, 35, 40, 45, 50}
        Dim TrainerLvArray() As Decimal = {0, 1, 1.5, 2, 2.5, 3, 3.5, 4, 4.5, 5, 5.5}
        Dim GenaiLvUp As Decimal
        Dim SameFactor As Decimal = 1

        Dim TrainerFactor As Decimal
        ' A rarity pair not listed here leaves TrainerFactor at 0, which makes the result 0.
        Select Case TargetRarity
            Case "R"
                Select Case TrainerRarity
                    Case "R/ベテトレ"
                        TrainerFactor = 5
                    Case "SR/マストレ"
                        TrainerFactor = 8
                    Case "SSR"
                        TrainerFactor = 12
                    Case "スペトレ"
                        TrainerFactor = 50
                    Case "ルキトレ(限定)"
                        TrainerFactor = 2.5
                    Case "トレ(限定)"
                        TrainerFactor = 4
                    Case "ベテトレ(限定)"
                        TrainerFactor = 7
                    Case "マストレ(限定)"
                        TrainerFactor = 50
                End Select
            Case "SR"
                Select Case TrainerRarity
                    Case "R/ベテトレ"
                        TrainerFactor = 3
                    Case "SR/マストレ"
                        TrainerFactor = 5
                    Case "SSR"
                        TrainerFactor = 8
                    Case "スペトレ"
                        TrainerFactor = 50
                    Case "ルキトレ(限定)"
                        TrainerFactor = 1
                    Case "トレ(限定)"
                        TrainerFactor = 2.5
                    Case "ベテトレ(限定)"
                        TrainerFactor = 4
                    Case "マストレ(限定)"
                        TrainerFactor = 50
                End Select
            Case "SSR"
                Select Case TrainerRarity
                    Case "R/ベテトレ"
                        TrainerFactor = 1
                    Case "SR/マストレ"
                        TrainerFactor = 3
                    Case "SSR"
                        TrainerFactor = 5
                    Case "スペトレ"
                        TrainerFactor = 50
                    Case "ルキトレ(限定)"
                        TrainerFactor = 0.1
                    Case "トレ(限定)"
                        TrainerFactor = 0.5
                    Case "ベテトレ(限定)"
                        TrainerFactor = 2.5
                    Case "マストレ(限定)"
                        TrainerFactor = 25
                End Select
        End Select

        ' Only the value 1 turns on the 1.2 multiplier; any other value keeps it at 1.
        If SameSW = 1 Then
            SameFactor = 1.2
        End If

        ' For example, target SR with trainer SSR gives 8, TrainerLv 2 gives 1.5 and TargetLv 3
        ' gives 20, so 8*1.5*100/20 = 60; SSR with ルキトレ(限定) at TrainerLv 3 and TargetLv 4 gives
        ' 0.1*2*100/25 = 0.8, which is rounded up to 1.
        GenaiLvUp = Math.Ceiling(TrainerFactor * TrainerLvArray(TrainerLv) * 100 / GenaiLvArray(TargetLv))
        ' The bonus is rounded up again after the first ceiling, so 60 becomes 72 with SameSW 1,
        ' and with Num 2 the result is 72*2*100 = 14400.
        Targetlvup = Math.Ceiling(GenaiLvUp * SameFactor) * Num * 100

        Return Targetlvup

    End Function

End Class
