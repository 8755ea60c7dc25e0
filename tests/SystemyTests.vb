''' <summary>
''' Checks surebet and ValueBet, in two-way and three-way markets, with and without profit.
''' </summary>
Public Class SystemyTests

    <Fact>
    Public Sub SurebetTwoWayExample()
        Dim c As New surebet
        c.NumericVklad.Value = 1000D
        c.NumericKurz_1.Value = 2.1D
        c.NumericKurz_0.Value = 0D
        c.NumericKurz_2.Value = 2.05D
        ' 1/2,1 + 1/2,05 = 0,96399, so 96,40 %; the draw odds 0 leave the draw out and its stake
        ' empty.
        Assert.Equal("96,40", c.LabelSoucet.Text)
        Assert.Equal({"493,98", "", "506,02"}, {c.LabelVklad_1.Text, c.LabelVklad_0.Text, c.LabelVklad_2.Text})
        Assert.Equal("1037,35", c.LabelVyplata.Text)
        Assert.Equal({"37,35", "3,73"}, {c.LabelZisk.Text, c.LabelZiskProcent.Text})
        Assert.Equal(Color.LightGreen, c.LabelZisk.BackColor)
    End Sub

    <Fact>
    Public Sub SurebetThreeWayWithoutSurebetIsRed()
        Dim c As New surebet
        c.NumericVklad.Value = 100D
        c.NumericKurz_1.Value = 2D
        c.NumericKurz_0.Value = 3.4D
        c.NumericKurz_2.Value = 3.8D
        Assert.Equal("105,73", c.LabelSoucet.Text)
        Assert.Equal({"47,29", "27,82", "24,89"}, {c.LabelVklad_1.Text, c.LabelVklad_0.Text, c.LabelVklad_2.Text})
        ' 1/2 + 1/3,4 + 1/3,8 = 1,05728, so 100 pays back 94,58 whichever outcome comes: 5,42
        ' less, which with a stake of 100 is also the percent.
        Assert.Equal({"-5,42", "-5,42"}, {c.LabelZisk.Text, c.LabelZiskProcent.Text})
        Assert.Equal(Color.LightCoral, c.LabelZisk.BackColor)
    End Sub

    <Fact>
    Public Sub ValueBetExample()
        Dim c As New ValueBet
        c.NumericKurz.Value = 2.2D
        c.NumericSance.Value = 50D
        c.NumericVklad.Value = 100D
        Assert.Equal({"2,00", "10,00", "10,00"}, {c.LabelFerovyKurz.Text, c.LabelHodnota.Text, c.LabelZisk.Text})
        Assert.Equal(Color.LightGreen, c.LabelHodnota.BackColor)
    End Sub

    <Fact>
    Public Sub ValueBetWithoutValueIsRed()
        Dim c As New ValueBet
        c.NumericKurz.Value = 1.8D
        ' Only the odds change; the texts match a chance of 50 and a stake of 100: 1,8 × 0,5 − 1 =
        ' −0,1.
        Assert.Equal({"2,00", "-10,00", "-10,00"}, {c.LabelFerovyKurz.Text, c.LabelHodnota.Text, c.LabelZisk.Text})
        Assert.Equal(Color.LightCoral, c.LabelHodnota.BackColor)
    End Sub
End Class
