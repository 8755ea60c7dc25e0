''' <summary>
''' Decimal odds shown as a British fraction, American odds and the chance.
''' </summary>
Public Class PrevodKurzu

    Private Sub Prepocitej(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load, NumericKurz.ValueChanged
        Dim k As Decimal = NumericKurz.Value
        ' k - 1 in whole hundredths, reduced by the greatest common divisor
        Dim citatel As Integer = CInt(Math.Round((k - 1) * 100))
        Dim jmenovatel As Integer = 100
        Dim a As Integer = citatel, b As Integer = jmenovatel
        Do While b <> 0
            Dim t As Integer = a Mod b
            a = b
            b = t
        Loop
        LabelZlomek.Text = citatel \ a & "/" & jmenovatel \ a
        If k >= 2 Then
            LabelAmericky.Text = "+" & citatel
        Else
            LabelAmericky.Text = "-" & Math.Round(100 / (k - 1), MidpointRounding.AwayFromZero)
        End If
        LabelSance.Text = Format(100 / k, "0.00")
    End Sub
End Class
