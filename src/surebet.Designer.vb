<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class surebet
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label
        Me.GroupBox1 = New GroupBox
        Me.Label2 = New Label
        Me.NumericVklad = New NumericUpDown
        Me.Label3 = New Label
        Me.NumericKurz_1 = New NumericUpDown
        Me.NumericKurz_0 = New NumericUpDown
        Me.NumericKurz_2 = New NumericUpDown
        Me.GroupBox2 = New GroupBox
        Me.Label4 = New Label
        Me.LabelSoucet = New Label
        Me.Label5 = New Label
        Me.LabelVklad_1 = New Label
        Me.LabelVklad_0 = New Label
        Me.LabelVklad_2 = New Label
        Me.Label6 = New Label
        Me.LabelVyplata = New Label
        Me.Label7 = New Label
        Me.LabelZisk = New Label
        Me.LabelZiskProcent = New Label
        Me.Label1.BorderStyle = BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Image = My.Resources.Resources.pozadi1
        Me.Label1.Location = New Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New Size(242, 26)
        Me.Label1.Text = "SureBet"
        Me.Label1.TextAlign = ContentAlignment.MiddleCenter
        Me.GroupBox1.Controls.AddRange(New Control() {Me.Label2, Me.NumericVklad, Me.Label3, Me.NumericKurz_1, Me.NumericKurz_0, Me.NumericKurz_2})
        Me.GroupBox1.Location = New Point(3, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New Size(236, 70)
        Me.GroupBox1.Text = "Zadání"
        Me.Label2.Location = New Point(6, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Vklad"
        Me.NumericVklad.DecimalPlaces = 2
        Me.NumericVklad.Location = New Point(66, 17)
        Me.NumericVklad.Maximum = 999999D
        Me.NumericVklad.Minimum = 0.01D
        Me.NumericVklad.Name = "NumericVklad"
        Me.NumericVklad.Size = New Size(80, 20)
        Me.NumericVklad.TabIndex = 0
        Me.NumericVklad.ThousandsSeparator = True
        Me.NumericVklad.Value = 1000D
        Me.Label3.Location = New Point(6, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Kurz 1 0 2"
        Me.NumericKurz_1.DecimalPlaces = 2
        Me.NumericKurz_1.Increment = 0.02D
        Me.NumericKurz_1.Location = New Point(66, 42)
        Me.NumericKurz_1.Maximum = 1000D
        Me.NumericKurz_1.Minimum = 1.01D
        Me.NumericKurz_1.Name = "NumericKurz_1"
        Me.NumericKurz_1.Size = New Size(52, 20)
        Me.NumericKurz_1.TabIndex = 1
        Me.NumericKurz_1.Value = 2.1D
        Me.NumericKurz_0.DecimalPlaces = 2
        Me.NumericKurz_0.Increment = 0.02D
        Me.NumericKurz_0.Location = New Point(122, 42)
        Me.NumericKurz_0.Maximum = 1000D
        Me.NumericKurz_0.Name = "NumericKurz_0"
        Me.NumericKurz_0.Size = New Size(52, 20)
        Me.NumericKurz_0.TabIndex = 2
        Me.NumericKurz_2.DecimalPlaces = 2
        Me.NumericKurz_2.Increment = 0.02D
        Me.NumericKurz_2.Location = New Point(178, 42)
        Me.NumericKurz_2.Maximum = 1000D
        Me.NumericKurz_2.Minimum = 1.01D
        Me.NumericKurz_2.Name = "NumericKurz_2"
        Me.NumericKurz_2.Size = New Size(52, 20)
        Me.NumericKurz_2.TabIndex = 3
        Me.NumericKurz_2.Value = 2.05D
        Me.GroupBox2.Controls.AddRange(New Control() {Me.Label4, Me.LabelSoucet, Me.Label5, Me.LabelVklad_1, Me.LabelVklad_0, Me.LabelVklad_2, Me.Label6, Me.LabelVyplata, Me.Label7, Me.LabelZisk, Me.LabelZiskProcent})
        Me.GroupBox2.Location = New Point(3, 104)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New Size(236, 120)
        Me.GroupBox2.Text = "Výsledek"
        Me.Label4.Location = New Point(6, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Součet %"
        Me.LabelSoucet.BorderStyle = BorderStyle.FixedSingle
        Me.LabelSoucet.Location = New Point(66, 17)
        Me.LabelSoucet.Name = "LabelSoucet"
        Me.LabelSoucet.Size = New Size(80, 20)
        Me.LabelSoucet.TextAlign = ContentAlignment.MiddleCenter
        Me.Label5.Location = New Point(6, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Vklady"
        Me.LabelVklad_1.BorderStyle = BorderStyle.FixedSingle
        Me.LabelVklad_1.Location = New Point(66, 42)
        Me.LabelVklad_1.Name = "LabelVklad_1"
        Me.LabelVklad_1.Size = New Size(52, 20)
        Me.LabelVklad_1.TextAlign = ContentAlignment.MiddleCenter
        Me.LabelVklad_0.BorderStyle = BorderStyle.FixedSingle
        Me.LabelVklad_0.Location = New Point(122, 42)
        Me.LabelVklad_0.Name = "LabelVklad_0"
        Me.LabelVklad_0.Size = New Size(52, 20)
        Me.LabelVklad_0.TextAlign = ContentAlignment.MiddleCenter
        Me.LabelVklad_2.BorderStyle = BorderStyle.FixedSingle
        Me.LabelVklad_2.Location = New Point(178, 42)
        Me.LabelVklad_2.Name = "LabelVklad_2"
        Me.LabelVklad_2.Size = New Size(52, 20)
        Me.LabelVklad_2.TextAlign = ContentAlignment.MiddleCenter
        Me.Label6.Location = New Point(6, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Výplata"
        Me.LabelVyplata.BorderStyle = BorderStyle.FixedSingle
        Me.LabelVyplata.Location = New Point(66, 67)
        Me.LabelVyplata.Name = "LabelVyplata"
        Me.LabelVyplata.Size = New Size(80, 20)
        Me.LabelVyplata.TextAlign = ContentAlignment.MiddleCenter
        Me.Label7.Location = New Point(6, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Zisk, %"
        Me.LabelZisk.BorderStyle = BorderStyle.FixedSingle
        Me.LabelZisk.Location = New Point(66, 92)
        Me.LabelZisk.Name = "LabelZisk"
        Me.LabelZisk.Size = New Size(80, 20)
        Me.LabelZisk.TextAlign = ContentAlignment.MiddleCenter
        Me.LabelZiskProcent.BorderStyle = BorderStyle.FixedSingle
        Me.LabelZiskProcent.Location = New Point(150, 92)
        Me.LabelZiskProcent.Name = "LabelZiskProcent"
        Me.LabelZiskProcent.Size = New Size(80, 20)
        Me.LabelZiskProcent.TextAlign = ContentAlignment.MiddleCenter
        Me.BackColor = SystemColors.ButtonHighlight
        Me.BorderStyle = BorderStyle.Fixed3D
        Me.Controls.AddRange(New Control() {Me.GroupBox2, Me.GroupBox1, Me.Label1})
        Me.Name = "surebet"
        Me.Size = New Size(246, 232)

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents NumericVklad As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents NumericKurz_1 As NumericUpDown
    Friend WithEvents NumericKurz_0 As NumericUpDown
    Friend WithEvents NumericKurz_2 As NumericUpDown
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents LabelSoucet As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents LabelVklad_1 As Label
    Friend WithEvents LabelVklad_0 As Label
    Friend WithEvents LabelVklad_2 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents LabelVyplata As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents LabelZisk As Label
    Friend WithEvents LabelZiskProcent As Label
End Class
