' Recomputes adjusted Vocal, Dance, Visual and Life values for every row of
' IdolDBDataSet.IdolList. Each value comes from the base stat, plus a potential bonus looked up by
' potential level and rarity, times a multiplier built from additive bonuses: music type, the
' row's own skill, per-type room percentages and the event settings. The same pass zeros the
' support columns of each row and afterwards restores the grid selection. The two support routines
' read SupTotalApl from the same table and subtract copies already placed in the first five
' MemberDataGridView rows from each IdolNum. They then fill the twenty SupportDataGridView rows
' with the highest totals in descending order; one ranks in arrays before writing, the other
' shifts grid cells in place.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A SetPtFlg of 1 gives every row the four SetPt*UpDown values as potential; any other value
    ''' looks each idol's potential up by name. Under On Error Resume Next a failing statement is
    ''' skipped and execution continues, so a row with a bad cell can keep partly updated results.
    ''' </summary>
    Private Sub AppealCalcCoop(Optional SetPtFlg As Integer = 0)
        'アピール計算

        On Error Resume Next
        Dim SelectedIdolName As String = ""
        Dim SkilltargetCu As Decimal
        Dim SkilltargetCo As Decimal
        Dim SkilltargetPa As Decimal

        ' The selected row's search name is saved before the selection is cleared because the rows
        ' are rewritten below; after the loop it is used to reselect and scroll to the same idol.
        If IdolDataGridView.SelectedRows.Count > 0 Then
            SelectedIdolName = CStr(IdolDataGridView.SelectedRows(0).Cells(SearchName.Name).Value)
        End If
        IdolDataGridView.ClearSelection()

        Dim PtVo As Decimal
        Dim PtDa As Decimal
        Dim PtVi As Decimal
        Dim PtLife As Decimal
        Dim RowDR As DataRow

        'アピールに加算する用
        Dim TempSkillEffect As Decimal
        Dim SkillEffectValue As Decimal
        Dim TempSkillTarget As String
        Dim TempSkillType As String
        'スキル効果値をアピールに加算する用 ここまで

        Dim EventType As String
        Dim EventTarget As String
        Dim EventEffect As Decimal
        Dim EventGroove As String

        Dim AppTarget As String
        Dim AppTypeTarget As String
        Dim AppRateByType As Decimal

        Dim RowIdolType As String
        Dim RowIdolName As String

        Dim RarityVoDecimal(3, 10) As Decimal
        Dim RarityDaDecimal(3, 10) As Decimal

        Dim PotentialVoDecimal As Decimal
        Dim PotentialDaDecimal As Decimal
        Dim PotentialViDecimal As Decimal
        Dim PotentialLifeDecimal As Decimal

        Dim RarityNum As Decimal

        ' Rows are potential levels 0 to 10 and columns are rarity indexes 0 (N) to 3 (SSR); the
        ' literal replaces the array declared above with an 11 by 4 one. Example: potential 4 on
        ' an SR gives RarityVoDecimal(4, 2) = 250.
        RarityVoDecimal = {{0, 0, 0, 0},
                           {80, 60, 60, 40},
                           {160, 120, 120, 80},
                           {250, 180, 180, 120},
                           {340, 255, 250, 170},
                           {440, 330, 320, 220},
                           {540, 405, 390, 270},
                           {650, 480, 460, 320},
                           {760, 570, 540, 380},
                           {880, 660, 620, 440},
                           {1000, 750, 700, 500}}

        ' Same layout for the Life bonus, e.g. potential 7 on an SSR gives RarityDaDecimal(7, 3) =
        ' 13.
        RarityDaDecimal = {{0, 0, 0, 0},
                           {1, 1, 1, 1},
                           {2, 2, 2, 2},
                           {3, 3, 4, 4},
                           {4, 4, 6, 6},
                           {5, 5, 8, 8},
                           {6, 6, 10, 10},
                           {7, 8, 12, 13},
                           {9, 10, 14, 16},
                           {11, 12, 17, 19},
                           {13, 14, 20, 22}}

        ' Every multiplier starts at 1 and bonuses are added to it, not multiplied: 0.3 for a
        ' matching music type, and room values are percentages divided by 100, so 10 becomes 0.1.
        AppTypeTarget = MusicTypeBox.Text
        AppTarget = "全アピール"
        AppRateByType = 0.3
        SkilltargetCu = RoomCuUpDown.Value / 100
        SkilltargetCo = RoomCoUpDown.Value / 100
        SkilltargetPa = RoomPaUpDown.Value / 100

        EventType = EventTypeBox.Text
        EventTarget = EventTargetBox.Text
        EventEffect = EventEffectUpDown.Value / 100
        EventGroove = EventGrooveBox.Text
        For Each RowDR In IdolDBDataSet.IdolList.Rows
            RowIdolType = CStr(RowDR(IdolType.Name))
            RowIdolName = CStr(RowDR(IdolName.Name))

            On Error Resume Next
            ' An idol with no skill type gets an empty type and target and zero effect, so the
            ' skill block below matches nothing for that row.
            If IsDBNull(RowDR(SklType.Name)) Then
                TempSkillType = ""
                TempSkillTarget = ""
                TempSkillEffect = 0
            Else
                TempSkillType = CStr(RowDR(SklType.Name))

                ' Princess skill types are mapped to the plain type names so they compare equal to
                ' the row's IdolType in the skill check.
                Select Case TempSkillType
                    Case "Cuプリンセス"
                        TempSkillType = "キュート"
                    Case "Coプリンセス"
                        TempSkillType = "クール"
                    Case "Paプリンセス"
                        TempSkillType = "パッション"
                End Select

                TempSkillTarget = CStr(RowDR(SklTgt.Name))

                ' If the effect text is not a number, TryParse leaves SkillEffectValue at 0;
                ' otherwise a percentage such as 18 becomes 0.18.
                Decimal.TryParse(CStr(RowDR(SklEff.Name)), SkillEffectValue)
                TempSkillEffect = SkillEffectValue / 100
            End If

            ' Multipliers and potentials are reset for each row so no bonus carries over from the
            ' previous idol.
            PtVo = 1
            PtDa = 1
            PtVi = 1
            PtLife = 1
            PotentialVoDecimal = 0
            PotentialDaDecimal = 0
            PotentialViDecimal = 0
            PotentialLifeDecimal = 0
            RarityNum = 0

            ' Any rarity text other than the four listed leaves index 0, the N column.
            Select Case RowDR(Rarity.Name)
                Case "N"
                    RarityNum = 0
                Case "R"
                    RarityNum = 1
                Case "SR"
                    RarityNum = 2
                Case "SSR"
                    RarityNum = 3
            End Select

            If SetPtFlg = 1 Then
                PotentialVoDecimal = SetPtVoUpDown.Value
                PotentialDaDecimal = SetPtDaUpDown.Value
                PotentialViDecimal = SetPtViUpDown.Value
                PotentialLifeDecimal = SetPtLifeUpDown.Value
            Else
                'ポテンシャルを持ってくる
                Dim PotentialDataRow As PotentialDBDataSet.IdolPotentialRow
                ' When no potential row exists for the name, all potentials stay 0, which selects
                ' the all-zero first row of both tables.
                PotentialDataRow = PotentialDBDataSet.IdolPotential.FindByPtIdolName(RowIdolName)
                If Not PotentialDataRow Is Nothing Then
                    PotentialVoDecimal = PotentialDataRow.PtVocal
                    PotentialDaDecimal = PotentialDataRow.PtDance
                    PotentialViDecimal = PotentialDataRow.PtVisual
                    PotentialLifeDecimal = PotentialDataRow.PtLife
                    '各PtXの範囲チェック
                    If PotentialVoDecimal < 0 Then
                        PotentialVoDecimal = 0
                    ElseIf PotentialVoDecimal > 10 Then
                        PotentialVoDecimal = 10
                    End If

                    If PotentialDaDecimal < 0 Then
                        PotentialDaDecimal = 0
                    ElseIf PotentialDaDecimal > 10 Then
                        PotentialDaDecimal = 10
                    End If

                    If PotentialViDecimal < 0 Then
                        PotentialViDecimal = 0
                    ElseIf PotentialViDecimal > 10 Then
                        PotentialViDecimal = 10
                    End If

                    If PotentialLifeDecimal < 0 Then
                        PotentialLifeDecimal = 0
                    ElseIf PotentialLifeDecimal > 10 Then
                        PotentialLifeDecimal = 10
                    End If
                End If
            End If
            ' A music type of 全タイプ boosts every idol; the Life multiplier never gets this bonus.
            If AppTypeTarget = RowIdolType Or AppTypeTarget = "全タイプ" Then
                PtVo += AppRateByType
                PtDa += AppRateByType
                PtVi += AppRateByType
            End If
            ' The skill applies when its type equals the idol's type or is 全タイプ or トリコロール; a
            ' target outside the five listed adds nothing.
            If TempSkillType = RowIdolType Or TempSkillType = "全タイプ" Or TempSkillType = "トリコロール" Then
                Select Case TempSkillTarget
                    Case "ボーカル"
                        PtVo += TempSkillEffect
                    Case "ダンス"
                        PtDa += TempSkillEffect
                    Case "ビジュアル"
                        PtVi += TempSkillEffect
                    Case "全アピール"
                        PtVo += TempSkillEffect
                        PtDa += TempSkillEffect
                        PtVi += TempSkillEffect
                    Case "ライフ"
                        PtLife += TempSkillEffect
                End Select
            End If

            ' The room bonus is chosen by the idol's own type and raises all three appeals but not
            ' Life.
            Select Case RowIdolType
                Case "キュート"
                    PtVo += SkilltargetCu
                    PtDa += SkilltargetCu
                    PtVi += SkilltargetCu
                Case "クール"
                    PtVo += SkilltargetCo
                    PtDa += SkilltargetCo
                    PtVi += SkilltargetCo
                Case "パッション"
                    PtVo += SkilltargetPa
                    PtDa += SkilltargetPa
                    PtVi += SkilltargetPa
            End Select

            ' The event bonus needs a type, a target and an effect above zero; it then follows the
            ' same target rules as the skill.
            If Not EventType = "" And Not EventTarget = "" And EventEffect > 0 Then
                If EventType = RowIdolType Or EventType = "全タイプ" Then
                    Select Case EventTarget
                        Case "ボーカル"
                            PtVo += EventEffect
                        Case "ダンス"
                            PtDa += EventEffect
                        Case "ビジュアル"
                            PtVi += EventEffect
                        Case "全アピール"
                            PtVo += EventEffect
                            PtDa += EventEffect
                            PtVi += EventEffect
                        Case "ライフ"
                            PtLife += EventEffect
                    End Select
                End If
            End If

            ' Result is ceiling((base + potential bonus) * multiplier). Example: base 5001, SR,
            ' potential 4, multiplier 1.48 gives (5001 + 250) * 1.48 = 7771.48, stored as 7772.
            ' Dance and Visual also index RarityVoDecimal, each with its own potential.
            RowDR(RevVo.Name) = Math.Ceiling((RowDR(Vo.Name) + RarityVoDecimal(PotentialVoDecimal, RarityNum)) * PtVo)

            RowDR(RevDa.Name) = Math.Ceiling((RowDR(Da.Name) + RarityVoDecimal(PotentialDaDecimal, RarityNum)) * PtDa)

            RowDR(RevVi.Name) = Math.Ceiling((RowDR(Vi.Name) + RarityVoDecimal(PotentialViDecimal, RarityNum)) * PtVi)
            RowDR(RevLife.Name) = Math.Ceiling((RowDR(Life.Name) + RarityDaDecimal(PotentialLifeDecimal, RarityNum)) * PtLife)
            ' The total is the sum of the three already rounded appeals, so it can differ from
            ' rounding the unrounded sum.
            RowDR(RevTotalApl.Name) = RowDR(RevVo.Name) + RowDR(RevDa.Name) + RowDR(RevVi.Name)

            RowDR(SupVo.Name) = 0
            RowDR(SupDa.Name) = 0
            RowDR(SupVi.Name) = 0
            RowDR(SupTotalApl.Name) = 0

            ' Commits the pending row edits through the binding source before the next row is
            ' processed.
            IdolListBindingSource.EndEdit()

            ' Turns error skipping off; the next iteration turns it back on, so only code after
            ' the loop runs with errors raised.
            On Error GoTo 0
        Next

        ' Reselects only when a name was saved and some rows are displayed; the first row with
        ' that name is selected and scrolled into view if hidden.
        If Not SelectedIdolName = "" And IdolDataGridView.Rows.GetRowCount(DataGridViewElementStates.Displayed) > 0 Then
            Dim row As DataGridViewRow
            IdolDataGridView.ClearSelection()
            For Each row In IdolDataGridView.Rows
                If row.Cells(SearchName.Name).Value = SelectedIdolName Then
                    row.Selected = True
                    If Not row.Displayed Then
                        IdolDataGridView.FirstDisplayedScrollingRowIndex = row.Index
                    End If
                    Exit For
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Each idol fills as many of the twenty support slots as it has copies left, ranked by
    ''' SupTotalApl from high to low.
    ''' </summary>
    Private Sub ReSelectSuppport()
        '再選考

        Dim stopWatch As New System.Diagnostics.Stopwatch()
        stopWatch.Start()
        ' Every cell is blanked first, so slots left unfilled show empty.
        For Each RowDGV As DataGridViewRow In SupportDataGridView.Rows
            For Each colDGV As DataGridViewColumn In SupportDataGridView.Columns
                RowDGV.Cells(colDGV.Name).Value = ""
            Next
        Next

        Dim Total As Integer

        ' Parallel arrays for slots 0 to 19 kept in descending order; since they start at 0, only
        ' totals above 0 are ever inserted.
        Dim SupTable(19) As Integer
        Dim NameTable(19) As String
        Dim idolNum As Integer
        For Each idolDr As IdolDBDataSet.IdolListRow In IdolDBDataSet.IdolList.Rows
            ' Rows with no IdolNum are skipped entirely.
            If Not idolDr.IsIdolNumNull Then
                idolNum = Convert.ToInt32(idolDr.IdolNum)
            Else
                Continue For
            End If
            If idolNum > 0 Then
                For Each dgvRow As DataGridViewRow In MemberDataGridView.Rows
                    ' Only the first five member rows count; each match uses up one copy. Example:
                    ' IdolNum 3 with one copy in those rows leaves 2 for support.
                    If dgvRow.Index <= 4 Then
                        If idolDr(SearchName.Name) = dgvRow.Cells(MemberSearchName.Name).Value Then
                            idolNum = idolNum - 1
                        End If
                    End If
                Next


                If idolNum > 0 Then
                    ' At the first slot whose total is lower, slots i to 18 shift down one, slot
                    ' 19 is dropped and the idol is inserted. The displaced value now sits at i +
                    ' 1 and is still lower, so the next copy lands right below. Example: [900,
                    ' 500] with total 700 and two copies becomes [900, 700, 700, 500]. Equal
                    ' totals do not displace, so earlier rows stay ahead.
                    For i As Integer = 0 To 19
                        If idolNum <= 0 Then Exit For
                        ' If the total fails to parse, Total is 0 and nothing is inserted.
                        Integer.TryParse(CStr(idolDr.SupTotalApl), Total)
                        If SupTable(i) < Total Then
                            If i <> 19 Then
                                Dim irow As Integer = 19
                                Dim i2 As Integer = i + 1
                                While irow >= i2
                                    SupTable(irow) = SupTable(irow - 1)
                                    NameTable(irow) = NameTable(irow - 1)
                                    irow -= 1
                                End While
                            End If
                            SupTable(i) = Total
                            NameTable(i) = idolDr.SearchName
                            idolNum = idolNum - 1
                        End If

                    Next
                End If
            End If
        Next

        Dim Rowid As Integer
        For Rowid = 0 To 19
            ' Slot details are looked up by the saved name; when no row is found, the slot stays
            ' blank.
            Dim foundDr = IdolDBDataSet.IdolList.FindBySearchName(NameTable(Rowid))
            If foundDr Is Nothing Then
            Else
                SupportDataGridView.Rows(Rowid).Cells(SupportSearchName.Name).Value = NameTable(Rowid)
                SupportDataGridView.Rows(Rowid).Cells(SupportRarity.Name).Value = foundDr.Rarity

                If Not foundDr.IsNickNameNull Then
                    SupportDataGridView.Rows(Rowid).Cells(SupportNickName.Name).Value = CStr(CStr(foundDr.NickName) & "")
                Else
                    SupportDataGridView.Rows(Rowid).Cells(SupportNickName.Name).Value = ""
                End If

                SupportDataGridView.Rows(Rowid).Cells(SupportIdolName.Name).Value = foundDr.IdolName

                SupportDataGridView.Rows(Rowid).Cells(SupportIdolType.Name).Value = foundDr.IdolType
                SupportDataGridView.Rows(Rowid).Cells(SupportTotal.Name).Value = SupTable(Rowid)
            End If

        Next

        ' Writes the elapsed selection time to the console.
        Console.WriteLine("サポメン再選考 " & stopWatch.Elapsed.ToString)
    End Sub

    ''' <summary>
    ''' Ranks support slots the same way but compares and shifts the grid cells directly instead of
    ''' arrays.
    ''' </summary>
    Private Sub ReSelectSuppportOld()
        '再選考
        Dim idolNum As Integer
        Dim stopWatch As New System.Diagnostics.Stopwatch()
        stopWatch.Start()
        For Each RowDGV As DataGridViewRow In SupportDataGridView.Rows
            For Each colDGV As DataGridViewColumn In SupportDataGridView.Columns
                RowDGV.Cells(colDGV.Name).Value = ""
            Next
        Next

        Dim Total As Integer
        Dim buftotal As Integer

        For Each idolDr As IdolDBDataSet.IdolListRow In IdolDBDataSet.IdolList.Rows
            ' A null IdolNum counts as zero copies, so the row is never placed.
            If idolDr.IsIdolNumNull Then
                idolNum = 0
            Else
                idolNum = Convert.ToInt32(idolDr.IdolNum)
            End If
            If idolNum > 0 Then
                For Each dgvRow As DataGridViewRow In MemberDataGridView.Rows
                    If dgvRow.Index <= 4 Then
                        If idolDr(SearchName.Name) = dgvRow.Cells(MemberSearchName.Name).Value Then
                            idolNum = idolNum - 1
                        End If
                    End If
                Next


                If idolNum > 0 Then
                    ' For each slot the Do loop inserts at most once: after insertion the slot
                    ' holds buftotal, the next comparison finds them equal and exits, and the next
                    ' copy is tried at the following slot.
                    For Each dgvRow As DataGridViewRow In SupportDataGridView.Rows
                        Do While idolNum > 0
                            ' From here to the end of the method, failing statements are skipped
                            ' instead of raised.
                            On Error Resume Next

                            ' An empty slot fails the parse and counts as 0, so any positive total
                            ' can take it.
                            Integer.TryParse(CStr(dgvRow.Cells(SupportTotal.Name).Value), Total)
                            Integer.TryParse(CStr(idolDr.SupTotalApl), buftotal)

                            If Total < buftotal Then
                                If Not dgvRow.Index = 19 Then
                                    ' Rows are copied from the bottom up so each row is read
                                    ' before it is overwritten; the last row's contents are
                                    ' dropped.
                                    For rowidx As Integer = SupportDataGridView.Rows.Count - 1 To dgvRow.Index + 1 Step -1
                                        For cc As Integer = 0 To dgvRow.Cells.Count - 1
                                            SupportDataGridView.Rows(rowidx).Cells(cc).Value = SupportDataGridView.Rows(rowidx - 1).Cells(cc).Value
                                        Next
                                    Next
                                End If
                                dgvRow.Cells(SupportSearchName.Name).Value = idolDr.SearchName
                                dgvRow.Cells(SupportRarity.Name).Value = idolDr.Rarity
                                If Not idolDr.IsNickNameNull Then
                                    dgvRow.Cells(SupportNickName.Name).Value = CStr(CStr(idolDr.NickName) & "")
                                Else
                                    dgvRow.Cells(SupportNickName.Name).Value = ""
                                End If
                                dgvRow.Cells(SupportIdolName.Name).Value = idolDr.IdolName

                                dgvRow.Cells(SupportIdolType.Name).Value = idolDr.IdolType
                                dgvRow.Cells(SupportTotal.Name).Value = buftotal
                                idolNum = idolNum - 1
                            Else
                                Exit Do
                            End If
                        Loop
                    Next dgvRow
                End If
            End If
        Next

        ' Writes the elapsed time for this variant to the console.
        Console.WriteLine("サポメン再選考(旧 " & stopWatch.Elapsed.ToString)
    End Sub

End Class
