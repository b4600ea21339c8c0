''' <summary>
''' Exercises Form1's skill-training calculation: CalcAblLvUp is called directly on a bare form,
''' while the other tests set the tab's controls inside a FormHost and read the formatted rate and
''' count labels, which recalculate after each change. Button2 searches for card counts that reach
''' 100 %, Button5 adds counts into running totals and Button4 clears them. The host's collected
''' dialog texts show whether an error appeared.
''' </summary>
Public Class TrainingTests

    <Fact>
    Public Sub CalcAblLvUpRoundsUpTheGainAndTheSameTypeFactor()
        ' No host is used here; CalcAblLvUp is called on a form that is never shown.
        Dim Form As New CGCalc.Form1()
        ' R target at Lv 3 (20), "ルキトレ(限定)" (2.5) at Lv 1: 2.5 × 1 × 100 / 20 = 12.5 → 13,
        ' same type 13 × 1.2 = 15.6 → 16, two cards: 16 × 2 × 100.
        Assert.Equal(3200D, Form.CalcAblLvUp("R", "ルキトレ(限定)", 3, 1, 1, 2))
        ' A rarity pair that is not listed gives nothing.
        Assert.Equal(0D, Form.CalcAblLvUp("N", "SSR", 3, 1, 0, 2))
    End Sub

    <Fact>
    Public Sub TrainerRowsShowTheirRatesAndTheTotal()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             f.MemberTab.SelectedTab = f.SkillTrainingTabPage
                             ' SR target at Lv 1 (10): SSR trainer (8) 80 %, same type 96 %, two cards;
                             ' row 2 keeps its R/ベテトレ (3) at 30 % with one card.
                             f.TrainingRarity.Text = "SR"
                             f.Trainer1Rarity.Text = "SSR"
                             f.Trainer1Type.Checked = True
                             f.Trainer1Num.Value = 2
                             f.Trainer2Num.Value = 1
                             Assert.Equal("96.00％", f.Trainer1Rate.Text)
                             Assert.Equal("192.00％", f.Trainer1TotalRate.Text)
                             Assert.Equal("30.00％", f.Trainer2TotalRate.Text)
                             Assert.Equal("0.00％", f.Trainer3TotalRate.Text)
                             ' The totals sum the rows: 192 + 30 + 0 = 222 %, and the count label
                             ' sums 2 + 1 + 0 = 3 cards.
                             Assert.Equal("222.00％", f.TrainingTotalRate.Text)
                             Assert.Equal("3", f.TrainingTotalNum.Text)

                             ' The target's level (Lv 2 = 15) recalculates every row:
                             ' 800 / 15 → 54, × 1.2 → 65 (130 for two); 300 / 15 = 20.
                             f.TrainingLv.Value = 2
                             Assert.Equal("65.00％", f.Trainer1Rate.Text)
                             Assert.Equal("130.00％", f.Trainer1TotalRate.Text)
                             Assert.Equal("20.00％", f.Trainer2Rate.Text)
                             ' Row 2's count stays 1, so the total falls to 130 + 20 = 150 %.
                             Assert.Equal("150.00％", f.TrainingTotalRate.Text)
                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Button2SetsTheCountsThatReachHundredPercentWithTheLeastOvershoot()
        Using h As New FormHost()
            ' Reads the four counts as Decimal, so they compare with the 10D-style literals below.
            Dim counts = Function(f As CGCalc.Form1) {f.Trainer1Num.Value, f.Trainer2Num.Value, f.Trainer3Num.Value, f.Trainer4Num.Value}
            FormHost.Run(Sub()
                             Dim f = h.Form
                             f.MemberTab.SelectedTab = f.SkillTrainingTabPage
                             ' Start-up: SSR target at Lv 1, row 1 R/ベテトレ at 10 % a card: row 1 alone.
                             f.Button2.PerformClick()
                             ' 10 cards × 10 % is exactly 100 %, with no overshoot, so no other
                             ' row is used.
                             Assert.Equal({10D, 0D, 0D, 0D}, counts(f))
                             Assert.Equal("100.00％", f.TrainingTotalRate.Text)

                             ' Row 1 ルキトレ(限定) gives 1 % (20 cards cannot reach 100 %); with row 2
                             ' SR/マストレ at 30 %, 10 + 3 cards hit exactly 100 %.
                             f.Trainer1Rarity.Text = "ルキトレ(限定)"
                             f.Trainer2Rarity.Text = "SR/マストレ"
                             f.Button2.PerformClick()
                             ' Row 2 alone would need 4 cards for 120 %, an overshoot of 20, so 10
                             ' × 1 + 3 × 30 = 100 wins.
                             Assert.Equal({10D, 3D, 0D, 0D}, counts(f))
                             Assert.Equal("100.00％", f.TrainingTotalRate.Text)
                         End Sub)
            ' Empty here, so the message checked below comes from the second Run alone.
            Assert.Empty(h.Dialogs)

            ' At Lv 9 every row gives 1 % a card, so no 20 cards reach 100 %: a message, all counts 0.
            FormHost.Run(Sub()
                             Dim f = h.Form
                             ' The same form is reused, so row 1 still holds ルキトレ(限定) from the
                             ' first Run.
                             f.TrainingLv.Value = 9
                             f.Trainer2Rarity.Text = "ルキトレ(限定)"
                             f.Trainer3Rarity.Text = "ルキトレ(限定)"
                             f.Trainer4Rarity.Text = "ルキトレ(限定)"
                             f.Button2.PerformClick()
                             ' When no combination is found, every count is reset to zero instead
                             ' of keeping the earlier {10, 3, 0, 0}.
                             Assert.Equal({0D, 0D, 0D, 0D}, counts(f))
                         End Sub)
            ' Exactly one dialog, holding the error text, is recorded for the failed search.
            Assert.Equal({"エラー:100％にできる組み合わせが見つかりませんでした。"}, h.Dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub Button5AddsTheCountsToTheRunningTotalsAndButton4ClearsThem()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             f.MemberTab.SelectedTab = f.SkillTrainingTabPage
                             f.Trainer1Num.Value = 10
                             f.Trainer3Num.Value = 2
                             ' Each click adds the current counts to the totals, so two clicks
                             ' give 10 + 10 = 20 and 2 + 2 = 4.
                             f.Button5.PerformClick()
                             f.Button5.PerformClick()
                             Assert.Equal({"20", "0", "4", "0"}, {f.Trainer1NumTotal.Text, f.Trainer2NumTotal.Text, f.Trainer3NumTotal.Text, f.Trainer4NumTotal.Text})
                             ' Button4 sets all four total labels back to 0.
                             f.Button4.PerformClick()
                             Assert.Equal({"0", "0", "0", "0"}, {f.Trainer1NumTotal.Text, f.Trainer2NumTotal.Text, f.Trainer3NumTotal.Text, f.Trainer4NumTotal.Text})
                         End Sub)
        End Using
    End Sub

End Class
