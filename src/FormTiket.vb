Public Class FormTiket

    Private Sub FormTiket_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The module's one ticket control, so the tickets stay loaded between openings.
        controlZobraz1.Dock = DockStyle.Fill
        Controls.Add(controlZobraz1)
    End Sub
End Class
