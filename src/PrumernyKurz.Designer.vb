<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrumernyKurz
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
        Me.NumericVklad_1 = New NumericUpDown
        Me.NumericVklad_2 = New NumericUpDown
        Me.NumericVklad_3 = New NumericUpDown
        Me.NumericVklad_4 = New NumericUpDown
        Me.NumericKurz_1 = New NumericUpDown
        Me.NumericKurz_2 = New NumericUpDown
        Me.NumericKurz_3 = New NumericUpDown
        Me.NumericKurz_4 = New NumericUpDown
        Me.GroupBox2 = New GroupBox
        Me.Label4 = New Label
        Me.Label5 = New Label
        Me.Label6 = New Label
        Me.LabelVklad = New Label
        Me.LabelKurz = New Label
        Me.LabelVyhra = New Label
        Me.SuspendLayout()

        Me.Label1.BorderStyle = BorderStyle.FixedSingle
        Me.Label1.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Bold)
        Me.Label1.Image = My.Resources.Resources.pozadi1
        Me.Label1.Location = New Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New Size(246, 26)
        Me.Label1.Text = "Průměrný kurz"
        Me.Label1.TextAlign = ContentAlignment.MiddleCenter

        Me.GroupBox1.Controls.AddRange(New Control() {Me.Label2, Me.Label3, Me.NumericVklad_1, Me.NumericKurz_1, Me.NumericVklad_2, Me.NumericKurz_2, Me.NumericVklad_3, Me.NumericKurz_3, Me.NumericVklad_4, Me.NumericKurz_4})
        Me.GroupBox1.Location = New Point(3, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New Size(240, 128)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "Sázky"

        Me.Label2.Location = New Point(10, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New Size(105, 15)
        Me.Label2.Text = "Vklad"
        Me.Label3.Location = New Point(125, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New Size(70, 15)
        Me.Label3.Text = "Kurz"

        'stakes of 0 leave their row out
        Me.NumericVklad_1.DecimalPlaces = 2
        Me.NumericVklad_1.Location = New Point(10, 34)
        Me.NumericVklad_1.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericVklad_1.Name = "NumericVklad_1"
        Me.NumericVklad_1.Size = New Size(105, 20)
        Me.NumericVklad_1.TabIndex = 0
        Me.NumericVklad_1.ThousandsSeparator = True
        Me.NumericVklad_1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericKurz_1.DecimalPlaces = 2
        Me.NumericKurz_1.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz_1.Location = New Point(125, 34)
        Me.NumericKurz_1.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz_1.Name = "NumericKurz_1"
        Me.NumericKurz_1.Size = New Size(70, 20)
        Me.NumericKurz_1.TabIndex = 1
        Me.NumericKurz_1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericVklad_2.DecimalPlaces = 2
        Me.NumericVklad_2.Location = New Point(10, 56)
        Me.NumericVklad_2.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericVklad_2.Name = "NumericVklad_2"
        Me.NumericVklad_2.Size = New Size(105, 20)
        Me.NumericVklad_2.TabIndex = 2
        Me.NumericVklad_2.ThousandsSeparator = True
        Me.NumericVklad_2.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericKurz_2.DecimalPlaces = 2
        Me.NumericKurz_2.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz_2.Location = New Point(125, 56)
        Me.NumericKurz_2.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz_2.Name = "NumericKurz_2"
        Me.NumericKurz_2.Size = New Size(70, 20)
        Me.NumericKurz_2.TabIndex = 3
        Me.NumericKurz_2.Value = New Decimal(New Integer() {26, 0, 0, 65536})
        Me.NumericVklad_3.DecimalPlaces = 2
        Me.NumericVklad_3.Location = New Point(10, 78)
        Me.NumericVklad_3.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericVklad_3.Name = "NumericVklad_3"
        Me.NumericVklad_3.Size = New Size(105, 20)
        Me.NumericVklad_3.TabIndex = 4
        Me.NumericVklad_3.ThousandsSeparator = True
        Me.NumericKurz_3.DecimalPlaces = 2
        Me.NumericKurz_3.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz_3.Location = New Point(125, 78)
        Me.NumericKurz_3.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz_3.Name = "NumericKurz_3"
        Me.NumericKurz_3.Size = New Size(70, 20)
        Me.NumericKurz_3.TabIndex = 5
        Me.NumericVklad_4.DecimalPlaces = 2
        Me.NumericVklad_4.Location = New Point(10, 100)
        Me.NumericVklad_4.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericVklad_4.Name = "NumericVklad_4"
        Me.NumericVklad_4.Size = New Size(105, 20)
        Me.NumericVklad_4.TabIndex = 6
        Me.NumericVklad_4.ThousandsSeparator = True
        Me.NumericKurz_4.DecimalPlaces = 2
        Me.NumericKurz_4.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz_4.Location = New Point(125, 100)
        Me.NumericKurz_4.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz_4.Name = "NumericKurz_4"
        Me.NumericKurz_4.Size = New Size(70, 20)
        Me.NumericKurz_4.TabIndex = 7

        Me.GroupBox2.Controls.AddRange(New Control() {Me.Label4, Me.Label5, Me.Label6, Me.LabelVklad, Me.LabelKurz, Me.LabelVyhra})
        Me.GroupBox2.Location = New Point(3, 162)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New Size(240, 94)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.Text = "Výsledek"

        Me.Label4.Location = New Point(10, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New Size(120, 15)
        Me.Label4.Text = "Celkový vklad"
        Me.Label5.Location = New Point(10, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New Size(120, 15)
        Me.Label5.Text = "Průměrný kurz"
        Me.Label6.Location = New Point(10, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New Size(120, 15)
        Me.Label6.Text = "Možná výhra"

        Me.LabelVklad.BorderStyle = BorderStyle.FixedSingle
        Me.LabelVklad.Location = New Point(135, 16)
        Me.LabelVklad.Name = "LabelVklad"
        Me.LabelVklad.Size = New Size(95, 21)
        Me.LabelVklad.TextAlign = ContentAlignment.MiddleCenter
        Me.LabelKurz.BorderStyle = BorderStyle.FixedSingle
        Me.LabelKurz.Location = New Point(135, 40)
        Me.LabelKurz.Name = "LabelKurz"
        Me.LabelKurz.Size = New Size(95, 21)
        Me.LabelKurz.TextAlign = ContentAlignment.MiddleCenter
        Me.LabelVyhra.BorderStyle = BorderStyle.FixedSingle
        Me.LabelVyhra.Location = New Point(135, 64)
        Me.LabelVyhra.Name = "LabelVyhra"
        Me.LabelVyhra.Size = New Size(95, 21)
        Me.LabelVyhra.TextAlign = ContentAlignment.MiddleCenter

        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.BackColor = SystemColors.ButtonHighlight
        Me.BorderStyle = BorderStyle.Fixed3D
        Me.Controls.AddRange(New Control() {Me.Label1, Me.GroupBox1, Me.GroupBox2})
        Me.Name = "PrumernyKurz"
        Me.Size = New Size(250, 264)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents NumericVklad_1 As NumericUpDown
    Friend WithEvents NumericVklad_2 As NumericUpDown
    Friend WithEvents NumericVklad_3 As NumericUpDown
    Friend WithEvents NumericVklad_4 As NumericUpDown
    Friend WithEvents NumericKurz_1 As NumericUpDown
    Friend WithEvents NumericKurz_2 As NumericUpDown
    Friend WithEvents NumericKurz_3 As NumericUpDown
    Friend WithEvents NumericKurz_4 As NumericUpDown
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents LabelVklad As Label
    Friend WithEvents LabelKurz As Label
    Friend WithEvents LabelVyhra As Label

End Class
