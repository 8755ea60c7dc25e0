<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Report
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DSarkarDataSet = New Sázkař.DSarkarDataSet()
        Me.TabulkaTiketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DSarkarDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabulkaTiketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "DSarkarDataSet_TabulkaTiket"
        ReportDataSource2.Value = Me.TabulkaTiketBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Sázkař.Report1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(677, 475)
        Me.ReportViewer1.TabIndex = 0
        '
        'DSarkarDataSet
        '
        Me.DSarkarDataSet.DataSetName = "DSarkarDataSet"
        Me.DSarkarDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabulkaTiketBindingSource
        '
        Me.TabulkaTiketBindingSource.DataMember = "TabulkaTiket"
        Me.TabulkaTiketBindingSource.DataSource = Me.DSarkarDataSet
        '
        'Form_Report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(677, 475)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Form_Report"
        Me.Text = "Form_Report"
        CType(Me.DSarkarDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabulkaTiketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TabulkaTiketBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSarkarDataSet As Sázkař.DSarkarDataSet
End Class
