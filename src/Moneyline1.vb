''' <summary>
''' American (moneyline) odds to decimal odds and the chance; no moneyline exists between -100 and +100.
''' </summary>
Public Class Moneyline1

    Private Sub Prepocitej(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load, NumericMoneyline.ValueChanged
        Dim m As Decimal = NumericMoneyline.Value
        If m > -100 AndAlso m < 100 Then
            LabelKurz.Text = ""
            LabelSance.Text = ""
            Exit Sub
        End If
        Dim kurz As Decimal = If(m >= 100, 1 + m / 100, 1 + 100 / -m)
        LabelKurz.Text = Format(kurz, "0.00")
        LabelSance.Text = Format(100 / kurz, "0.00")
    End Sub
End Class
