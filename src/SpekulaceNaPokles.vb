''' <summary>
''' Covers a bet whose odds fell by backing the opposite outcome, so that either outcome pays the same.
''' </summary>
Public Class SpekulaceNaPokles

    Private Sub Prepocitej(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load, NumericVklad.ValueChanged, NumericKurz1.ValueChanged, NumericKurz2.ValueChanged
        Spocitej(NumericVklad.Value, NumericKurz1.Value, NumericKurz2.Value, LabelVklad2, LabelVysledek, LabelKurz)
    End Sub

    ''' <summary>
    ''' Stake v at odds k1, the other side at k2 (spekulaceNaVzestup uses this too): the other side's stake
    ''' v*k1/k2, the result either way v*k1 - v - v2 (green above 0, red below) and the least k2 with no loss.
    ''' </summary>
    Friend Shared Sub Spocitej(ByVal v As Decimal, ByVal k1 As Decimal, ByVal k2 As Decimal, ByVal vklad2 As Label, ByVal vysledek As Label, ByVal kurzBezZtraty As Label)
        ' InitializeComponent raises ValueChanged before all the odds are set.
        If k1 = 0 OrElse k2 = 0 Then Return
        Dim v2 As Decimal = v * k1 / k2
        Dim zisk As Decimal = Math.Round(v * k1 - v - v2, 2, MidpointRounding.AwayFromZero)

        vklad2.Text = Format(v2, "0.00")
        vysledek.Text = Format(zisk, "0.00")
        If zisk > 0 Then
            obarvi(vysledek, barva.zelena)
        ElseIf zisk < 0 Then
            obarvi(vysledek, barva.cervena)
        Else
            obarvi(vysledek, barva.zadna)
        End If
        kurzBezZtraty.Text = Format(k1 / (k1 - 1), "0.00")
    End Sub
End Class
