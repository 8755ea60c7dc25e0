<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VypocetKurzu
    Inherits UserControl

    'UserControl overrides dispose to clean up the component list.
    <DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label
        Me.GroupBox1 = New GroupBox
        Me.Label2 = New Label
        Me.Label3 = New Label
        Me.Label4 = New Label
        Me.NumericSance_1 = New NumericUpDown
        Me.NumericSance_0 = New NumericUpDown
        Me.NumericSance_2 = New NumericUpDown
        Me.GroupBox2 = New GroupBox
        Me.Label5 = New Label
        Me.Label6 = New Label
        Me.Label7 = New Label
        Me.Label8 = New Label
        Me.LabelKurz_1 = New Label
        Me.LabelKurz_0 = New Label
        Me.LabelKurz_2 = New Label
        Me.LabelSoucet = New Label
        Me.SuspendLayout()

        Me.Label1.BorderStyle = BorderStyle.FixedSingle
        Me.Label1.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Bold)
        Me.Label1.Image = My.Resources.Resources.pozadi1
        Me.Label1.Location = New Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New Size(246, 26)
        Me.Label1.Text = "Výpočet kurzů"
        Me.Label1.TextAlign = ContentAlignment.MiddleCenter

        Me.GroupBox1.Controls.AddRange(New Control() {Me.Label2, Me.Label3, Me.Label4, Me.NumericSance_1, Me.NumericSance_0, Me.NumericSance_2})
        Me.GroupBox1.Location = New Point(3, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New Size(240, 64)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "Odhad šancí (%)"

        Me.Label2.Location = New Point(10, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New Size(70, 15)
        Me.Label2.Text = "Šance 1"
        Me.Label3.Location = New Point(85, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New Size(70, 15)
        Me.Label3.Text = "Šance 0"
        Me.Label4.Location = New Point(160, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New Size(70, 15)
        Me.Label4.Text = "Šance 2"

        'chances 0-100 % (the default limits)
        Me.NumericSance_1.DecimalPlaces = 2
        Me.NumericSance_1.Location = New Point(10, 34)
        Me.NumericSance_1.Name = "NumericSance_1"
        Me.NumericSance_1.Size = New Size(70, 20)
        Me.NumericSance_1.TabIndex = 0
        Me.NumericSance_1.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericSance_0.DecimalPlaces = 2
        Me.NumericSance_0.Location = New Point(85, 34)
        Me.NumericSance_0.Name = "NumericSance_0"
        Me.NumericSance_0.Size = New Size(70, 20)
        Me.NumericSance_0.TabIndex = 1
        Me.NumericSance_0.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericSance_2.DecimalPlaces = 2
        Me.NumericSance_2.Location = New Point(160, 34)
        Me.NumericSance_2.Name = "NumericSance_2"
        Me.NumericSance_2.Size = New Size(70, 20)
        Me.NumericSance_2.TabIndex = 2
        Me.NumericSance_2.Value = New Decimal(New Integer() {20, 0, 0, 0})

        Me.GroupBox2.Controls.AddRange(New Control() {Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.LabelKurz_1, Me.LabelKurz_0, Me.LabelKurz_2, Me.LabelSoucet})
        Me.GroupBox2.Location = New Point(3, 98)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New Size(240, 94)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.Text = "Férové kurzy"

        Me.Label5.Location = New Point(10, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New Size(70, 15)
        Me.Label5.Text = "Kurz 1"
        Me.Label6.Location = New Point(85, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New Size(70, 15)
        Me.Label6.Text = "Kurz 0"
        Me.Label7.Location = New Point(160, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New Size(70, 15)
        Me.Label7.Text = "Kurz 2"
        Me.Label8.Location = New Point(10, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New Size(145, 15)
        Me.Label8.Text = "Součet šancí (%)"

        Me.LabelKurz_1.BorderStyle = BorderStyle.FixedSingle
        Me.LabelKurz_1.Location = New Point(10, 34)
        Me.LabelKurz_1.Name = "LabelKurz_1"
        Me.LabelKurz_1.Size = New Size(70, 21)
        Me.LabelKurz_1.TextAlign = ContentAlignment.MiddleCenter
        Me.LabelKurz_0.BorderStyle = BorderStyle.FixedSingle
        Me.LabelKurz_0.Location = New Point(85, 34)
        Me.LabelKurz_0.Name = "LabelKurz_0"
        Me.LabelKurz_0.Size = New Size(70, 21)
        Me.LabelKurz_0.TextAlign = ContentAlignment.MiddleCenter
        Me.LabelKurz_2.BorderStyle = BorderStyle.FixedSingle
        Me.LabelKurz_2.Location = New Point(160, 34)
        Me.LabelKurz_2.Name = "LabelKurz_2"
        Me.LabelKurz_2.Size = New Size(70, 21)
        Me.LabelKurz_2.TextAlign = ContentAlignment.MiddleCenter
        Me.LabelSoucet.BorderStyle = BorderStyle.FixedSingle
        Me.LabelSoucet.Location = New Point(160, 62)
        Me.LabelSoucet.Name = "LabelSoucet"
        Me.LabelSoucet.Size = New Size(70, 21)
        Me.LabelSoucet.TextAlign = ContentAlignment.MiddleCenter

        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.BackColor = SystemColors.ButtonHighlight
        Me.BorderStyle = BorderStyle.Fixed3D
        Me.Controls.AddRange(New Control() {Me.Label1, Me.GroupBox1, Me.GroupBox2})
        Me.Name = "VypocetKurzu"
        Me.Size = New Size(250, 200)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents NumericSance_1 As NumericUpDown
    Friend WithEvents NumericSance_0 As NumericUpDown
    Friend WithEvents NumericSance_2 As NumericUpDown
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents LabelKurz_1 As Label
    Friend WithEvents LabelKurz_0 As Label
    Friend WithEvents LabelKurz_2 As Label
    Friend WithEvents LabelSoucet As Label

End Class
