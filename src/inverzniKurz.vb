''' <summary>
''' Fair odds of the opposite outcome in a two-way market and the chances of both.
''' </summary>
Public Class inverzniKurz

    Private Sub Prepocitej(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load, NumericKurz.ValueChanged
        Dim k As Decimal = NumericKurz.Value
        LabelOpacnyKurz.Text = Format(k / (k - 1), "0.00")
        LabelSance.Text = Format(100 / k, "0.00")
        LabelSanceOpacna.Text = Format(100 - 100 / k, "0.00")
    End Sub
End Class
