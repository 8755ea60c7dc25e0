''' <summary>
''' Sets the inputs of VypocetKurzu and PrumernyKurz one at a time, each change recalculating the
''' form, and compares the label texts, written with a decimal comma, and colours.
''' </summary>
Public Class LiveTests

    <Fact>
    Public Sub VypocetKurzuExample()
        Using c As New VypocetKurzu
            c.NumericSance_1.Value = 50D
            c.NumericSance_0.Value = 30D
            c.NumericSance_2.Value = 20D
            ' 100/30 = 3,333 shows as 3,33; the sum of exactly 100 colours LabelSoucet green.
            Assert.Equal({"2,00", "3,33", "5,00", "100,00"}, {c.LabelKurz_1.Text, c.LabelKurz_0.Text, c.LabelKurz_2.Text, c.LabelSoucet.Text})
            Assert.Equal(Color.LightGreen, c.LabelSoucet.BackColor)
        End Using
    End Sub

    ''' <summary>
    ''' A chance of 0 has no odds, and 60 + 0 + 30 is not 100.
    ''' </summary>
    <Fact>
    Public Sub VypocetKurzuZeroChanceAndSumNot100()
        Using c As New VypocetKurzu
            c.NumericSance_1.Value = 60D
            c.NumericSance_0.Value = 0D
            c.NumericSance_2.Value = 30D
            ' The zero chance leaves its label empty instead of dividing by 0, and 100/60 gives
            ' 1,67.
            Assert.Equal({"1,67", "", "3,33", "90,00"}, {c.LabelKurz_1.Text, c.LabelKurz_0.Text, c.LabelKurz_2.Text, c.LabelSoucet.Text})
            Assert.Equal(Color.LightCoral, c.LabelSoucet.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub PrumernyKurzExample()
        Using c As New PrumernyKurz
            c.NumericVklad_1.Value = 100D
            c.NumericKurz_1.Value = 2D
            c.NumericVklad_2.Value = 50D
            c.NumericKurz_2.Value = 2.6D
            c.NumericVklad_3.Value = 0D
            c.NumericVklad_4.Value = 0D
            ' (100 × 2 + 50 × 2,6) / 150 = 330 / 150 = 2,20; stakes 3 and 4 are 0, so their odds
            ' add nothing.
            Assert.Equal({"150,00", "2,20", "330,00"}, {c.LabelVklad.Text, c.LabelKurz.Text, c.LabelVyhra.Text})
        End Using
    End Sub

    <Fact>
    Public Sub PrumernyKurzAllStakesZeroEmptiesOutputs()
        Using c As New PrumernyKurz
            c.NumericVklad_1.Value = 0D
            c.NumericVklad_2.Value = 0D
            Assert.Equal({"", "", ""}, {c.LabelVklad.Text, c.LabelKurz.Text, c.LabelVyhra.Text})
        End Using
    End Sub
End Class
