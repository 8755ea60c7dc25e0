''' <summary>
''' Backs the opposite outcome now and the original one once its odds have risen; the arithmetic is
''' SpekulaceNaPokles.Spocitej.
''' </summary>
Public Class spekulaceNaVzestup

    Private Sub Prepocitej(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load, NumericVklad.ValueChanged, NumericKurzB.ValueChanged, NumericKurzA.ValueChanged
        SpekulaceNaPokles.Spocitej(NumericVklad.Value, NumericKurzB.Value, NumericKurzA.Value, LabelVklad2, LabelVysledek, LabelKurz)
    End Sub
End Class
