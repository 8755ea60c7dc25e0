''' <summary>
''' Several live bets on one outcome: total stake, average odds sum(V*k)/sum(V) and possible win sum(V*k).
''' </summary>
Public Class PrumernyKurz

    Private Sub Prepocitej(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load, _
            NumericVklad_1.ValueChanged, NumericVklad_2.ValueChanged, NumericVklad_3.ValueChanged, NumericVklad_4.ValueChanged, _
            NumericKurz_1.ValueChanged, NumericKurz_2.ValueChanged, NumericKurz_3.ValueChanged, NumericKurz_4.ValueChanged
        Dim vklady() As NumericUpDown = {NumericVklad_1, NumericVklad_2, NumericVklad_3, NumericVklad_4}
        Dim kurzy() As NumericUpDown = {NumericKurz_1, NumericKurz_2, NumericKurz_3, NumericKurz_4}
        Dim vklad As Decimal = 0
        Dim vyhra As Decimal = 0
        ' A row with stake 0 adds nothing to either sum.
        For i As Integer = 0 To 3
            vklad += vklady(i).Value
            vyhra += vklady(i).Value * kurzy(i).Value
        Next

        If vklad = 0 Then
            LabelVklad.Text = ""
            LabelKurz.Text = ""
            LabelVyhra.Text = ""
        Else
            LabelVklad.Text = Format(vklad, "0.00")
            LabelKurz.Text = Format(vyhra / vklad, "0.00")
            LabelVyhra.Text = Format(vyhra, "0.00")
        End If
    End Sub
End Class
