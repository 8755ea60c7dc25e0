''' <summary>
''' Stakes that split V across 1, 0 and 2 so that every outcome pays the same; a surebet when the
''' sum of 1/k is below 1. Draw odds 0 mean a two-way market.
''' </summary>
Public Class surebet

    Private Sub Prepocitej(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load, NumericVklad.ValueChanged, NumericKurz_1.ValueChanged, NumericKurz_0.ValueChanged, NumericKurz_2.ValueChanged
        Dim k As kurzy1
        Dim vklad As Double = NumericVklad.Value
        k._1 = NumericKurz_1.Value
        k._0 = NumericKurz_0.Value
        k._2 = NumericKurz_2.Value
        _sinSoucetVsech = 1 / k._1 + 1 / k._2
        If k._0 > 0 Then _sinSoucetVsech += 1 / k._0

        LabelSoucet.Text = Format(100 * _sinSoucetVsech, "0.00")
        LabelVklad_1.Text = Format(vklad / k._1 / _sinSoucetVsech, "0.00")
        LabelVklad_2.Text = Format(vklad / k._2 / _sinSoucetVsech, "0.00")
        If k._0 > 0 Then
            LabelVklad_0.Text = Format(vklad / k._0 / _sinSoucetVsech, "0.00")
        Else
            LabelVklad_0.Text = ""
        End If
        LabelVyplata.Text = Format(vklad / _sinSoucetVsech, "0.00")
        LabelZisk.Text = Format(vklad / _sinSoucetVsech - vklad, "0.00")
        LabelZiskProcent.Text = Format(100 * (1 / _sinSoucetVsech - 1), "0.00")

        Dim jak As barva = If(_sinSoucetVsech < 1, barva.zelena, barva.cervena)
        obarvi(LabelSoucet, jak)
        obarvi(LabelZisk, jak)
        obarvi(LabelZiskProcent, jak)
    End Sub
End Class
