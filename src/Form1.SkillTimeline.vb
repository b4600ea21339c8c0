' Renders a skill timeline as two bitmaps. The first has one row per member, showing when that
' member's skill fires and how long it lasts. The second has one row per effect category, showing
' the coverage those activations produce together. DrawAblGrahic reads the member grid, the song's
' timing entry in NotesListView and the center, guest or co-op rate bonuses, then computes each
' member's activation chance and duration. It paints both canvases and finally swaps them into
' AblIDolPictureBox and AblTgtPictureBox. One second of song time is ImageScale pixels wide, and
' each call builds both images anew from the current form state.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expects the member grid, the music boxes and the labels to be filled already. TimeLabel.Text
    ''' is read leniently by TryParse near the top, but later CDbl calls on it throw if it is not
    ''' numeric.
    ''' </summary>
    Private Sub DrawAblGrahic()
        'スキル情報の格納(20170717)
        Dim AblLv(4) As Decimal
        Dim AblDur(4) As String
        Dim AblInt(4) As Decimal
        Dim AblRate(4) As String
        Dim AblTgt(4) As String
        Dim AblEff(4) As Decimal

        'アピール（ライブ中任意発動スキル）情報の追加(20180224)
        Dim AblType() As String
        ' AblType and AblName have six slots (0 to 5), so the sixth grid row contributes its type
        ' to the colour tallies even though it never gets skill data.
        ReDim AblType(5)
        Dim AblName() As String
        ReDim AblName(5)

        Dim i As Integer

        'SfBx等にも対応 20170720
        Dim SklType(4) As String
        ' These hold the row's own type, target and effect. They are consulted for the
        ' activation-rate bonus only when CoopModeBox is checked.
        Dim SklTgt(4) As String
        Dim SklEff(4) As Decimal

        Dim ImageScale As Decimal = ScaleNumericUpDown.Value

        Dim ImageSf As Decimal

        Dim Kcnt As Integer
        Dim Ccnt As Integer
        Dim Pcnt As Integer
        Dim TCcnt As Integer

        ' The scale is clamped to at least 1, so each bitmap is never narrower than 140 px and one
        ' second never spans less than a pixel.
        If ImageScale < 1 Then
            ImageScale = 1
        End If

        ' The width fits 140 seconds at the chosen scale. The heights are fixed at 120 px, giving
        ' 24 px member rows (height/5) and 20 px category rows (height/6).
        AblIDolPictureBox.Width = Convert.ToInt32(140 * ImageScale)
        AblIDolPictureBox.Height = 120

        AblTgtPictureBox.Width = Convert.ToInt32(140 * ImageScale)
        AblTgtPictureBox.Height = 120

        Dim JudmentNotes As Decimal
        ' TryParse leaves 0 when the label text is not a number, so the FinalNote fallback then
        ' becomes -2.5.
        Decimal.TryParse(NotesLabel.Text, JudmentNotes)

        Dim TotalNotes As Decimal
        Decimal.TryParse(TimeLabel.Text, TotalNotes)

        ' The lookup key is title and difficulty joined by an underscore. It must match the text
        ' of a NotesListView item exactly.
        Dim GrooveKey As String = MusicTitleBox.Text + "_" + MusicDifficultBox.Text

        Dim AblNum(0) As Decimal
        AblNum(0) = 0

        Dim NoteFound As Integer = 0

        ' The first matching item wins. Its second column is split on commas and every field goes
        ' through Decimal.Parse, which throws on a blank or non-numeric field.
        For Each item As ListViewItem In NotesListView.Items
            If item.Text = GrooveKey Then
                AblNum = Array.ConvertAll(Split(item.SubItems(1).Text, ","), New Converter(Of String, Decimal)(AddressOf Decimal.Parse))
                NoteFound = 1

                Exit For
            End If
        Next

        Dim FinalNote As Decimal

        ' The list value is used only when its length is exactly JudmentNotes + 1, and then the
        ' entry at index JudmentNotes, the last one, is taken. For example, 101 entries with
        ' JudmentNotes 100 uses entry 100. Any other count, or no match, falls back to TotalNotes
        ' - 2.5, so a TimeLabel of 120 gives 117.5.
        If NoteFound = 1 Then
            If AblNum.Length - 1 <> JudmentNotes Then
                FinalNote = TotalNotes - 2.5
            Else
                FinalNote = AblNum(JudmentNotes)
            End If
        Else
            FinalNote = TotalNotes - 2.5
        End If

        ' Rows are matched to array slots by grid index, not by any ID column, so reordering the
        ' grid reorders the chart rows.
        For Each igd As DataGridViewRow In MemberDataGridView.Rows
            If String.IsNullOrEmpty(igd.Cells(MemberIdolType.Name).Value) = False Then
                AblType(igd.Index) = igd.Cells(MemberIdolType.Name).Value
                AblName(igd.Index) = igd.Cells(MemberIdolName.Name).Value
            End If

            ' The exit comes after the type and name are stored but before the skill fields are
            ' read. Row 5 therefore counts toward the type tallies, and no row beyond it is read.
            If igd.Index = 5 Then
                Exit For
            End If

            ' Concatenating with "" turns a Nothing cell into an empty string, so one comparison
            ' rejects both missing and empty level or duration cells.
            If igd.Cells(MemberAblLv.Name).Value & "" <> "" AndAlso igd.Cells(MemberAblDur.Name).Value & "" <> "" Then
                AblLv(igd.Index) = igd.Cells(MemberAblLv.Name).Value


                ' When the button's Tag is 1, any level of 10 or below is raised to 10, for
                ' example 7 becomes 10. Levels above 10 are left unchanged.
                If SetAblLvButton.Tag = 1 Then
                    If AblLv(igd.Index) <= 10 Then
                        AblLv(igd.Index) = 10
                    End If
                End If

                AblDur(igd.Index) = igd.Cells(MemberAblDur.Name).Value
                AblInt(igd.Index) = igd.Cells(MemberAblInt.Name).Value
                AblRate(igd.Index) = igd.Cells(MemberAblRate.Name).Value
                AblTgt(igd.Index) = igd.Cells(MemberAblTgt.Name).Value
                AblEff(igd.Index) = igd.Cells(MemberAblEff.Name).Value

                SklType(igd.Index) = igd.Cells(MemberSklType.Name).Value
                SklTgt(igd.Index) = igd.Cells(MemberSklTgt.Name).Value
                SklEff(igd.Index) = igd.Cells(MemberSklEff.Name).Value
            End If
        Next

        'アピール種類数を出す目的で使用
        Dim AblMemType(2) As Integer

        ' Tallies how many of the six type slots hold each of the three colour types. Empty or
        ' other values match no case and are ignored.
        For i = 0 To 5
            Select Case AblType(i)
                Case "キュート"
                    Kcnt = Kcnt + 1
                Case "クール"
                    Ccnt = Ccnt + 1
                Case "パッション"
                    Pcnt = Pcnt + 1
            End Select
        Next

        ' TCcnt marks a unit containing all three types. It gates the "トリコロール" rate bonuses below.
        If Kcnt >= 1 AndAlso Ccnt >= 1 AndAlso Pcnt >= 1 Then
            TCcnt = 1
        End If

        ' Exactly one of these flags is set only when the unit has a single colour type. With
        ' mixed types all three stay 0, which greys out the focus skills below.
        If Kcnt >= 1 AndAlso Ccnt = 0 AndAlso Pcnt = 0 Then
            AblMemType(0) = 1
        ElseIf Kcnt = 0 AndAlso Ccnt >= 1 AndAlso Pcnt = 0 Then
            AblMemType(1) = 1
        ElseIf Kcnt = 0 AndAlso Ccnt = 0 AndAlso Pcnt >= 1 Then
            AblMemType(2) = 1
        End If

        Dim AblKindStr As String
        AblKindStr = MusicTypeBox.Text

        ' A non-empty EventGrooveBox replaces the song type as the type that earns the +0.3 rate
        ' bonus.
        If EventGrooveBox.Text <> "" Then
            AblKindStr = EventGrooveBox.Text
        End If

        Dim AblEffC As Decimal
        Dim FinalEffC As Decimal

        Dim AblSubInt As Decimal

        Dim FinalInt(4) As Decimal
        Dim ImageInt(4) As Decimal
        Dim ImageSub(4) As Decimal

        Dim AblColorB As System.Drawing.Brush
        Dim AblColorP As System.Drawing.Brush

        AblColorB = Brushes.Black
        AblColorP = Brushes.Black

        ImageSf = 0

        Dim AblDrawJ As Bitmap
        Dim AblDrawT As Bitmap

        ' Both bitmaps take the sizes just assigned to the picture boxes. They are drawn
        ' off-screen and only swapped into the boxes at the end.
        AblDrawJ = New Bitmap(AblIDolPictureBox.Width, AblIDolPictureBox.Height)
        AblDrawT = New Bitmap(AblTgtPictureBox.Width, AblTgtPictureBox.Height)
        Dim CanvasA As Graphics = Graphics.FromImage(AblDrawJ)
        Dim CanvasB As Graphics = Graphics.FromImage(AblDrawT)

        For i = 0 To 4
            ' The level factor grows 5.55 % per level above 1. Level 10 gives 1 + 0.0555 × 9 =
            ' 1.4995, and a row with no level (0) gives 0.9445.
            AblEffC = 1 + 0.0555 * (AblLv(i) - 1)

            FinalEffC = 1

            ' FinalEffC collects additive bonuses on top of 1. A song-type match, or a song typed
            ' "全タイプ", adds 0.3.
            If AblKindStr = AblType(i) OrElse AblKindStr = "全タイプ" Then
                FinalEffC = FinalEffC + 0.3
            End If

            ' Co-op mode takes the bonus from each row's own skill fields. Otherwise it comes from
            ' the center and guest labels, which can both apply and add together.
            If CoopModeBox.Checked = True Then
                If SklType(i) = AblType(i) AndAlso SklTgt(i) = "特技発動率" Then
                    FinalEffC = FinalEffC + SklEff(i) / 100
                ElseIf SklType(i) = "全タイプ" AndAlso SklTgt(i) = "特技発動率" Then
                    FinalEffC = FinalEffC + SklEff(i) / 100
                End If

                ' This is a separate If rather than an ElseIf, so a tricolour bonus stacks with
                ' any type or all-type bonus matched above.
                If SklType(i) = "トリコロール" AndAlso SklTgt(i) = "特技発動率" AndAlso TCcnt = 1 Then
                    FinalEffC = FinalEffC + SklEff(i) / 100
                End If
            Else
                If CenterTypeLabel.Text = AblType(i) AndAlso CenterTargetLabel.Text = "特技発動率" Then
                    ' The label text divided by 100 is converted implicitly. A non-numeric label
                    ' throws here, but only when its type and target conditions match. A label of
                    ' "30" adds 0.3.
                    FinalEffC = FinalEffC + CDbl(CenterEffectLabel.Text / 100)
                ElseIf CenterTypeLabel.Text = "全タイプ" AndAlso CenterTargetLabel.Text = "特技発動率" Then
                    FinalEffC = FinalEffC + CDbl(CenterEffectLabel.Text / 100)
                End If

                If GuestTypeLabel.Text = AblType(i) AndAlso GuestTargetLabel.Text = "特技発動率" Then
                    FinalEffC = FinalEffC + CDbl(GuestEffectLabel.Text / 100)
                ElseIf GuestTypeLabel.Text = "全タイプ" AndAlso GuestTargetLabel.Text = "特技発動率" Then
                    FinalEffC = FinalEffC + CDbl(GuestEffectLabel.Text / 100)
                End If

                If CenterTypeLabel.Text = "トリコロール" AndAlso CenterTargetLabel.Text = "特技発動率" _
                    AndAlso TCcnt = 1 Then
                    FinalEffC = FinalEffC + CDbl(CenterEffectLabel.Text / 100)
                End If

                If GuestTypeLabel.Text = "トリコロール" AndAlso GuestTargetLabel.Text = "特技発動率" _
                    AndAlso TCcnt = 1 Then
                    FinalEffC = FinalEffC + CDbl(GuestEffectLabel.Text / 100)
                End If
            End If

            ' Base chance by rate class, times the level factor and the bonus sum. For example,
            ' "高確率" at level 10 with a song match and a 30 center bonus gives 0.4 × 1.4995 × 1.6 =
            ' 0.95968. An unknown class gives 0.
            Select Case AblRate(i)
                Case "超高確率"
                    FinalInt(i) = 0.45 * AblEffC * FinalEffC
                Case "高確率"
                    FinalInt(i) = 0.4 * AblEffC * FinalEffC
                Case "中確率"
                    FinalInt(i) = 0.35 * AblEffC * FinalEffC
                Case "低確率"
                    FinalInt(i) = 0.3 * AblEffC * FinalEffC
                Case "超低確率"
                    FinalInt(i) = 0.25 * AblEffC * FinalEffC
                Case Else
                    FinalInt(i) = 0
            End Select

            ' ImageInt keeps the unclamped chance for the percentage label. FinalInt goes on to
            ' become a brush alpha.
            ImageInt(i) = FinalInt(i)

            If FinalInt(i) > 1 Then
                FinalInt(i) = 1
            End If

            ' The chance is capped at 1 and mapped to an alpha of 0 to 255, so 0.95968 becomes
            ' 245. A higher chance draws a more opaque bar in the category chart.
            FinalInt(i) = Math.Round(FinalInt(i) * 255)

            Select Case AblDur(i)
                Case "かなりの間"
                    AblSubInt = 6
                Case "しばらくの間"
                    AblSubInt = 5
                Case "少しの間"
                    AblSubInt = 4
                Case "わずかな間"
                    AblSubInt = 3
                Case "一瞬の間"
                    AblSubInt = 2
                Case Else
                    AblSubInt = 0
            End Select

            ' Duration grows by the truncated 5.55 % of the base per level above 1. For "しばらくの間"
            ' at level 10: 5 + Int(27.75)/100 × 9 = 5 + 2.43 = 7.43 seconds.
            ImageSub(i) = (AblSubInt + (Int(AblSubInt * 5.55)) / 100 * (AblLv(i) - 1))

            ' AblColorB is the opaque colour for the member chart, and AblColorP is the same hue
            ' with the chance as alpha for the category chart. ImageSf picks the category row at
            ' height/6 × n: 0 score, 1 combo bonus, 2 life, 3 guard, 4 judgement, 5 combo
            ' continuation.
            Select Case AblTgt(i)
                Case "スコアアップ"
                    AblColorB = Brushes.Tomato

                    AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.Tomato))
                    ImageSf = AblTgtPictureBox.Height / 6 * 0
                Case "コンボボーナス"
                    AblColorB = Brushes.Gold

                    AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.Gold))
                    ImageSf = AblTgtPictureBox.Height / 6 * 1
                Case "オーバーロード"
                    AblColorB = Brushes.Violet

                    AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.Violet))
                    ImageSf = AblTgtPictureBox.Height / 6 * 0
                Case "ライフ回復"
                    AblColorB = Brushes.LawnGreen

                    AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.LawnGreen))
                    ImageSf = AblTgtPictureBox.Height / 6 * 2
                Case "ダメージガード"
                    AblColorB = Brushes.DeepSkyBlue

                    AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.DeepSkyBlue))
                    ImageSf = AblTgtPictureBox.Height / 6 * 3
                Case "判定強化"
                    AblColorB = Brushes.MediumAquamarine

                    AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.MediumAquamarine))
                    ImageSf = AblTgtPictureBox.Height / 6 * 4
                Case "コンボ継続"
                    AblColorB = Brushes.NavajoWhite

                    AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.NavajoWhite))
                    ImageSf = AblTgtPictureBox.Height / 6 * 5
                Case "キュートフォーカス"
                    ' A focus skill keeps its colour in the member chart only when the unit is
                    ' entirely of the matching type. Otherwise its bars are drawn DarkGray.
                    If AblMemType(0) = 1 Then
                        AblColorB = Brushes.DeepPink
                    Else
                        AblColorB = Brushes.DarkGray
                    End If

                    AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.DeepPink))
                    ImageSf = AblTgtPictureBox.Height / 6 * 0
                Case "クールフォーカス"
                    If AblMemType(1) = 1 Then
                        AblColorB = Brushes.SteelBlue
                    Else
                        AblColorB = Brushes.DarkGray
                    End If

                    AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.SteelBlue))
                    ImageSf = AblTgtPictureBox.Height / 6 * 0
                Case "パッションフォーカス"
                    If AblMemType(2) = 1 Then
                        AblColorB = Brushes.DarkOrange
                    Else
                        AblColorB = Brushes.DarkGray
                    End If

                    AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.DarkOrange))
                    ImageSf = AblTgtPictureBox.Height / 6 * 0
                Case "オールラウンド"
                    AblColorB = Brushes.YellowGreen

                    AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.YellowGreen))
                    ImageSf = AblTgtPictureBox.Height / 6 * 1
                Case "スキルブースト"
                    AblColorB = Brushes.Magenta

                    AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.Magenta))
                    ImageSf = AblTgtPictureBox.Height / 6 * 0
                Case "コンセントレーション"
                    AblColorB = Brushes.SlateBlue

                    AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.SlateBlue))
                    ImageSf = AblTgtPictureBox.Height / 6 * 0
                Case Else
            End Select

            ' A zero interval also marks a row without skill data. Skipping it avoids the Decimal
            ' Mod by zero below, which would throw.
            If AblInt(i) = 0 Then
                GoTo NextSkip
            End If

            ' j is a pixel column and j / ImageScale is the time in seconds. A bar starts wherever
            ' that time is an exact multiple of the interval. At scale 2 with interval 7, j = 14
            ' is the 7 s activation, and its bar is 7.43 × 2 ≈ 14.9 px wide.
            For j = 1 To AblIDolPictureBox.Width
                If j / ImageScale Mod AblInt(i) = 0 _
            AndAlso j / ImageScale <= FinalNote - 3 Then
                    CanvasA.FillRectangle(AblColorB, j, _
                                          CSng((AblIDolPictureBox.Height / 5) * i), _
                                          CSng(ImageSub(i) * ImageScale), _
                                          CSng((AblIDolPictureBox.Height / 5)))
                ElseIf j / ImageScale Mod AblInt(i) = 0 Then
                    ' Activations later than FinalNote - 3 are drawn grey. With FinalNote 117.5
                    ' the cutoff is 114.5 s, so a 119 s activation turns grey. Because j only
                    ' increases, the grey brush stays correct for the rest of this row.
                    AblColorB = Brushes.DarkGray

                    CanvasA.FillRectangle(AblColorB, j, _
                                          CSng((AblIDolPictureBox.Height / 5) * i), _
                                          CSng(ImageSub(i) * ImageScale), _
                                          CSng((AblIDolPictureBox.Height / 5)))
                End If
            Next

            ' The category chart uses the same activation test. Skills that affect several
            ' categories are painted into each of the rows they touch, and the brush is recreated
            ' per colour.
            Select Case AblTgt(i)
                Case "オーバーロード"
                    For j = 1 To AblTgtPictureBox.Width
                        If j / ImageScale Mod AblInt(i) = 0 _
                    AndAlso j / ImageScale <= FinalNote - 3 Then
                            AblColorP.Dispose()
                            AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.Tomato))
                            ImageSf = AblTgtPictureBox.Height / 6 * 0

                            CanvasB.FillRectangle(AblColorP, j, _
                                                  CSng(ImageSf), _
                                                  CSng(ImageSub(i) * ImageScale), _
                                                  CSng(AblTgtPictureBox.Height / 6))

                            AblColorP.Dispose()
                            AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.NavajoWhite))
                            ImageSf = AblTgtPictureBox.Height / 6 * 5

                            CanvasB.FillRectangle(AblColorP, j, _
                                                  CSng(ImageSf), _
                                                  CSng(ImageSub(i) * ImageScale), _
                                                  CSng(AblTgtPictureBox.Height / 6))

                            AblColorP.Dispose()
                            AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.Violet))
                            ImageSf = AblTgtPictureBox.Height / 6 * 3

                            Dim ab_ptr2 As Single
                            ' The radius is a quarter of a category row, capped at half a second's
                            ' width. At a 20 px row and scale 2 this is min(5, 1) = 1, so a 2 px
                            ' dot is centred in row 3.
                            ab_ptr2 = Math.Min(AblTgtPictureBox.Height / 6 / 4, ImageScale / 2)

                            CanvasB.FillEllipse(AblColorP, CSng(j - ab_ptr2), CSng(ImageSf + (AblTgtPictureBox.Height / 6 / 2) - ab_ptr2), CSng(ab_ptr2 * 2), CSng(ab_ptr2 * 2))
                        End If
                    Next
                Case "キュートフォーカス", "クールフォーカス", "パッションフォーカス"
                    ' Focus skills add to the score and combo-bonus rows only under the same
                    ' single-type condition that kept their member bar coloured. Otherwise they
                    ' contribute nothing here.
                    If (AblMemType(0) = 1 AndAlso AblTgt(i) = "キュートフォーカス") _
                OrElse (AblMemType(1) = 1 AndAlso AblTgt(i) = "クールフォーカス") _
                OrElse (AblMemType(2) = 1 AndAlso AblTgt(i) = "パッションフォーカス") Then
                        For j = 1 To AblTgtPictureBox.Width
                            If j / ImageScale Mod AblInt(i) = 0 _
                        AndAlso j / ImageScale <= FinalNote - 3 Then

                                AblColorP.Dispose()
                                AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.Tomato))
                                ImageSf = AblTgtPictureBox.Height / 6 * 0

                                CanvasB.FillRectangle(AblColorP, j, _
                                                      CSng(ImageSf), _
                                                      CSng(ImageSub(i) * ImageScale), _
                                                      CSng(AblTgtPictureBox.Height / 6))

                                AblColorP.Dispose()
                                AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.Gold))
                                ImageSf = AblTgtPictureBox.Height / 6 * 1

                                CanvasB.FillRectangle(AblColorP, j, _
                                                      CSng(ImageSf), _
                                                      CSng(ImageSub(i) * ImageScale), _
                                                      CSng(AblTgtPictureBox.Height / 6))
                            End If
                        Next
                    End If
                Case "オールラウンド"
                    For j = 1 To AblTgtPictureBox.Width
                        If j / ImageScale Mod AblInt(i) = 0 _
                    AndAlso j / ImageScale <= FinalNote - 3 Then
                            AblColorP.Dispose()
                            AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.Gold))
                            ImageSf = AblTgtPictureBox.Height / 6 * 1

                            CanvasB.FillRectangle(AblColorP, j, _
                                                  CSng(ImageSf), _
                                                  CSng(ImageSub(i) * ImageScale), _
                                                  CSng(AblTgtPictureBox.Height / 6))

                            AblColorP.Dispose()
                            AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.LawnGreen))
                            ImageSf = AblTgtPictureBox.Height / 6 * 2

                            CanvasB.FillRectangle(AblColorP, j, _
                                                  CSng(ImageSf), _
                                                  CSng(ImageSub(i) * ImageScale), _
                                                  CSng(AblTgtPictureBox.Height / 6))
                        End If
                    Next
                Case "コンセントレーション"
                    For j = 1 To AblTgtPictureBox.Width
                        If j / ImageScale Mod AblInt(i) = 0 _
                    AndAlso j / ImageScale <= FinalNote - 3 Then
                            AblColorP.Dispose()
                            AblColorP = New SolidBrush(Color.FromArgb(FinalInt(i), Color.Tomato))
                            ImageSf = AblTgtPictureBox.Height / 6 * 0

                            CanvasB.FillRectangle(AblColorP, j, _
                                                  CSng(ImageSf), _
                                                  CSng(ImageSub(i) * ImageScale), _
                                                  CSng(AblTgtPictureBox.Height / 6))

                            AblColorP.Dispose()
                            ' The combo-continuation row gets a red horizontal hatch instead of a
                            ' translucent fill, so its look does not depend on the activation
                            ' chance.
                            AblColorP = New Drawing2D.HatchBrush(Drawing2D.HatchStyle.Horizontal, Color.Red, Color.Transparent)
                            ImageSf = AblTgtPictureBox.Height / 6 * 5

                            CanvasB.FillRectangle(AblColorP, j, _
                                                  CSng(ImageSf), _
                                                  CSng(ImageSub(i) * ImageScale), _
                                                  CSng(AblTgtPictureBox.Height / 6))
                        End If
                    Next
                ' "スキルブースト" adds nothing to the category chart. It only appears as a bar in the
                ' member chart.
                Case "スキルブースト"

                ' Single-category skills use the brush and row chosen in the colour selection
                ' above.
                Case Else
                    For j = 1 To AblTgtPictureBox.Width
                        If j / ImageScale Mod AblInt(i) = 0 _
                    AndAlso j / ImageScale <= FinalNote - 3 Then
                            CanvasB.FillRectangle(AblColorP, j, _
                                                  CSng(ImageSf), _
                                                  CSng(ImageSub(i) * ImageScale), _
                                                  CSng(AblTgtPictureBox.Height / 6))
                        End If
                    Next
            End Select

NextSkip:
        Next

        Dim jbarLine As Pen = New Pen(Color.Red, 3)
        Dim tbarLine As Pen = New Pen(Color.Lime, 2)
        Dim tmLine As Pen = New Pen(Color.Blue, 2)

        ' A thin black line marks every second, 140 lines in all for the 140-second width.
        For j = 1 To AblIDolPictureBox.Width / ImageScale
            CanvasA.DrawLine(Pens.Black, j * ImageScale, 0, j * ImageScale, AblIDolPictureBox.Height)
            CanvasB.DrawLine(Pens.Black, j * ImageScale, 0, j * ImageScale, AblIDolPictureBox.Height)
        Next

        ' Heavier lines mark every 10 seconds up to 140. The ones at 60 s and 120 s are lime and
        ' the rest blue.
        For j = 1 To 14
            If j = 6 Or j = 12 Then
                CanvasA.DrawLine(tbarLine, CSng(j * ImageScale * 10), 0, CSng(j * ImageScale * 10), AblIDolPictureBox.Height)
                CanvasB.DrawLine(tbarLine, CSng(j * ImageScale * 10), 0, CSng(j * ImageScale * 10), AblIDolPictureBox.Height)
            Else
                CanvasA.DrawLine(tmLine, CSng(j * ImageScale * 10), 0, CSng(j * ImageScale * 10), AblIDolPictureBox.Height)
                CanvasB.DrawLine(tmLine, CSng(j * ImageScale * 10), 0, CSng(j * ImageScale * 10), AblIDolPictureBox.Height)
            End If
        Next

        ' The red line marks the song end read from TimeLabel, at seconds × ImageScale.
        CanvasA.DrawLine(jbarLine, CSng(CDbl(TimeLabel.Text) * ImageScale), 0, CSng(CDbl(TimeLabel.Text) * ImageScale), AblIDolPictureBox.Height)
        CanvasB.DrawLine(jbarLine, CSng(CDbl(TimeLabel.Text) * ImageScale), 0, CSng(CDbl(TimeLabel.Text) * ImageScale), AblIDolPictureBox.Height)

        ' Horizontal separators are drawn at every fifth of the height in the member chart and
        ' every sixth in the category chart. The last one in each falls on the bottom edge at y =
        ' 120.
        For j = 1 To 6
            If j <> 6 Then
                CanvasA.DrawLine(Pens.Black, 0, CSng((AblIDolPictureBox.Height / 5) * j), AblIDolPictureBox.Width, CSng((AblIDolPictureBox.Height / 5) * j))
                CanvasB.DrawLine(Pens.Black, 0, CSng((AblTgtPictureBox.Height / 6) * j), AblTgtPictureBox.Width, CSng((AblTgtPictureBox.Height / 6) * j))
            Else
                CanvasB.DrawLine(Pens.Black, 0, CSng((AblTgtPictureBox.Height / 6) * j), AblTgtPictureBox.Width, CSng((AblTgtPictureBox.Height / 6) * j))
            End If
        Next

        Dim EffStr As String

        EffStr = ""

        Dim pnkPen As Pen = New Pen(Color.HotPink, 2)
        Dim bluePen As Pen = New Pen(Color.CornflowerBlue, 2)
        Dim yelpen As Pen = New Pen(Color.SandyBrown, 2)

        ' CheckBox.Checked is true for both the Checked and the Indeterminate states, so this
        ' block runs in either. The states are told apart below.
        If AvilityLabelDrawCheckBox.Checked = True Then
            Dim szAb1 As SizeF

            Dim fontBase As Font = New Font("MS UI Gothic", CSng(9), FontStyle.Bold)
            Dim strFormat As StringFormat = New StringFormat()

            Dim fontAlt As Font = New Font("MS UI Gothic", CSng(9), FontStyle.Bold Or FontStyle.Italic)

            ' "Fine" is written beside the end line, in the last row of each chart.
            CanvasA.DrawString("Fine", fontAlt, Brushes.Black, CSng(CDbl(TimeLabel.Text) * ImageScale), ((AblIDolPictureBox.Height / 5) * 4) + 2)
            CanvasB.DrawString("Fine", fontAlt, Brushes.Black, CSng(CDbl(TimeLabel.Text) * ImageScale), ((AblTgtPictureBox.Height / 6) * 5) + 2)

            For j = 0 To 4
                If AvilityLabelDrawCheckBox.CheckState = CheckState.Checked Then

                    ' In the Checked state the label is assembled from the parts enabled by
                    ' CheckBox1 to CheckBox4 and joined with "/". A full label reads like
                    ' "name/Lv10/95.97％/7.43秒".
                    If AblName(j) = "" Then
                        EffStr = ""
                    ElseIf AblLv(j) = 0 Then

                        ' A member with no level or duration data (AblLv 0) shows only its name,
                        ' and only when CheckBox1 is on.
                        EffStr = AblName(j)

                        If CheckBox1.Checked = True Then
                            EffStr = AblName(j)
                        Else
                            EffStr = ""
                        End If
                    Else
                        EffStr = ""

                        If CheckBox1.Checked = True Then
                            EffStr = EffStr + AblName(j)
                        End If

                        If CheckBox2.Checked = True Then
                            If EffStr <> "" Then
                                EffStr = EffStr + "/"
                            End If

                            EffStr = EffStr + "Lv" & AblLv(j)
                        End If

                        If CheckBox3.Checked = True Then
                            If EffStr <> "" Then
                                EffStr = EffStr + "/"
                            End If

                            ' Rates of "超高確率" or "超低確率" get a "※" prefix before the percentage.
                            If AblRate(j) = "超高確率" OrElse AblRate(j) = "超低確率" Then
                                EffStr = EffStr + "※"
                            End If

                            EffStr = EffStr + Format$(Math.Round(ImageInt(j) * 100, 2), "F2") + "％"
                        End If

                        If CheckBox4.Checked = True Then
                            If EffStr <> "" Then
                                EffStr = EffStr + "/"
                            End If

                            EffStr = EffStr + Format$(Math.Round(ImageSub(j), 2), "F2") + "秒"
                        End If
                    End If

                    ' The label is measured with a 1000 px layout width. The size is used to paint
                    ' a white backing box under the text.
                    szAb1 = CanvasA.MeasureString(EffStr, fontBase, 1000, strFormat)

                    CanvasA.FillRectangle(Brushes.White, 2, CSng((AblIDolPictureBox.Height / 5) * j) + 1, szAb1.Width, szAb1.Height)

                    ' The box outline is coloured by the member's type, and black for any other
                    ' value.
                    Select Case AblType(j)
                        Case "キュート"
                            CanvasA.DrawRectangle(pnkPen, 2, CSng((AblIDolPictureBox.Height / 5) * j) + 1, szAb1.Width, szAb1.Height)
                        Case "クール"
                            CanvasA.DrawRectangle(bluePen, 2, CSng((AblIDolPictureBox.Height / 5) * j) + 1, szAb1.Width, szAb1.Height)
                        Case "パッション"
                            CanvasA.DrawRectangle(yelpen, 2, CSng((AblIDolPictureBox.Height / 5) * j) + 1, szAb1.Width, szAb1.Height)
                        Case Else
                            CanvasA.DrawRectangle(Pens.Black, 2, CSng((AblIDolPictureBox.Height / 5) * j) + 1, szAb1.Width, szAb1.Height)
                    End Select
                ElseIf AvilityLabelDrawCheckBox.CheckState = CheckState.Indeterminate Then
                    ' The Indeterminate state draws the bare name with no backing box or outline.
                    EffStr = AblName(j)
                End If

                ' Runs for both states. In the Checked state it writes over the backing box
                ' painted above.
                CanvasA.DrawString(EffStr, fontBase, Brushes.Black, 2, CSng((AblIDolPictureBox.Height / 5) * j) + 2)
            Next j

            ' The six category-row captions are drawn only in the Checked state with CheckBox1 on,
            ' in the same row order used for ImageSf.
            If AvilityLabelDrawCheckBox.CheckState = CheckState.Checked Then
                If CheckBox1.Checked = True Then
                    EffStr = ""

                    For k = 0 To 5
                        Select Case k
                            Case 0
                                EffStr = "スコアアップ"
                            Case 1
                                EffStr = "コンボボーナス"
                            Case 2
                                EffStr = "ライフ回復"
                            Case 3
                                EffStr = "ダメージガード"
                            Case 4
                                EffStr = "判定強化"
                            Case 5
                                EffStr = "コンボ継続"
                        End Select

                        ' Measurement is done on CanvasA, but only the size is used. The box and
                        ' text are drawn on CanvasB, whose category rows are height/6 tall.
                        szAb1 = CanvasA.MeasureString(EffStr, fontBase, 1000, strFormat)

                        CanvasB.FillRectangle(Brushes.White, 2, CSng((AblIDolPictureBox.Height / 6) * k) + 1, szAb1.Width, szAb1.Height)

                        CanvasB.DrawRectangle(Pens.Black, 2, CSng((AblIDolPictureBox.Height / 6) * k) + 1, szAb1.Width, szAb1.Height)

                        CanvasB.DrawString(EffStr, fontBase, Brushes.Black, 2, CSng((AblIDolPictureBox.Height / 6) * k) + 2)
                    Next
                End If
            End If

            fontBase.Dispose()
            fontAlt.Dispose()
            strFormat.Dispose()
        End If

        ' The previous images are disposed before the new bitmaps take their place, so repeated
        ' redraws do not keep old bitmaps alive.
        If AblIDolPictureBox.Image IsNot Nothing Then AblIDolPictureBox.Image.Dispose()
        If AblTgtPictureBox.Image IsNot Nothing Then AblTgtPictureBox.Image.Dispose()
        AblIDolPictureBox.Image = AblDrawJ
        AblTgtPictureBox.Image = AblDrawT

        ' The Graphics objects and pens are released after the bitmaps are assigned. The images
        ' stay usable because they are separate from the Graphics that drew them.
        CanvasA.Dispose()
        CanvasB.Dispose()
        jbarLine.Dispose()
        tbarLine.Dispose()
        tmLine.Dispose()
        pnkPen.Dispose()
        bluePen.Dispose()
        yelpen.Dispose()
    End Sub

End Class
