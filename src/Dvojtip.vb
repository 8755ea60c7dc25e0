''' <summary>
''' Shows the combined odds of the three double-chance pairs 1-0, 1-2 and 0-2, built from the three
''' single-outcome odds, and how to split one stake across each pair. Loading the form and any
''' change to the stake or to an odds field both run Prepocitej, which rewrites all nine labels from
''' the current values.
''' </summary>
Public Class Dvojtip

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Dvojtip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the labels once at startup so they show values before the user edits anything.
        Prepocitej(sender, e)
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Odds of each double chance, and the stake split so that either outcome of the pair pays the same.
    ''' </summary>
    Private Sub Prepocitej(ByVal sender As Object, ByVal e As EventArgs) Handles NumericVklad.ValueChanged, NumericKurz_1.ValueChanged, NumericKurz_0.ValueChanged, NumericKurz_2.ValueChanged
        Dim v As Decimal = NumericVklad.Value
        Dim k1 As Decimal = NumericKurz_1.Value
        Dim k0 As Decimal = NumericKurz_0.Value
        Dim k2 As Decimal = NumericKurz_2.Value
        ' InitializeComponent raises ValueChanged before all the odds are set.
        If k1 = 0 OrElse k0 = 0 OrElse k2 = 0 Then Exit Sub

        ' Adding the reciprocals combines two outcomes into one bet, so k1=2 and k0=4 give
        ' 1/(0.5+0.25)=1.33.
        LabelDvojtip_10.Text = Format(1 / (1 / k1 + 1 / k0), "0.00")
        LabelDvojtip_12.Text = Format(1 / (1 / k1 + 1 / k2), "0.00")
        LabelDvojtip_20.Text = Format(1 / (1 / k0 + 1 / k2), "0.00")

        ' Each side's share is proportional to the other side's odds. With v=100, k1=2 and k0=4,
        ' 66.67 goes on 1 and 33.33 on 0, and both pay 133.33, which equals v times the combined
        ' odds.
        LabelDvojtip10_1.Text = Format(v * k0 / (k1 + k0), "0.00")
        LabelDvojtip10_0.Text = Format(v * k1 / (k1 + k0), "0.00")
        LabelDvojtip12_1.Text = Format(v * k2 / (k1 + k2), "0.00")
        LabelDvojtip12_2.Text = Format(v * k1 / (k1 + k2), "0.00")
        LabelDvojtip20_0.Text = Format(v * k2 / (k0 + k2), "0.00")
        LabelDvojtip20_2.Text = Format(v * k0 / (k0 + k2), "0.00")
    End Sub
End Class
