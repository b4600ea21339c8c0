''' <summary>
''' Edits the form as a user would, closes it, and reads the code page 932 text files written to the
''' host folder. It then starts a new form in the same folder and checks that the counts, potentials
''' and settings come back. A second test seeds a Setting.ini containing lines the form does not
''' know and checks that a known key still loads. Both tests require that the host records no
''' dialogs.
''' </summary>
Public Class SaveTests

    <Fact>
    Public Sub CloseWritesTheUserDataAndTheNextStartReadsIt()
        Const Card As String = "SR[蒼い灯台]青山しおり"
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' The count is typed into the idol grid, the vocal potential into the
                             ' potential grid, as the user edits them.
                             f.IdolListTab.SelectedTab = f.IdolListTabPage
                             Dim g = f.IdolDataGridView
                             ' The cell is found by the card's SearchName and by the IdolNum
                             ' column's Name, so column order does not matter.
                             g.CurrentCell = g.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(f.SearchName.Name).Value) = Card).Cells(f.IdolNum.Name)
                             ' BeginEdit, typing into EditingControl, then EndEdit sends the value
                             ' through the grid's own edit path, as typing does.
                             g.BeginEdit(True)
                             g.EditingControl.Text = "7"
                             g.EndEdit()
                             ' The potential grid is on another tab, which is selected before that
                             ' grid is edited.
                             f.IdolListTab.SelectedTab = f.PotentialTabPage
                             Dim p = f.PotentialDataGridView
                             p.CurrentCell = p.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(f.PtIdolName.Name).Value) = "青山しおり").Cells(f.PtVocal.Name)
                             p.BeginEdit(True)
                             p.EditingControl.Text = "6"
                             p.EndEdit()
                             f.RoomCuUpDown.Value = 5
                             f.MusicTypeBox.SelectedItem = "クール"
                             f.Close()
                         End Sub)
            ' Each file is read as lines in code page 932, the encoding these checks expect the
            ' form to write.
            Dim read = Function(name As String) File.ReadAllLines(Path.Combine(h.Folder, name), Text.Encoding.GetEncoding(932))
            Assert.Contains("Master," & Card & ",7,10", read("IdolData.txt"))
            Assert.Contains("青山しおり,6,10,0,0", read("PotentialData.txt"))
            Dim ini = read("Setting.ini")
            Assert.Contains("RoomCuUpDown=5", ini)
            Assert.Contains("MusicTypeBox=クール", ini)
            Assert.Empty(h.Dialogs)

            ' A new start in the same folder takes them back.
            FormHost.Run(Sub()
                             h.Form = New CGCalc.Form1()
                             h.Form.Show()
                             Dim f = h.Form
                             Assert.Equal(7D, f.IdolDBDataSet.IdolList.FindBySearchName(Card).IdolNum)
                             Dim pt = f.PotentialDBDataSet.IdolPotential.FindByPtIdolName("青山しおり")
                             Assert.Equal(6, CInt(pt.PtVocal))
                             ' The total of 16 equals the sum of the saved fields 6+10+0+0.
                             Assert.Equal(16, CInt(pt.PtTotal))
                             Assert.Equal(5D, f.RoomCuUpDown.Value)
                             Assert.Equal("クール", f.MusicTypeBox.Text)
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub SettingsOfAnOlderVersionSkipTheKeysThatNoLongerExist()
        ' The ini begins with a bare Text line and holds an OldLabel key that no control matches.
        ' Loading must skip both and still apply MusicTypeBox.
        Using h As New FormHost(New Dictionary(Of String, String) From {{"Setting.ini", "Text" & vbCrLf & "OldLabel=1" & vbCrLf & "MusicTypeBox=クール" & vbCrLf}})
            FormHost.Run(Sub() Assert.Equal("クール", h.Form.MusicTypeBox.Text))
            ' No dialog is recorded, so the unknown lines are skipped silently.
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

End Class
