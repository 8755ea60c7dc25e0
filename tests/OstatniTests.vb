''' <summary>
''' Feeds odds and moneylines to the conversion forms and checks the texts.
''' </summary>
Public Class OstatniTests

    <Fact>
    Public Sub PrevodKurzuBelowAndAboveTwo()
        Dim c As New PrevodKurzu
        c.NumericKurz.Value = 1.5D
        ' 1,5 gives 50 hundredths over 100, reduced by 50 to 1/2; below 2 the American odds are
        ' -100/0,5 = -200.
        Assert.Equal({"1/2", "-200", "66,67"}, {c.LabelZlomek.Text, c.LabelAmericky.Text, c.LabelSance.Text})
        c.NumericKurz.Value = 3D
        Assert.Equal({"2/1", "+200", "33,33"}, {c.LabelZlomek.Text, c.LabelAmericky.Text, c.LabelSance.Text})
    End Sub

    <Fact>
    Public Sub Moneyline1NegativePositiveAndNone()
        Dim c As New Moneyline1
        c.NumericMoneyline.Value = -200D
        Assert.Equal({"1,50", "66,67"}, {c.LabelKurz.Text, c.LabelSance.Text})
        c.NumericMoneyline.Value = 150D
        Assert.Equal({"2,50", "40,00"}, {c.LabelKurz.Text, c.LabelSance.Text})
        ' 50 lies between -100 and +100, so both labels are cleared.
        c.NumericMoneyline.Value = 50D
        Assert.Equal({"", ""}, {c.LabelKurz.Text, c.LabelSance.Text})
    End Sub

    <Fact>
    Public Sub InverzniKurzOpposite()
        Dim c As New inverzniKurz
        c.NumericKurz.Value = 1.25D
        ' 1,25/0,25 = 5 and 100/1,25 = 80.
        Assert.Equal({"5,00", "80,00", "20,00"}, {c.LabelOpacnyKurz.Text, c.LabelSance.Text, c.LabelSanceOpacna.Text})
    End Sub
End Class
