Public Class Form_Report

    Private Sub Form_Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Swap in the in-memory tickets before RefreshReport renders the report.
        TabulkaTiketBindingSource.DataSource = dataTiketu
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
