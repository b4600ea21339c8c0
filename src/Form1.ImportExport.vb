' Saves and restores form settings through a Shift-JIS key=value file in the working directory,
' and merges idol, potential and favorite data from comma-separated text files into the typed
' datasets and controls. SettingExport writes bare section header lines (Text, Value, Select,
' Other), each followed by key=value lines. SettingImport reads them back, carrying the current
' section in CVNo to decide how each key is applied. ListImport and ListImportOld handle
' IdolData.txt: "Master" lines update existing rows, and "User" lines update a row with the same
' search name or append a new one. The comma-separated readers return silently when their file is
' missing and stop at the first line with fewer than three fields.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "インポート・エクスポート"
    ''' <summary>
    ''' Writes the current control state to Setting.ini, overwriting any earlier file; the key names
    ''' must match the cases SettingImport recognises, so renaming a key on one side stops it from
    ''' being restored.
    ''' </summary>
    Sub SettingExport()
        Dim SaveList As String
        Using strWriter As New StreamWriter(".\Setting.ini", False, System.Text.Encoding.GetEncoding("shift_jis"))
        ' The version line contains an "=", so SettingImport treats it as a key rather than a
        ' header, and then skips it by name.
        SaveList = "Version=2,3,2,144"
        strWriter.WriteLine(SaveList)

        ' Header lines have no "=", which is how SettingImport tells them apart; keys under Text
        ' are later found by control name and assigned to that control's Text.
        SaveList = "Text"
        strWriter.WriteLine(SaveList)
        ' DBTime is written from its Tag, but SettingImport restores the value into the control's
        ' Text.
        SaveList = "DBTime=" & DBTime.Tag
        strWriter.WriteLine(SaveList)
        SaveList = "MusicTypeBox=" & MusicTypeBox.SelectedItem
        strWriter.WriteLine(SaveList)
        SaveList = "MusicTitleBox=" & MusicTitleBox.SelectedItem
        strWriter.WriteLine(SaveList)
        SaveList = "MusicDifficultBox=" & MusicDifficultBox.SelectedItem
        strWriter.WriteLine(SaveList)
        SaveList = "EventTypeBox=" & EventTypeBox.SelectedItem
        strWriter.WriteLine(SaveList)
        SaveList = "EventTargetBox=" & EventTargetBox.SelectedItem
        strWriter.WriteLine(SaveList)
        SaveList = "EventGrooveBox=" & EventGrooveBox.SelectedItem
        strWriter.WriteLine(SaveList)

        ' Keys under Value are restored by casting the named control to NumericUpDown, so only
        ' NumericUpDown controls can be restored from this section.
        SaveList = "Value"
        strWriter.WriteLine(SaveList)
        SaveList = "RoomCuUpDown=" & RoomCuUpDown.Value
        strWriter.WriteLine(SaveList)
        SaveList = "RoomCoUpDown=" & RoomCoUpDown.Value
        strWriter.WriteLine(SaveList)
        SaveList = "RoomPaUpDown=" & RoomPaUpDown.Value
        strWriter.WriteLine(SaveList)
        SaveList = "EventEffectUpDown=" & EventEffectUpDown.Value
        strWriter.WriteLine(SaveList)
        SaveList = "ScaleNumericUpDown=" & ScaleNumericUpDown.Value
        strWriter.WriteLine(SaveList)

        ' Keys under Select are restored by the explicit cases in SettingImport rather than by
        ' looking up a control by name.
        SaveList = "Select"
        strWriter.WriteLine(SaveList)
        SaveList = "RaritySelect=" & RaritySelect.SelectedItem
        strWriter.WriteLine(SaveList)
        SaveList = "TypeSelect=" & TypeSelect.SelectedItem
        strWriter.WriteLine(SaveList)
        SaveList = "CenterSelect=" & CenterSelect.SelectedItem
        strWriter.WriteLine(SaveList)
        SaveList = "AbilitySelect=" & AbilitySelect.SelectedItem
        strWriter.WriteLine(SaveList)
        SaveList = "OtherSelect=" & OtherSelect.SelectedItem
        strWriter.WriteLine(SaveList)
        SaveList = "SearchSelect=" & SearchSelect.Text
        strWriter.WriteLine(SaveList)
        SaveList = "PtTypeSelect=" & PtTypeSelect.SelectedItem
        strWriter.WriteLine(SaveList)
        ' The key PtVoSelect is paired with PtAllocateSelect, and SettingImport maps it back the
        ' same way.
        SaveList = "PtVoSelect=" & PtAllocateSelect.SelectedItem
        strWriter.WriteLine(SaveList)
        SaveList = "PtViewSelect=" & PtViewSelect.Text
        strWriter.WriteLine(SaveList)
        SaveList = "GuestVoPtBox=" & GuestVoPtBox.Text
        strWriter.WriteLine(SaveList)
        SaveList = "GuestDaPtBox=" & GuestDaPtBox.Text
        strWriter.WriteLine(SaveList)
        SaveList = "GuestViPtBox=" & GuestViPtBox.Text
        strWriter.WriteLine(SaveList)
        SaveList = "GuestLifePtBox=" & GuestLifePtBox.Text
        strWriter.WriteLine(SaveList)

        If DrawNormal.Checked = True Then
            SaveList = "DrawSelect=Normal"
        ElseIf DrawLight.Checked = True Then
            SaveList = "DrawSelect=Light"
        End If
        strWriter.WriteLine(SaveList)

        If NameNormal.Checked = True Then
            SaveList = "NameSelect=Normal"
        ElseIf NameKana.Checked = True Then
            SaveList = "NameSelect=Kana"
        ElseIf NameBoth.Checked = True Then
            SaveList = "NameSelect=Both"
        End If
        strWriter.WriteLine(SaveList)

        ' WindowPositionHold is saved in both states, and when True it also decides whether the
        ' size and position lines below are written.
        If WindowPositionHold.Checked = True Then
            SaveList = "WindowPositionHold=True"
        Else
            SaveList = "WindowPositionHold=False"
        End If
        strWriter.WriteLine(SaveList)

        ' SettingImport has no case for "Other", so its section stays Select and the window lines
        ' below are handled by its Select cases.
        SaveList = "Other"
        strWriter.WriteLine(SaveList)
        If WindowPositionHold.Checked = True Then
            If Me.WindowState = FormWindowState.Minimized Then
                SaveList = "WindowSize=" & "Minimized" & "=" & "Minimized"
                strWriter.WriteLine(SaveList)
                SaveList = "WindowPosition=" & "Minimized" & "=" & "Minimized"
                strWriter.WriteLine(SaveList)
            Else
                ' Written as two values after the key, e.g. "WindowSize=800=600"; SettingImport
                ' splits this into three parts and stores 800 in WinSizeLabel.Text and 600 in its
                ' Tag.
                SaveList = "WindowSize=" & Me.Width & "=" & Me.Height
                strWriter.WriteLine(SaveList)
                ' Top comes before Left, so on import WinPosLabel.Text receives Top and its Tag
                ' receives Left.
                SaveList = "WindowPosition=" & Me.Top & "=" & Me.Left
                strWriter.WriteLine(SaveList)
            End If
        End If

        strWriter.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Merges IdolData.txt into IdolList in memory only; unlike ListImportOld, nothing here writes
    ''' the changes back through the table adapter.
    ''' </summary>
    Sub ListImport()
        Dim st As New System.Diagnostics.Stopwatch
        st.Start()

        Dim FileName As String
        FileName = ".\IdolData.txt"
        If Not File.Exists(FileName) Then
            Exit Sub
        End If
        ' ReadLines reads lazily, one line per loop step, instead of loading the whole file first.
        Dim Lines = File.ReadLines(FileName, System.Text.Encoding.GetEncoding("shift_jis"))
        Dim CHK As Integer = 0

        For Each line In Lines
            Dim st1 = Split(line, ",")
            ' Fewer than three fields ends the whole import, so any lines after a short or blank
            ' line are ignored.
            If UBound(st1) < 2 Then
                Exit For
            End If
            If st1(0) = "Master" Then
                Dim sel_row1 As IdolDBDataSet.IdolListRow = IdolDBDataSet.IdolList.FindBySearchName(st1(1))
                If Not sel_row1 Is Nothing Then
                    ' Passing the property ByRef makes Visual Basic copy the parsed value back
                    ' into the row; a failed parse writes 0 rather than keeping the old value.
                    Decimal.TryParse(st1(2), sel_row1.IdolNum)
                    ' AblLv is only overwritten for rows that already have a value, so a null
                    ' stays null.
                    If Not sel_row1.IsAblLvNull Then
                        Decimal.TryParse(st1(3), sel_row1.AblLv)
                    End If
                End If
            ElseIf st1(0) = "User" Then
                ' User lines are matched by field 3 against SearchName with a linear scan over
                ' every row, and the flag records whether a match was updated.
                CHK = 0
                For Each Idol As DataRow In IdolDBDataSet.IdolList
                    If Idol.Item(SearchName.Name) = st1(3) Then
                        ' Field 8 goes to IdolNum and field 9 to AblLv, copied back through the
                        ' Item property just as for Master rows.
                        Decimal.TryParse(st1(8), Idol.Item(IdolNum.Name))
                        If Not IsDBNull(Idol.Item(AblLv.Name)) Then
                            Decimal.TryParse(st1(9), Idol.Item(AblLv.Name))
                        End If
                        ' Backup3 is taken from field 41 only when the line has at least 43
                        ' fields.
                        If st1.Length > 42 Then
                            Idol.Item(Backup3.Name) = st1(41)
                        End If
                        CHK = 1
                        Exit For
                    End If
                Next
                If CHK = 0 Then
                    Dim NewRowA = DirectCast(IdolDBDataSet.IdolList.NewRow(), IdolDBDataSet.IdolListRow)
                    For I = 1 To IdolDBDataSet.IdolList.Columns.Count
                        If st1(I) <> "" Then
                            NewRowA.Item(I - 1) = st1(I)
                        End If
                    Next
                    IdolDBDataSet.IdolList.AddIdolListRow(NewRowA)
                End If
            End If
        Next
        ' Both messages print the same elapsed time since the stopwatch started.
        Console.WriteLine("メインデータ読込 " & st.Elapsed.ToString)
        Console.WriteLine("データアップデート " & st.Elapsed.ToString)
    End Sub
    ''' <summary>
    ''' Performs the same merge as ListImport, but through a StreamReader and a local Decimal, and
    ''' it finishes by sending all IdolList changes to the database through IdolListTableAdapter.
    ''' </summary>
    Sub ListImportOld()
        Dim FileName As String
        FileName = ".\IdolData.txt"
        If Not File.Exists(FileName) Then
            Exit Sub
        End If
        Using strReader As New StreamReader(FileName, System.Text.Encoding.GetEncoding("shift_jis"))
        Dim CHK As Integer = 0
        Dim DecNum As Decimal = 0
        While strReader.Peek() > -1
            Dim st1 = Split(strReader.ReadLine(), ",")
            If UBound(st1) < 2 Then
                Exit While
            End If
            If st1(0) = "Master" Then
                Dim sel_row1 As IdolDBDataSet.IdolListRow = IdolDBDataSet.IdolList.FindBySearchName(st1(1))
                If Not sel_row1 Is Nothing Then
                    ' The parsed value goes through DecNum, which TryParse resets to 0 on failure,
                    ' so an unparsable field stores 0.
                    Decimal.TryParse(st1(2), DecNum) : sel_row1.IdolNum = DecNum
                    If Not sel_row1.IsAblLvNull Then
                        Decimal.TryParse(st1(3), DecNum) : sel_row1.AblLv = DecNum
                    End If
                End If
            ElseIf st1(0) = "User" Then
                CHK = 0
                For Each Idol As DataRow In IdolDBDataSet.IdolList
                    If Idol.Item(SearchName.Name) = st1(3) Then
                        Decimal.TryParse(st1(8), DecNum) : Idol.Item(IdolNum.Name) = DecNum
                        If Not IsDBNull(Idol.Item(AblLv.Name)) Then
                            Decimal.TryParse(st1(9), DecNum) : Idol.Item(AblLv.Name) = DecNum
                        End If
                        If st1.Length > 42 Then
                            Idol.Item(Backup3.Name) = st1(41)
                        End If
                        CHK = 1
                        Exit For
                    End If
                Next
                If CHK = 0 Then
                    Dim NewRowA = DirectCast(IdolDBDataSet.IdolList.NewRow(), IdolDBDataSet.IdolListRow)
                    For I = 1 To IdolDBDataSet.IdolList.Columns.Count
                        If st1(I) <> "" Then
                            NewRowA.Item(I - 1) = st1(I)
                        End If
                    Next
                    IdolDBDataSet.IdolList.AddIdolListRow(NewRowA)
                End If
            End If
        End While
        'アップデートする
        IdolListTableAdapter.Update(IdolDBDataSet)
        strReader.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Loads per-idol potential values from PotentialData.txt into existing IdolPotential rows;
    ''' names not found in the table are ignored and no rows are added.
    ''' </summary>
    Sub PtListImport()
        Dim FileName As String
        FileName = ".\PotentialData.txt"
        If Not File.Exists(FileName) Then
            Exit Sub
        End If
        Using strReader As New StreamReader(FileName, System.Text.Encoding.GetEncoding("shift_jis"))
        Dim RowData As String
        Dim CHK As Integer = 0
        While strReader.Peek() > -1
            RowData = strReader.ReadLine()
            Dim st1 = Split(RowData, ",")
            If UBound(st1) < 2 Then
                Exit While
            End If
            ' Lines whose first field is numeric are skipped; only lines starting with a name are
            ' applied.
            If IsNumeric(st1(0)) Then
            Else
                Dim sel_row1 As PotentialDBDataSet.IdolPotentialRow
                sel_row1 = PotentialDBDataSet.IdolPotential.FindByPtIdolName(st1(0))
                If Not sel_row1 Is Nothing Then
                    ' Fields 1 to 4 go to vocal, dance, visual and life, each written back through
                    ' the ByRef property, with 0 on a failed parse.
                    Decimal.TryParse(st1(1), sel_row1.PtVocal)
                    Decimal.TryParse(st1(2), sel_row1.PtDance)
                    Decimal.TryParse(st1(3), sel_row1.PtVisual)
                    Decimal.TryParse(st1(4), sel_row1.PtLife)
                    ' The total is recomputed from the four parsed values, e.g. 10, 20, 30 and 5
                    ' give 65.
                    sel_row1.PtTotal = sel_row1.PtVocal + sel_row1.PtDance + sel_row1.PtVisual + sel_row1.PtLife
                End If
            End If
        End While
        strReader.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Rebuilds NotesListView from the NotesList table, one item per row with the title as text and
    ''' the notes as a subitem, then adds entries kept only in TempNotesListView.
    ''' </summary>
    Sub NotesListImport()
        NotesListView.Items.Clear()
        For Each row As IdolDBDataSet.NotesListRow In IdolDBDataSet.NotesList
            Dim NotesRow As New ListViewItem
            NotesRow.Text = row.Title

            NotesRow.SubItems.Add(row.Notes)
            NotesListView.Items.Add(NotesRow)
        Next
        ' A temporary item is added only when no item is found by its text, so titles already
        ' loaded from the table take precedence.
        For Each item As ListViewItem In TempNotesListView.Items
            If NotesListView.FindItemWithText(item.Text) Is Nothing Then
                ' A clone is added because a ListViewItem cannot belong to two ListView controls
                ' at once.
                NotesListView.Items.Add(item.Clone)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Fills FavoriteDataGridView from Favorite.txt, writing into rows the grid already has rather
    ''' than adding rows.
    ''' </summary>
    Sub FavoriteImport()
        Dim FileName As String
        FileName = ".\Favorite.txt"
        If Not File.Exists(FileName) Then
            Exit Sub
        End If
        Using strReader As New StreamReader(FileName, System.Text.Encoding.GetEncoding("shift_jis"))
        Dim RowData As String
        Dim RowCount As Decimal = 0
        While strReader.Peek() > -1
            RowData = strReader.ReadLine()
            Dim st1 = Split(RowData, ",")
            If UBound(st1) < 2 Then
                Exit While
            End If
            If st1(0) = "" Then
                For I = 0 To FavoriteDataGridView.Columns.Count - 1
                    FavoriteDataGridView.Rows(RowCount).Cells(I).Value = st1(I)
                Next
                RowCount += 1
            End If

        End While
        strReader.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Reads Setting.ini line by line; the section set by the last header line decides whether a
    ''' key is assigned to a control's Text, to a NumericUpDown's Value, or handled by the named
    ''' cases.
    ''' </summary>
    Sub SettingImport()
        If Not File.Exists(".\Setting.ini") Then
            Exit Sub
        End If
        Dim strReader As New StreamReader(".\Setting.ini", System.Text.Encoding.GetEncoding("shift_jis"))
        Dim RowData As String
        Dim CVNo As Integer = 0
        While strReader.Peek() > -1
            RowData = strReader.ReadLine()
            ' Splitting on "=" yields one part for headers, two for ordinary keys and three for
            ' the window size and position lines.
            Dim st1 = Split(RowData, "=")
            If UBound(st1) = 0 Then
                Select Case st1(0)
                    ' Both bracketed and bare headers are accepted; a line without "=" that
                    ' matches no case leaves the section unchanged and is skipped.
                    Case "[Common]", "Common"
                        CVNo = 0
                    Case "[Text]", "Text"
                        CVNo = 1
                    Case "[Value]", "Value"
                        CVNo = 2
                    Case "[Select]", "Select"
                        CVNo = 3
                End Select
                Continue While
            End If
            Dim CTL() As Control

            ' These keys are recognised and ignored in every section.
            If st1(0) = "Version" Then
            ElseIf st1(0) = "RaraityVisibleComboBox" Then
            ElseIf st1(0) = "TypeVisibleComboBox" Then
            ElseIf st1(0) = "SkillVisibleComboBox" Then
            ElseIf st1(0) = "AbilityVisibleComboBox" Then
            ElseIf st1(0) = "OtherVisibleComboBox" Then
            ElseIf CVNo = 3 Then
                ' Errors raised while applying a Select key, such as a rejected value, are skipped
                ' so the next line is still read; On Error GoTo 0 below turns this off again.
                On Error Resume Next
                Select Case st1(0)
                    Case "RaritySelect"
                        RaritySelect.Text = st1(1)
                    Case "TypeSelect"
                        TypeSelect.Text = st1(1)
                    Case "CenterSelect"
                        CenterSelect.Text = st1(1)
                    Case "AbilitySelect"
                        AbilitySelect.Text = st1(1)
                    Case "OtherSelect"
                        OtherSelect.Text = st1(1)
                    Case "SearchSelect"
                        SearchSelect.Text = st1(1)
                    Case "PtTypeSelect"
                        PtTypeSelect.Text = st1(1)
                    Case "PtVoSelect"
                        PtAllocateSelect.Text = st1(1)
                    Case "PtViewSelect"
                        PtViewSelect.Text = st1(1)
                    Case "GuestVoPtBox"
                        GuestVoPtBox.Text = st1(1)
                    Case "GuestDaPtBox"
                        GuestDaPtBox.Text = st1(1)
                    Case "GuestViPtBox"
                        GuestViPtBox.Text = st1(1)
                    Case "GuestLifePtBox"
                        GuestLifePtBox.Text = st1(1)

                    ' PerformClick runs the buttons' click handling as a user click would, rather
                    ' than only setting Checked.
                    Case "DrawSelect"
                        Select Case st1(1)
                            Case "Normal"
                                DrawNormal.PerformClick()
                            Case "Light"
                                DrawLight.PerformClick()
                        End Select
                    Case "NameSelect"
                        Select Case st1(1)
                            Case "Normal"
                                NameNormal.PerformClick()
                            Case "Kana"
                                NameKana.PerformClick()
                            Case "Both"
                                NameBoth.PerformClick()
                        End Select
                    Case "WindowPositionHold"
                        Select Case st1(1)
                            Case "True"
                                WindowPositionHold.Checked = True
                            Case "False"
                                WindowPositionHold.Checked = False
                        End Select
                    ' The saved text and tag are only stored in the labels here; either may be
                    ' "Minimized" when the window was minimized at export.
                    Case "WindowSize"
                        WinSizeLabel.Text = st1(1)
                        WinSizeLabel.Tag = st1(2)
                    Case "WindowPosition"
                        WinPosLabel.Text = st1(1)
                        WinPosLabel.Tag = st1(2)
                End Select
                On Error GoTo 0
            Else
                ' The search covers nested containers and uses the first match; keys naming no
                ' control are skipped, and in the Common section a found control is left
                ' untouched.
                CTL = Me.Controls.Find(st1(0), True)
                If CTL.Length = 0 Then Continue While
                Select Case CVNo
                    Case 1 'Text
                        CTL(0).Text = st1(1)
                    Case 2 'Value
                        Dim nud As NumericUpDown
                        ' The assignment relies on implicit conversion, so the string is converted
                        ' to Decimal when set as Value.
                        nud = CTL(0)
                        nud.Value = st1(1)
                End Select
            End If
        End While
        strReader.Close()
    End Sub
#End Region

End Class
