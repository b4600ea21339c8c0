Public Class TrainingTests

    <Fact>
    Public Sub CalcAblLvUpRoundsUpTheGainAndTheSameTypeFactor()
        Dim Form As New CGCalc.Form1()
        ' R target at Lv 3 (20), "ルキトレ(限定)" (2.5) at Lv 1: 2.5 × 1 × 100 / 20 = 12.5 → 13,
        ' same type 13 × 1.2 = 15.6 → 16, two cards: 16 × 2 × 100.
        Assert.Equal(3200D, Form.CalcAblLvUp("R", "ルキトレ(限定)", 3, 1, 1, 2))
        ' A rarity pair that is not listed gives nothing.
        Assert.Equal(0D, Form.CalcAblLvUp("N", "SSR", 3, 1, 0, 2))
    End Sub

End Class
