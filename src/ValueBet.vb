''' <summary>
''' Compares the odds with your own chance of the outcome: value above 0 means the odds pay more
''' than the chance is worth.
''' </summary>
Public Class ValueBet

    Private Sub Prepocitej(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load, NumericKurz.ValueChanged, NumericSance.ValueChanged, NumericVklad.ValueChanged
        ' Double, so that a chance of 0 while InitializeComponent runs does not throw.
        Dim kurz As Double = NumericKurz.Value
        Dim sance As Double = NumericSance.Value
        Dim hodnota As Double = kurz * sance / 100 - 1

        LabelFerovyKurz.Text = Format(100 / sance, "0.00")
        LabelHodnota.Text = Format(hodnota * 100, "0.00")
        LabelZisk.Text = Format(NumericVklad.Value * hodnota, "0.00")

        Dim jak As barva = If(hodnota > 0, barva.zelena, barva.cervena)
        obarvi(LabelHodnota, jak)
        obarvi(LabelZisk, jak)
    End Sub
End Class
