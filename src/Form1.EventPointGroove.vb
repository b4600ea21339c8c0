' Scores each row of DataGridView3 and fills in totals for the rows that are ticked. For each row,
' column 2 gives a count, column 3 picks a memberPt table by its range text, column 4 picks an
' index by its letter, and column 1 picks an evePt table, a memberPt slot and a duration. Per-row
' points and durations, each multiplied by the count, go into columns 6 and 8. Rows ticked in
' column 0 add to three running totals, which start at zero on every call and are shown in
' Label21, Label16 and Label19.
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub EventPointCalcGroove()

        ' Slots 0 to 3 are read according to the column 1 case; slot 4 is always zero.
        Dim memberPt(4) As Long
        Dim evePt(4) As Long
        Dim EPget As Long = 0
        Dim EPSS As Long = 0
        Dim EPSSall As Long = 0
        Dim EventPoint As Long
        Dim Duration As Long
        Dim NoteEvent As Long
        Dim RankA As Long

        ' Rows are read top to bottom; the uncommitted new row is last, so leaving the loop there
        ' skips only that row.
        For Each row As DataGridViewRow In DataGridView3.Rows
            If row.IsNewRow = True Then Exit For

            ' An empty or non-numeric count leaves RankA at 0, so that row contributes nothing to
            ' the cells or the totals.
            Int32.TryParse(CStr(row.Cells(2).Value), RankA)
            ' Matching is on the exact displayed text, including the full-width tilde.
            Select Case row.Cells(3).EditedFormattedValue
                Case "50～"
                    memberPt = {461, 343, 239, 144, 0}
                Case "49～49.9"
                    memberPt = {459, 341, 237, 143, 0}
                Case "48～48.9"
                    memberPt = {457, 339, 236, 142, 0}
                Case "47～47.9"
                    memberPt = {455, 338, 235, 142, 0}
                Case "46～46.9"
                    memberPt = {453, 336, 234, 141, 0}
                Case "45～45.9"
                    memberPt = {451, 335, 233, 140, 0}
                Case "44～44.9"
                    memberPt = {449, 333, 232, 140, 0}
                Case "43～43.9"
                    memberPt = {447, 332, 230, 139, 0}
                Case "42～42.9"
                    memberPt = {445, 330, 229, 139, 0}
                Case "41～41.9"
                    memberPt = {443, 329, 228, 138, 0}
                Case "40～40.9"
                    memberPt = {441, 327, 227, 137, 0}
                Case "39～39.9"
                    memberPt = {439, 325, 226, 137, 0}
                Case "38～38.9"
                    memberPt = {437, 324, 225, 136, 0}
                Case "37～37.9"
                    memberPt = {436, 323, 224, 136, 0}
                Case "36～36.9"
                    memberPt = {434, 321, 222, 135, 0}
                Case "35～35.9"
                    memberPt = {432, 319, 221, 134, 0}
                Case "34～34.9"
                    memberPt = {430, 318, 220, 134, 0}
                Case "33～33.9"
                    memberPt = {428, 316, 219, 133, 0}
                Case "32～32.9"
                    memberPt = {426, 315, 218, 132, 0}
                Case "31～31.9"
                    memberPt = {424, 313, 217, 132, 0}
                Case "30～30.9"
                    memberPt = {422, 312, 215, 131, 0}
                Case "29～29.9"
                    memberPt = {420, 310, 214, 131, 0}
                Case "28～28.9"
                    memberPt = {418, 309, 213, 130, 0}
                Case "27～27.9"
                    memberPt = {416, 307, 212, 129, 0}
                Case "26～26.9"
                    memberPt = {414, 306, 211, 129, 0}
                Case "25～25.9"
                    memberPt = {412, 304, 210, 128, 0}
                Case "24～24.9"
                    memberPt = {411, 303, 209, 128, 0}
                Case "23～23.9"
                    memberPt = {407, 300, 208, 127, 0}
                Case "22～22.9"
                    memberPt = {402, 296, 205, 125, 0}
                Case "21～21.9"
                    memberPt = {398, 293, 203, 124, 0}
                Case "20～20.9"
                    memberPt = {393, 290, 200, 123, 0}
                Case "19～19.9"
                    memberPt = {389, 287, 199, 121, 0}
                Case "18～18.9"
                    memberPt = {385, 284, 196, 120, 0}
                Case "17～17.9"
                    memberPt = {380, 280, 194, 118, 0}
                Case "16～16.9"
                    memberPt = {376, 277, 192, 117, 0}
                Case "15～15.9"
                    memberPt = {372, 274, 189, 116, 0}
                Case "14～14.9"
                    memberPt = {368, 271, 188, 114, 0}
                Case "13～13.9"
                    memberPt = {363, 268, 185, 113, 0}
                Case "12～12.9"
                    memberPt = {359, 264, 183, 112, 0}
                Case "11～11.9"
                    memberPt = {355, 261, 180, 110, 0}
                Case "10～10.9"
                    memberPt = {350, 258, 179, 109, 0}
                Case "9～9.9"
                    memberPt = {346, 255, 176, 108, 0}
                Case "8～8.9"
                    memberPt = {341, 252, 174, 106, 0}
                Case "7～7.9"
                    memberPt = {337, 248, 172, 105, 0}
                Case "6～6.9"
                    memberPt = {333, 245, 170, 104, 0}
                Case "5～5.9"
                    memberPt = {328, 242, 168, 102, 0}
                Case "4～4.9"
                    memberPt = {324, 239, 165, 101, 0}
                Case "3～3.9"
                    memberPt = {320, 236, 163, 100, 0}
                Case "2～2.9"
                    memberPt = {316, 232, 161, 98, 0}
                Case "～1.9"
                    memberPt = {311, 229, 159, 97, 0}
                ' Unrecognised range text makes the memberPt part of the score zero.
                Case Else
                    memberPt = {0, 0, 0, 0, 0}
            End Select

            ' NoteEvent indexes evePt; any other letter selects slot 4, which is zero in every
            ' table.
            Select Case row.Cells(4).EditedFormattedValue
                Case "S"
                    NoteEvent = 0
                Case "A"
                    NoteEvent = 1
                Case "B"
                    NoteEvent = 2
                Case "C", "-"
                    NoteEvent = 3
                Case Else
                    NoteEvent = 4
            End Select

            ' Example: "Pro(40)" with grade "A" and range "50～" gives 73 + memberPt(1) 343 = 416
            ' points and a duration of 40.
            Select Case row.Cells(1).EditedFormattedValue
                Case "Master+(50)"
                    evePt = {114, 109, 105, 99, 0}
                    EventPoint = evePt(NoteEvent) + memberPt(0)
                    Duration = 50
                Case "Master(50)"
                    evePt = {103, 98, 94, 89, 0}
                    EventPoint = evePt(NoteEvent) + memberPt(0)
                    Duration = 50
                Case "Pro(40)"
                    evePt = {76, 73, 70, 63, 0}
                    EventPoint = evePt(NoteEvent) + memberPt(1)
                    Duration = 40
                Case "Regular(30)"
                    evePt = {53, 50, 48, 46, 0}
                    EventPoint = evePt(NoteEvent) + memberPt(2)
                    Duration = 30
                Case "Debut(20)"
                    evePt = {103, 98, 94, 89, 0}
                    EventPoint = evePt(NoteEvent) + memberPt(3)
                    Duration = 20
                ' An unknown label scores nothing, whatever the other columns hold.
                Case Else
                    EventPoint = 0
                    Duration = 0
            End Select

            ' With the example above and a count of 3, column 6 shows 1248 and column 8 shows 120.
            row.Cells(6).Value = EventPoint * RankA
            row.Cells(8).Value = Duration * RankA

            ' Only ticked rows reach the totals, but every row still gets its columns 6 and 8
            ' filled above.
            If row.Cells(0).EditedFormattedValue = True Then
                '集会合計値
                EPSS = EPSS + RankA * 3
                '総EP
                EPget = EPget + EventPoint * RankA
                ' The ticked rows' column 8 values add up here, so Label19 equals the sum of
                ' column 8 over those rows.
                EPSSall += Duration * RankA

                ' Every listed grade adds the same amount, so each graded unit counts 4 toward
                ' EPSS and an ungraded one counts 3. For example, a count of 2 with grade "S" adds
                ' 8.
                Select Case row.Cells(4).EditedFormattedValue
                    Case "S"
                        EPSS = EPSS + 1 * RankA
                    Case "A"
                        EPSS = EPSS + 1 * RankA
                    Case "B"
                        EPSS = EPSS + 1 * RankA
                    Case "C", "-"
                        EPSS = EPSS + 1 * RankA
                    Case Else
                End Select
            End If
        Next

        ' "#,0" prints whole numbers with group separators, such as 1,248.
        Label21.Text = EPSS.ToString("#,0")
        ' NumericUpDown12 adds a base value to the summed event points before display.
        Label16.Text = (NumericUpDown12.Value + EPget).ToString("#,0")
        Label19.Text = EPSSall.ToString("#,0")

    End Sub

End Class
