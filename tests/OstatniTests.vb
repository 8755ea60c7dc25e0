Public Class OstatniTests

    <Fact>
    Public Sub PrevodKurzuBelowAndAboveTwo()
        Dim c As New PrevodKurzu
        c.NumericKurz.Value = 1.5D
        Assert.Equal(New String() {"1/2", "-200", "66,67"}, New String() {c.LabelZlomek.Text, c.LabelAmericky.Text, c.LabelSance.Text})
        c.NumericKurz.Value = 3D
        Assert.Equal(New String() {"2/1", "+200", "33,33"}, New String() {c.LabelZlomek.Text, c.LabelAmericky.Text, c.LabelSance.Text})
    End Sub

    <Fact>
    Public Sub Moneyline1NegativePositiveAndNone()
        Dim c As New Moneyline1
        c.NumericMoneyline.Value = -200D
        Assert.Equal(New String() {"1,50", "66,67"}, New String() {c.LabelKurz.Text, c.LabelSance.Text})
        c.NumericMoneyline.Value = 150D
        Assert.Equal(New String() {"2,50", "40,00"}, New String() {c.LabelKurz.Text, c.LabelSance.Text})
        c.NumericMoneyline.Value = 50D
        Assert.Equal(New String() {"", ""}, New String() {c.LabelKurz.Text, c.LabelSance.Text})
    End Sub

    <Fact>
    Public Sub InverzniKurzOpposite()
        Dim c As New inverzniKurz
        c.NumericKurz.Value = 1.25D
        Assert.Equal(New String() {"5,00", "80,00", "20,00"}, New String() {c.LabelOpacnyKurz.Text, c.LabelSance.Text, c.LabelSanceOpacna.Text})
    End Sub
End Class
