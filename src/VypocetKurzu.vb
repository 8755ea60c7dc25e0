''' <summary>
''' Fair odds 100/p from your own chances of 1, 0 and 2; the chances should add up to 100 %.
''' </summary>
Public Class VypocetKurzu

    Private Sub Prepocitej(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load, NumericSance_1.ValueChanged, NumericSance_0.ValueChanged, NumericSance_2.ValueChanged
        ukazKurz(LabelKurz_1, NumericSance_1.Value)
        ukazKurz(LabelKurz_0, NumericSance_0.Value)
        ukazKurz(LabelKurz_2, NumericSance_2.Value)

        Dim soucet As Decimal = NumericSance_1.Value + NumericSance_0.Value + NumericSance_2.Value
        LabelSoucet.Text = Format(soucet, "0.00")
        obarvi(LabelSoucet, If(soucet = 100, barva.zelena, barva.cervena))
    End Sub

    ''' <summary>
    ''' A chance of 0 has no odds: the label stays empty.
    ''' </summary>
    Private Sub ukazKurz(ByVal vysledek As Label, ByVal sance As Decimal)
        vysledek.Text = If(sance = 0, "", Format(100 / sance, "0.00"))
    End Sub
End Class
