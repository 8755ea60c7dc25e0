Public Class Form_Report

    Private Sub Form_Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Swap in the in-memory tickets before RefreshReport renders the report.
        ' A view of its own, without the empty ticket that the ticket record keeps to type into.
        TabulkaTiketBindingSource.DataSource = New DataView(dataTiketu)
        TabulkaTiketBindingSource.Filter = "ISNULL([Událost], '') <> '' OR ISNULL([Vklad], 0) <> 0"
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
