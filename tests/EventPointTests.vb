''' <summary>
''' The event point calculators (Form1.EventPoint*.vb): rows entered in DataGridView3 in each of the three
''' modes that Button1 cycles through, and the totals in Label16, 18, 19 and 21.
''' </summary>
Public Class EventPointTests

    ''' <summary>Shows the tab that holds the calculator, as a user would before using it.</summary>
    Private Shared Sub ShowCalculator(f As CGCalc.Form1)
        Dim c As Control = f.DataGridView3
        Do While c.Parent IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        Loop
    End Sub

    ''' <summary>Adds a row and enters its cells one by one, as edits of the grid.</summary>
    Private Shared Function AddRow(f As CGCalc.Form1, ParamArray values As Object()) As DataGridViewRow
        Dim row = f.DataGridView3.Rows(f.DataGridView3.Rows.Add())
        For i = 0 To values.Length - 1
            row.Cells(i).Value = values(i)
        Next
        Return row
    End Function

    <Fact>
    Public Sub AtaponTotalsTheCheckedRowsOnTopOfTheStartingAmounts()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ShowCalculator(f)
                             Assert.Equal("モード：アタポン", f.Button1.Text)
                             ' Master(19), S, x2, 3 plays: 53 × 3 points, 53 × 2 × 3 tokens, 19 × 2 × 3 stamina.
                             Dim normal = AddRow(f, True, "Master(19)", "3", "x2", "S")
                             ' An event course spends tokens: 228 × 4 × 2 points, -120 × 4 × 2 tokens.
                             Dim eventRow = AddRow(f, True, "Event/Pro(120)", "2", "x4", "A")
                             ' Unchecked: filled in its own cells, left out of the totals; x4 is capped to x2.
                             Dim off = AddRow(f, False, "Debut(10)", "5", "x4", "S")
                             Assert.Equal({159L, 318L, 114L}, {normal.Cells(6).Value, normal.Cells(7).Value, normal.Cells(8).Value})
                             Assert.Equal({1824L, -960L, 0L}, {eventRow.Cells(6).Value, eventRow.Cells(7).Value, eventRow.Cells(8).Value})
                             Assert.Equal("x2", off.Cells(3).Value)
                             Assert.Equal({125L, 250L, 100L}, {off.Cells(6).Value, off.Cells(7).Value, off.Cells(8).Value})
                             Assert.Equal({"1,983", "-642", "114", "5"}, {f.Label16.Text, f.Label18.Text, f.Label19.Text, f.Label21.Text})
                             f.NumericUpDown12.Value = 1000
                             f.NumericUpDown13.Value = 1000
                             Assert.Equal({"2,983", "358"}, {f.Label16.Text, f.Label18.Text})
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub GrooveAddsTheBracketPointsToTheSongPoints()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ShowCalculator(f)
                             f.Button1.PerformClick()
                             Assert.Equal("モード：グルーブ", f.Button1.Text)
                             ' Master+ S (114) plus bracket 50～ (461), 3 plays; 3 + 1 per play for the gathering.
                             Dim best = AddRow(f, True, "Master+(50)", "3", "50～", "S")
                             ' A failed encore earns no song points, only the Pro bracket points (229), 3 per play.
                             Dim failed = AddRow(f, True, "Pro(40)", "2", "～1.9", "失敗")
                             Assert.Equal({1725L, 150L}, {best.Cells(6).Value, best.Cells(8).Value})
                             Assert.Equal(458L, failed.Cells(6).Value)
                             Assert.Equal({"2,183", "230", "18"}, {f.Label16.Text, f.Label19.Text, f.Label21.Text})
                             f.NumericUpDown12.Value = 100
                             Assert.Equal("2,283", f.Label16.Text)
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ParadeCapsTheTrendSongsAndTheModeSwitchAsksBeforeClearing()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ShowCalculator(f)
                             f.Button1.PerformClick()
                             AddRow(f, True, "Master+(50)", "3", "50～", "S")
                             ' Refusing the question keeps the rows and the mode.
                             h.Answer = DialogResult.No
                             f.Button1.PerformClick()
                             Assert.Equal("モード：グルーブ", f.Button1.Text)
                             Assert.Equal(2, f.DataGridView3.Rows.Count)
                             h.Answer = DialogResult.Yes
                             f.Button1.PerformClick()
                             Assert.Equal("モード：パレード", f.Button1.Text)
                             Assert.Equal(1, f.DataGridView3.Rows.Count)
                             ' Stamina 50, 3 trend songs, fireworks, reward: ⌈17600 × 1.145 × 1.25⌉ = 25190 a play.
                             Dim full = AddRow(f, True, "50", "2", "3", "花火", True)
                             ' Stamina 20 allows one trend song: 6400 × 1.015 = 6496.
                             Dim low = AddRow(f, True, "20", "1", "3", "無し", False)
                             Assert.Equal({50380L, 100L}, {full.Cells(7).Value, full.Cells(8).Value})
                             Assert.Equal("1", low.Cells(3).Value)
                             Assert.Equal(6496L, low.Cells(7).Value)
                             Assert.Equal({"56,876", "120", "7"}, {f.Label18.Text, f.Label19.Text, f.Label21.Text})
                             f.NumericUpDown13.Value = 1000
                             Assert.Equal("57,876", f.Label18.Text)
                             f.Button1.PerformClick()
                             Assert.Equal("モード：アタポン", f.Button1.Text)
                             Assert.Equal("0", f.Label18.Text)
                         End Sub)
            Assert.Equal(3, h.Dialogs.Count)
        End Using
    End Sub

End Class
