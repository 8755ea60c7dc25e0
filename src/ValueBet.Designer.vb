<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ValueBet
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
        Me.NumericKurz = New NumericUpDown
        Me.Label3 = New Label
        Me.NumericSance = New NumericUpDown
        Me.Label4 = New Label
        Me.NumericVklad = New NumericUpDown
        Me.GroupBox2 = New GroupBox
        Me.Label5 = New Label
        Me.LabelFerovyKurz = New Label
        Me.Label6 = New Label
        Me.LabelHodnota = New Label
        Me.Label7 = New Label
        Me.LabelZisk = New Label
        Me.Label1.BorderStyle = BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Image = My.Resources.Resources.pozadi1
        Me.Label1.Location = New Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New Size(242, 26)
        Me.Label1.Text = "ValueBet"
        Me.Label1.TextAlign = ContentAlignment.MiddleCenter
        Me.GroupBox1.Controls.AddRange(New Control() {Me.Label2, Me.NumericKurz, Me.Label3, Me.NumericSance, Me.Label4, Me.NumericVklad})
        Me.GroupBox1.Location = New Point(3, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New Size(236, 95)
        Me.GroupBox1.Text = "Zadání"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(6, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Kurz"
        Me.NumericKurz.DecimalPlaces = 2
        Me.NumericKurz.Increment = 0.02D
        Me.NumericKurz.Location = New Point(120, 17)
        Me.NumericKurz.Maximum = 1000D
        Me.NumericKurz.Minimum = 1.01D
        Me.NumericKurz.Name = "NumericKurz"
        Me.NumericKurz.Size = New Size(100, 20)
        Me.NumericKurz.TabIndex = 0
        Me.NumericKurz.Value = 2.2D
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(6, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Vaše šance %"
        Me.NumericSance.DecimalPlaces = 2
        Me.NumericSance.Location = New Point(120, 42)
        Me.NumericSance.Minimum = 0.01D
        Me.NumericSance.Name = "NumericSance"
        Me.NumericSance.Size = New Size(100, 20)
        Me.NumericSance.TabIndex = 1
        Me.NumericSance.Value = 50D
        Me.Label4.AutoSize = True
        Me.Label4.Location = New Point(6, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Vklad"
        Me.NumericVklad.DecimalPlaces = 2
        Me.NumericVklad.Location = New Point(120, 67)
        Me.NumericVklad.Maximum = 999999D
        Me.NumericVklad.Minimum = 0.01D
        Me.NumericVklad.Name = "NumericVklad"
        Me.NumericVklad.Size = New Size(100, 20)
        Me.NumericVklad.TabIndex = 2
        Me.NumericVklad.ThousandsSeparator = True
        Me.NumericVklad.Value = 100D
        Me.GroupBox2.Controls.AddRange(New Control() {Me.Label5, Me.LabelFerovyKurz, Me.Label6, Me.LabelHodnota, Me.Label7, Me.LabelZisk})
        Me.GroupBox2.Location = New Point(3, 129)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New Size(236, 95)
        Me.GroupBox2.Text = "Výsledek"
        Me.Label5.AutoSize = True
        Me.Label5.Location = New Point(6, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Férový kurz"
        Me.LabelFerovyKurz.BorderStyle = BorderStyle.FixedSingle
        Me.LabelFerovyKurz.Location = New Point(120, 17)
        Me.LabelFerovyKurz.Name = "LabelFerovyKurz"
        Me.LabelFerovyKurz.Size = New Size(100, 20)
        Me.LabelFerovyKurz.TextAlign = ContentAlignment.MiddleCenter
        Me.Label6.AutoSize = True
        Me.Label6.Location = New Point(6, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Hodnota %"
        Me.LabelHodnota.BorderStyle = BorderStyle.FixedSingle
        Me.LabelHodnota.Location = New Point(120, 42)
        Me.LabelHodnota.Name = "LabelHodnota"
        Me.LabelHodnota.Size = New Size(100, 20)
        Me.LabelHodnota.TextAlign = ContentAlignment.MiddleCenter
        Me.Label7.AutoSize = True
        Me.Label7.Location = New Point(6, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Očekávaný zisk"
        Me.LabelZisk.BorderStyle = BorderStyle.FixedSingle
        Me.LabelZisk.Location = New Point(120, 67)
        Me.LabelZisk.Name = "LabelZisk"
        Me.LabelZisk.Size = New Size(100, 20)
        Me.LabelZisk.TextAlign = ContentAlignment.MiddleCenter
        Me.BackColor = SystemColors.ButtonHighlight
        Me.BorderStyle = BorderStyle.Fixed3D
        Me.Controls.AddRange(New Control() {Me.GroupBox2, Me.GroupBox1, Me.Label1})
        Me.Name = "ValueBet"
        Me.Size = New Size(246, 232)

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents NumericKurz As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents NumericSance As NumericUpDown
    Friend WithEvents Label4 As Label
    Friend WithEvents NumericVklad As NumericUpDown
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label5 As Label
    Friend WithEvents LabelFerovyKurz As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents LabelHodnota As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents LabelZisk As Label
End Class
