' Copies appeal figures from the IdolList table of IdolDBDataSet into the member and support
' grids, matching each grid row to a table row by its search name. UpdateAppeal looks each name up
' with FindBySearchName. UpdateAppealOld scans the table rows one by one for the member grid and
' stops at the first match. Both methods fill the support grid the same way. In the member grid,
' the row at index 5 takes its figures from different table columns than every other row, and each
' method times itself with a Stopwatch and writes the elapsed time to the console.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows whose name cell is empty, or whose name has no matching table row, keep whatever values
    ''' they already show, because nothing is cleared first.
    ''' </summary>
    Private Sub UpdateAppeal()
        Dim sw As New Stopwatch
        sw.Start()


        For Each row As DataGridViewRow In MemberDataGridView.Rows
            If Not row.Cells(MemberSearchName.Name).Value Is Nothing Then
                ' Only the row at index 5 reads the SupVoGr, SupDaGr, SupViGr, Backup2 and
                ' SupTotalGr columns. For example, a name in the sixth row shows its SupVoGr value
                ' in the vocal column instead of RevVo.
                If row.Index = 5 Then
                    ' FindBySearchName returns Nothing when no table row has this key, and the
                    ' check below relies on that to skip unmatched names.
                    Dim upd As IdolDBDataSet.IdolListRow = IdolDBDataSet.IdolList.FindBySearchName(row.Cells(MemberSearchName.Name).Value)
                    If upd IsNot Nothing Then
                        row.Cells(MemberRevVo.Name).Value = upd.SupVoGr
                        row.Cells(MemberRevDa.Name).Value = upd.SupDaGr
                        row.Cells(MemberRevVi.Name).Value = upd.SupViGr
                        row.Cells(MemberRevLife.Name).Value = upd.Backup2
                        row.Cells(MemberRevTotalApl.Name).Value = upd.SupTotalGr
                        If upd.IsAblLvNull Then
                            row.Cells(MemberAblLv.Name).Value = Nothing 'アビに乗るレベルに届かないアビはNothing、以下のIFで弾けないから
                        Else
                            row.Cells(MemberAblLv.Name).Value = upd.AblLv
                        End If
                    End If
                Else
                    Dim upd As IdolDBDataSet.IdolListRow = IdolDBDataSet.IdolList.FindBySearchName(row.Cells(MemberSearchName.Name).Value)
                    If upd IsNot Nothing Then
                        row.Cells(MemberRevVo.Name).Value = upd.RevVo
                        row.Cells(MemberRevDa.Name).Value = upd.RevDa
                        row.Cells(MemberRevVi.Name).Value = upd.RevVi
                        row.Cells(MemberRevLife.Name).Value = upd.RevLife
                        row.Cells(MemberRevTotalApl.Name).Value = upd.RevTotalApl
                        If upd.IsAblLvNull Then
                            row.Cells(MemberAblLv.Name).Value = Nothing
                        Else
                            row.Cells(MemberAblLv.Name).Value = upd.AblLv
                        End If
                    End If
                End If
            End If
        Next

        For Each row As DataGridViewRow In SupportDataGridView.Rows
            ' Concatenating with "" turns a Nothing cell into an empty string, so one comparison
            ' skips both unset and empty name cells.
            If row.Cells(SupportSearchName.Name).Value & "" <> "" Then
                Dim upd As IdolDBDataSet.IdolListRow = IdolDBDataSet.IdolList.FindBySearchName(row.Cells(SupportSearchName.Name).Value)
                If upd IsNot Nothing Then
                    ' Support rows take the plain Sup columns, not the Gr-suffixed ones that
                    ' member row index 5 uses.
                    row.Cells(SupportVocal.Name).Value = upd.SupVo
                    row.Cells(SupportDance.Name).Value = upd.SupDa
                    row.Cells(SupportVisual.Name).Value = upd.SupVi
                    row.Cells(SupportTotal.Name).Value = upd.SupTotalApl
                End If
            End If
        Next

        ' The elapsed time covers both grid passes together.
        Console.WriteLine("アピール更新 " & sw.Elapsed.ToString)
    End Sub

    Private Sub UpdateAppealOld()
        Dim sw As New Stopwatch
        sw.Start()


        ' This uses the same member-grid column mapping as UpdateAppeal, but finds the row by
        ' walking every IdolList row, so each member row can cost a full pass over the table.
        For Each row As DataGridViewRow In MemberDataGridView.Rows
            If Not row.Cells(MemberSearchName.Name).Value Is Nothing Then
                If row.Index = 5 Then
                    For Each tbl As IdolDBDataSet.IdolListRow In IdolDBDataSet.IdolList.Rows
                        If row.Cells(MemberSearchName.Name).Value = tbl.SearchName Then
                            row.Cells(MemberRevVo.Name).Value = tbl.SupVoGr
                            row.Cells(MemberRevDa.Name).Value = tbl.SupDaGr
                            row.Cells(MemberRevVi.Name).Value = tbl.SupViGr
                            row.Cells(MemberRevLife.Name).Value = tbl.Backup2
                            row.Cells(MemberRevTotalApl.Name).Value = tbl.SupTotalGr
                            If tbl.IsAblLvNull Then
                                ' A null AblLv is written here as 0, whereas UpdateAppeal writes
                                ' Nothing.
                                row.Cells(MemberAblLv.Name).Value = 0
                            Else
                                row.Cells(MemberAblLv.Name).Value = tbl.AblLv
                            End If
                            ' Exit For leaves only the inner table loop at the first match, so a
                            ' later table row with the same search name is never read.
                            Exit For
                        End If
                    Next
                Else
                    For Each tbl As IdolDBDataSet.IdolListRow In IdolDBDataSet.IdolList.Rows
                        If row.Cells(MemberSearchName.Name).Value = tbl.SearchName Then
                            row.Cells(MemberRevVo.Name).Value = tbl.RevVo
                            row.Cells(MemberRevDa.Name).Value = tbl.RevDa
                            row.Cells(MemberRevVi.Name).Value = tbl.RevVi
                            row.Cells(MemberRevLife.Name).Value = tbl.RevLife
                            row.Cells(MemberRevTotalApl.Name).Value = tbl.RevTotalApl
                            If tbl.IsAblLvNull Then
                                row.Cells(MemberAblLv.Name).Value = 0
                            Else
                                row.Cells(MemberAblLv.Name).Value = tbl.AblLv
                            End If
                            Exit For
                        End If
                    Next
                End If
            End If
        Next

        ' This support-grid pass matches UpdateAppeal's exactly and uses the keyed lookup rather
        ' than a scan.
        For Each row As DataGridViewRow In SupportDataGridView.Rows
            If row.Cells(SupportSearchName.Name).Value & "" <> "" Then
                Dim upddata As IdolDBDataSet.IdolListRow = IdolDBDataSet.IdolList.FindBySearchName(row.Cells(SupportSearchName.Name).Value)
                If upddata IsNot Nothing Then
                    row.Cells(SupportVocal.Name).Value = upddata.SupVo
                    row.Cells(SupportDance.Name).Value = upddata.SupDa
                    row.Cells(SupportVisual.Name).Value = upddata.SupVi
                    row.Cells(SupportTotal.Name).Value = upddata.SupTotalApl
                End If
            End If
        Next

        Console.WriteLine("アピール更新(旧 " & sw.Elapsed.ToString)
    End Sub

End Class
