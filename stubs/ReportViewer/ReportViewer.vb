' Stand-in for Microsoft.Reporting.WinForms (the ReportViewer control), which NuGet does not serve here.
' No renderer is rebuilt: RefreshReport reads the embedded report and shows the rows of the matching
' data source in a grid, one column for each field that the report's data set names.
Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Private ReadOnly mrizka As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AutoGenerateColumns = False, .AllowUserToAddRows = False}

        Public Sub New()
            Controls.Add(mrizka)
        End Sub

        ''' <summary>
        ''' Looks the report up in the loaded assemblies; a report that none of them embeds is an error.
        ''' </summary>
        Public Sub RefreshReport()
            Dim nazev As String = LocalReport.ReportEmbeddedResource
            Dim zdroj = AppDomain.CurrentDomain.GetAssemblies().Where(Function(a) Not a.IsDynamic AndAlso a.GetManifestResourceNames().Contains(nazev)).FirstOrDefault()
            If zdroj Is Nothing Then Throw New InvalidOperationException("The report '" & nazev & "' is not embedded in any loaded assembly.")
            Dim report As XDocument
            Using proud = zdroj.GetManifestResourceStream(nazev)
                report = XDocument.Load(proud)
            End Using

            mrizka.Columns.Clear()
            For Each dataSet In report.Descendants().Where(Function(x) x.Name.LocalName = "DataSet")
                Dim data = LocalReport.DataSources.FirstOrDefault(Function(d) d.Name = CStr(dataSet.Attribute("Name")))
                If data Is Nothing Then Continue For
                For Each pole In dataSet.Descendants().Where(Function(x) x.Name.LocalName = "DataField")
                    mrizka.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = pole.Value, .HeaderText = pole.Value, .Name = pole.Value})
                Next
                mrizka.DataSource = data.Value
                Exit For
            Next
        End Sub
    End Class
End Namespace
