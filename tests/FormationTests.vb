''' <summary>
''' Formation (jobs.md §1.3): appointing idols to the unit by button, menu and drag and drop,
''' resting them, and the favourite units kept in Favorite.txt.
''' </summary>
Public Class FormationTests

    ''' <summary>Raises a grid's protected mouse or cell event, as a click of the user would.</summary>
    Friend Shared Sub Raise(grid As DataGridView, name As String, e As EventArgs)
        GetType(DataGridView).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance,
                                        Nothing, {e.GetType()}, Nothing).Invoke(grid, {e})
    End Sub

    Private Shared Function Member(f As CGCalc.Form1, row As Integer) As String
        Return f.MemberDataGridView.Rows(row).Cells(f.MemberSearchName.Name).Value & ""
    End Function

    Private Shared Function Idol(f As CGCalc.Form1, row As Integer, Optional column As String = "SearchName") As String
        Return f.IdolDataGridView.Rows(row).Cells(column).Value & ""
    End Function

    <Fact>
    Public Sub ButtonsAndMenuAppointTheSelectedIdol()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' The slot button does nothing while no idol is selected.
                             f.IdolDataGridView.ClearSelection()
                             Raise(f.MemberDataGridView, "OnCellContentClick", New DataGridViewCellEventArgs(0, 0))
                             Assert.Equal("", Member(f, 0))

                             ' Slot button (member column 0): the selected idol becomes the centre,
                             ' and its centre skill fills the centre labels.
                             f.IdolDataGridView.Rows(0).Selected = True
                             Raise(f.MemberDataGridView, "OnCellContentClick", New DataGridViewCellEventArgs(0, 0))
                             Assert.Equal(Idol(f, 0), Member(f, 0))
                             Assert.Equal({Idol(f, 0, "SklType"), Idol(f, 0, "SklTgt"), Idol(f, 0, "SklEff")},
                                          {f.CenterTypeLabel.Text, f.CenterTargetLabel.Text, f.CenterEffectLabel.Text})

                             ' Idol button (idol column 1) fills the selected member row: the guest.
                             f.MemberDataGridView.Rows(5).Selected = True
                             Raise(f.IdolDataGridView, "OnCellContentClick", New DataGridViewCellEventArgs(1, 1))
                             Assert.Equal(Idol(f, 1), Member(f, 5))
                             Assert.Equal({Idol(f, 1, "SklType"), Idol(f, 1, "SklTgt"), Idol(f, 1, "SklEff")},
                                          {f.GuestTypeLabel.Text, f.GuestTargetLabel.Text, f.GuestEffectLabel.Text})

                             ' Menu: each item fills the slot its caption names.
                             f.IdolDataGridView.Rows(2).Selected = True
                             f.SecondToolStripMenuItem.PerformClick()
                             Assert.Equal(Idol(f, 2), Member(f, 1))
                             f.IdolDataGridView.Rows(3).Selected = True
                             f.GuestToolStripMenuItem.PerformClick()
                             Assert.Equal(Idol(f, 3), Member(f, 5))
                             Assert.Equal(Idol(f, 3, "SklType"), f.GuestTypeLabel.Text)
                             Assert.Equal(Idol(f, 0), Member(f, 0))
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub RightClickAndMenuRestAMember()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             f.IdolDataGridView.Rows(0).Selected = True
                             f.CenterToolStripMenuItem.PerformClick()
                             f.IdolDataGridView.Rows(1).Selected = True
                             f.ThirdToolStripMenuItem.PerformClick()

                             ' A right click rests only on the slot column.
                             Dim right As New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)
                             Raise(f.MemberDataGridView, "OnCellMouseUp", New DataGridViewCellMouseEventArgs(3, 0, 5, 5, right))
                             Assert.Equal(Idol(f, 0), Member(f, 0))
                             Raise(f.MemberDataGridView, "OnCellMouseUp", New DataGridViewCellMouseEventArgs(0, 0, 5, 5, right))
                             Assert.Equal("", Member(f, 0))
                             Assert.Equal("", f.CenterTypeLabel.Text & f.CenterTargetLabel.Text & f.CenterEffectLabel.Text)

                             ' The member menu's メンバーから外す rests the selected member row.
                             f.MemberDataGridView.Rows(2).Selected = True
                             f.CMenuRestIdolToolStripMenuItem.PerformClick()
                             Assert.Equal("", Member(f, 2))
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    ''' <summary>
    ''' Real drags with X input (xdotool under Xvfb): press on a row, move past the drag size,
    ''' move over a member row and release there. Mono runs DoDragDrop in its own loop, so the
    ''' drag is driven from outside.
    ''' </summary>
    <Fact>
    Public Sub DragsFromTheIdolListAndBetweenMemberRowsLandOnRelease()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             f.IdolDataGridView.Rows(0).Selected = True
                             f.CenterToolStripMenuItem.PerformClick()
                             f.IdolDataGridView.Rows(1).Selected = True
                             f.GuestToolStripMenuItem.PerformClick()
                         End Sub)
            ' Idol list onto an empty row, then onto that occupied row.
            Drag(h, h.Form.IdolDataGridView, 2, 3, Function(f) Member(f, 3) = Idol(f, 2))
            Drag(h, h.Form.IdolDataGridView, 4, 3, Function(f) Member(f, 3) = Idol(f, 4))
            ' Guest row onto the centre row swaps them, and the leader labels follow.
            Drag(h, h.Form.MemberDataGridView, 5, 0, Function(f) Member(f, 0) = Idol(f, 1))
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Assert.Equal(Idol(f, 0), Member(f, 5))
                             Assert.Equal(Idol(f, 1, "SklType"), f.CenterTypeLabel.Text)
                             Assert.Equal(Idol(f, 0, "SklType"), f.GuestTypeLabel.Text)
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    ''' <summary>Drags a row of the grid onto a member row and waits until the drop shows.</summary>
    Private Shared Sub Drag(h As FormHost, grid As DataGridView, row As Integer, targetRow As Integer, landed As Func(Of CGCalc.Form1, Boolean))
        Dim source, target As Point
        FormHost.Run(Sub()
                         source = CellOnScreen(grid, 3, row)
                         target = CellOnScreen(h.Form.MemberDataGridView, 2, targetRow)
                         h.Form.MemberDataGridView.ClearSelection()
                     End Sub)
        Xdo("mousemove {0} {1} sleep 0.2 mousedown 1 sleep 0.2 mousemove {2} {3} sleep 0.2 mousemove {4} {5} sleep 0.2 mousemove {6} {7}",
            source.X, source.Y, source.X + 10, source.Y + 10, target.X, target.Y, target.X + 2, target.Y + 1)
        ' The release waits until the drag is over the target: its DragOver selects that row.
        WaitUntil(h, Function(f) f.MemberDataGridView.SelectedRows.Cast(Of DataGridViewRow).Any(Function(m) m.Index = targetRow))
        Xdo("mouseup 1")
        Dim done = WaitUntil(h, landed)
        Xdo("mousemove 0 0")
        h.Pump()
        Assert.True(done, "drop onto member row " & targetRow)
    End Sub

    ''' <summary>Asks the form on its UI thread, every 100 ms for up to 5 s, until the condition holds.</summary>
    Friend Shared Function WaitUntil(h As FormHost, condition As Func(Of CGCalc.Form1, Boolean)) As Boolean
        Dim done As Boolean = False
        For i = 1 To 50
            FormHost.Run(Sub() done = condition(h.Form))
            If done Then Exit For
            Thread.Sleep(100)
        Next
        Return done
    End Function

    ''' <summary>The screen point a little inside the left edge of a grid cell, at its middle height.</summary>
    Friend Shared Function CellOnScreen(grid As DataGridView, column As Integer, row As Integer) As Point
        Dim r = grid.GetCellDisplayRectangle(column, row, False)
        Return grid.PointToScreen(New Point(r.X + 10, r.Y + r.Height \ 2))
    End Function

    Friend Shared Sub Xdo(format As String, ParamArray args As Object())
        Using p = Process.Start(New ProcessStartInfo("xdotool", String.Format(format, args)) With {.UseShellExecute = False})
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub FavouriteIsSavedRenamedAndReadBackByTheNextStart()
        Dim saved As String
        Dim centre As String = ""
        Dim guest As String = ""
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             f.IdolDataGridView.Rows(0).Selected = True
                             f.CenterToolStripMenuItem.PerformClick()
                             f.IdolDataGridView.Rows(7).Selected = True
                             f.FifthToolStripMenuItem.PerformClick()
                             f.IdolDataGridView.Rows(3).Selected = True
                             f.GuestToolStripMenuItem.PerformClick()
                             centre = Member(f, 0)
                             guest = Member(f, 5)

                             ' Column 1 saves the unit into an empty row without asking.
                             f.MemberTab.SelectedTab = f.UnitTabPage
                             Dim fav = f.FavoriteDataGridView
                             Raise(fav, "OnCellContentClick", New DataGridViewCellEventArgs(1, 0))
                             Assert.Equal({centre, "", "", "", Member(f, 4), guest},
                                          Enumerable.Range(0, 6).Select(Function(i) fav.Rows(0).Cells(4 + i * 3).Value & "").ToArray())
                             Assert.Equal(f.MemberDataGridView.Rows(0).Cells(f.MemberIdolType.Name).Value, fav.Rows(0).Cells(5).Value)
                             Assert.Equal(f.MemberDataGridView.Rows(0).Cells(f.MemberRarity.Name).Value, fav.Rows(0).Cells(6).Value)

                             ' Saving over a filled row asks first; No keeps the saved unit.
                             h.Answer = DialogResult.No
                             f.IdolDataGridView.Rows(1).Selected = True
                             f.CenterToolStripMenuItem.PerformClick()
                             Raise(fav, "OnCellContentClick", New DataGridViewCellEventArgs(1, 0))
                             Assert.Equal(centre, fav.Rows(0).Cells(4).Value)

                             ' Renaming by a cell edit rewrites the file.
                             fav.CurrentCell = fav.Rows(0).Cells(3)
                             fav.BeginEdit(True)
                             fav.EditingControl.Text = "ライブ用"
                             fav.EndEdit()
                         End Sub)
            Assert.Equal({"確認:ユニットを上書きしてもよろしいですか？"}, h.Dialogs)
            saved = File.ReadAllText(Path.Combine(h.Folder, "Favorite.txt"), Text.Encoding.GetEncoding(932))
        End Using
        Dim lines = saved.Split({vbCrLf, vbLf}, StringSplitOptions.None)
        Assert.Equal("2,3,2,144", lines(0))
        Assert.StartsWith(",,,ライブ用," & centre & ",", lines(1))
        Assert.Equal(20, lines.Skip(1).Count(Function(l) l.StartsWith(",")))

        ' The next start reads the file back (FavoriteImport); column 0 loads the unit.
        Using h As New FormHost(New Dictionary(Of String, String) From {{"Favorite.txt", saved}})
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Dim fav = f.FavoriteDataGridView
                             Assert.Equal("ライブ用", fav.Rows(0).Cells(3).Value)
                             Raise(fav, "OnCellContentClick", New DataGridViewCellEventArgs(0, 0))
                             Assert.Equal(centre, Member(f, 0))
                             Assert.Equal("", Member(f, 1))
                             Assert.Equal(guest, Member(f, 5))
                             Assert.Equal(f.MemberDataGridView.Rows(0).Cells(f.MemberSklType.Name).Value, f.CenterTypeLabel.Text)
                             Assert.Equal(f.MemberDataGridView.Rows(5).Cells(f.MemberSklTgt.Name).Value, f.GuestTargetLabel.Text)
                         End Sub)
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub FavouriteWithAnUnknownNameReportsAndDeleteEmptiesTheRow()
        Dim known = ",,,残す,SSR[春風のステップ]朝比奈こはる,キュート,SSR" & String.Concat(Enumerable.Repeat(",", 16))
        Dim unknown = ",,,古い,SSR[消えたカード]誰か,キュート,SSR" & String.Concat(Enumerable.Repeat(",", 16))
        Using h As New FormHost(New Dictionary(Of String, String) From {{"Favorite.txt", "2,3,2,144" & vbCrLf & known & vbCrLf & unknown & vbCrLf}})
            h.Answer = DialogResult.Yes
            FormHost.Run(Sub()
                             Dim fav = h.Form.FavoriteDataGridView
                             h.Form.MemberTab.SelectedTab = h.Form.UnitTabPage
                             Raise(fav, "OnCellContentClick", New DataGridViewCellEventArgs(0, 1))
                             Assert.Equal("", Member(h.Form, 0))

                             ' Column 2 deletes after a Yes and rewrites the file without the unit.
                             Raise(fav, "OnCellContentClick", New DataGridViewCellEventArgs(2, 1))
                             Assert.Equal("", fav.Rows(1).Cells(3).Value & fav.Rows(1).Cells(4).Value)
                         End Sub)
            Assert.Equal(2, h.Dialogs.Count)
            Assert.StartsWith("エラー:ユニット操作エラー 01", h.Dialogs(0))
            Assert.Equal("確認:ユニットを解散してもよろしいですか？", h.Dialogs(1))
            Dim written = File.ReadAllText(Path.Combine(h.Folder, "Favorite.txt"), Text.Encoding.GetEncoding(932))
            Assert.Contains("残す", written)
            Assert.DoesNotContain("消えたカード", written)
        End Using
    End Sub

End Class
