' Recalculates the form's appeal and score figures through a fixed chain of optional steps,
' switched on by an eight-slot flag array. Slot 0 refreshes song data through WhenChangeMusicData,
' which fills the song labels from the MusicList and MusicGeneral tables. Slots 1 to 7 run appeal
' calculation, support reselection, appeal update, totals, base score, full-combo score and graph
' drawing, always in that order. Co-op mode swaps in the co-op variants for slots 1 and 3.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Flow needs at least eight elements, and only a value of 1 enables a step; for example,
    ''' {0,1,0,0,1,1,1,1} skips the song refresh, support reselection and appeal update.
    ''' </summary>
    Public Sub AppealCalcFlow(Flow() As Integer, Optional ByVal SetPtFlg As Integer = 0)
        If Flow(0) = 1 Then Call WhenChangeMusicData()
        ' A caller's 0 is raised to 1 when the potential button's Tag is 1, while a caller's 1 is
        ' kept either way.
        If SetPtFlg = 0 AndAlso SetPotentialButton.Tag = 1 Then SetPtFlg = 1
        If CoopModeBox.Checked Then
            If Flow(1) = 1 Then
                If SetPtFlg = 1 Then
                    Call AppealCalcCoop(1)
                Else
                    Call AppealCalcCoop(0)
                End If
            End If
            If Flow(2) = 1 Then Call ReSelectSuppport() '平均の計算(下のフローでやろうとしたら文字列での比較のためバグあり)
            If Flow(3) = 1 Then Call UpdateAppealCoop() '今後の計算のためプンタラをDataTable上に追加
            If Flow(4) = 1 Then Call TotalAppealCalc()
            If Flow(5) = 1 Then Call BaseScoreCalc()
            If Flow(6) = 1 Then Call FullComboScoreCalc()
            If Flow(7) = 1 Then Call DrawAblGrahic()
        Else
            If Flow(1) = 1 Then
                If SetPtFlg = 1 Then
                    Call AppealCalc(1, 0)
                Else
                    Call AppealCalc(0, 0)
                End If
            End If
            If Flow(2) = 1 Then Call ReSelectSuppport()
            If Flow(3) = 1 Then Call UpdateAppeal()
            If Flow(4) = 1 Then Call TotalAppealCalc()
            If Flow(5) = 1 Then Call BaseScoreCalc()
            If Flow(6) = 1 Then Call FullComboScoreCalc()
            If Flow(7) = 1 Then Call DrawAblGrahic()
        End If
    End Sub
    ''' <summary>
    ''' Shows the level, note count and play time for the chosen title and difficulty, then the
    ''' stamina, experience, affection and coefficient for that level.
    ''' </summary>
    Private Sub WhenChangeMusicData()
        Dim row As IdolDBDataSet.MusicListRow, rowGen As IdolDBDataSet.MusicGeneralRow
        Try
            ' If any of the three boxes is blank, every label is reset to 0.
            If Not (MusicTypeBox.Text = "" OrElse MusicTitleBox.Text = "" OrElse MusicDifficultBox.Text = "") Then
                row = Me.IdolDBDataSet.MusicList.FindByMusicTitle(MusicTitleBox.Text)
                ' A difficulty text matching no case leaves the level and notes labels as they
                ' were.
                Select Case MusicDifficultBox.Text
                    Case "Debut"
                        MusicLvLabel.Text = row.DebutLv
                        NotesLabel.Text = row.DebutNote
                    Case "Regular"
                        MusicLvLabel.Text = row.RegularLv
                        NotesLabel.Text = row.RegularNote
                    Case "Pro"
                        MusicLvLabel.Text = row.ProLv
                        NotesLabel.Text = row.ProNote
                    Case "Master"
                        MusicLvLabel.Text = row.MasterLv
                        NotesLabel.Text = row.MasterNote
                    Case "Master+"
                        MusicLvLabel.Text = row.MasterPlusLv
                        NotesLabel.Text = row.MasterPlusNote
                End Select
                TimeLabel.Text = row.PlayTime
            Else
                MusicLvLabel.Text = 0
                NotesLabel.Text = 0
                TimeLabel.Text = 0
                StaminaLabel.Text = 0
                ExperienceLabel.Text = 0
                AffectionLabel.Text = 0
                MusicCoefficientLabel.Text = 0
            End If

            ' When the level is 0, the level lookup is skipped, so the general labels keep their
            ' zeros.
            If MusicLvLabel.Text > 0 Then
                rowGen = Me.IdolDBDataSet.MusicGeneral.FindByMusicLv(MusicLvLabel.Text)
                StaminaLabel.Text = rowGen.UseStamina
                ExperienceLabel.Text = rowGen.Experience
                AffectionLabel.Text = rowGen.Affection
                MusicCoefficientLabel.Text = rowGen.Coefficient
            End If
            ' Master+ always shows stamina 0, overriding the value from the level table.
            If MusicDifficultBox.Text = "Master+" Then StaminaLabel.Text = 0
        Catch ex As Exception
            MusicLvLabel.Text = 0
            NotesLabel.Text = 0
            TimeLabel.Text = 0
            StaminaLabel.Text = 0
            ExperienceLabel.Text = 0
            AffectionLabel.Text = 0
            MusicCoefficientLabel.Text = 0
        End Try
    End Sub
End Class
