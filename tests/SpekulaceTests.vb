Public Class SpekulaceTests

    ''' <summary>
    ''' The starting values are the worked example, shown again at Load; lower odds of the opposite then lose.
    ''' </summary>
    <Fact>
    Public Sub NaPoklesExampleWinsAndLowOppositeOddsLose()
        Using c As New SpekulaceNaPokles
            c.CreateControl()
            Assert.Equal({"150,00", "50,00", "1,50"}, {c.LabelVklad2.Text, c.LabelVysledek.Text, c.LabelKurz.Text})
            Assert.Equal(Color.LightGreen, c.LabelVysledek.BackColor)

            c.NumericKurz2.Value = 1.2D
            Assert.Equal({"250,00", "-50,00"}, {c.LabelVklad2.Text, c.LabelVysledek.Text})
            Assert.Equal(Color.LightCoral, c.LabelVysledek.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub NaVzestupExample()
        Using c As New spekulaceNaVzestup
            c.CreateControl()
            Assert.Equal({"60,00", "20,00", "2,25"}, {c.LabelVklad2.Text, c.LabelVysledek.Text, c.LabelKurz.Text})
            Assert.Equal(Color.LightGreen, c.LabelVysledek.BackColor)
        End Using
    End Sub
End Class
