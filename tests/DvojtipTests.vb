''' <summary>
''' Sets a stake and three odds on a new Dvojtip, each setter recalculating the labels, and checks
''' each double chance's odds and stake split.
''' </summary>
Public Class DvojtipTests

    <Fact>
    Public Sub ExampleGivesDoubleChanceOddsAndStakes()
        Using c As New Dvojtip
            c.NumericVklad.Value = 100D
            c.NumericKurz_1.Value = 2D
            c.NumericKurz_0.Value = 3.4D
            c.NumericKurz_2.Value = 3.8D

            ' Here 62,96 at 2 and 37,04 at 3,4 both return about 125,93.
            Assert.Equal({"1,26", "62,96", "37,04"}, {c.LabelDvojtip_10.Text, c.LabelDvojtip10_1.Text, c.LabelDvojtip10_0.Text})
            Assert.Equal({"1,31", "65,52", "34,48"}, {c.LabelDvojtip_12.Text, c.LabelDvojtip12_1.Text, c.LabelDvojtip12_2.Text})
            Assert.Equal({"1,79", "52,78", "47,22"}, {c.LabelDvojtip_20.Text, c.LabelDvojtip20_0.Text, c.LabelDvojtip20_2.Text})
        End Using
    End Sub
End Class
