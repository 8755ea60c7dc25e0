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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.NumericVklad = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.NumericKurz_1 = New System.Windows.Forms.NumericUpDown
        Me.NumericKurz_0 = New System.Windows.Forms.NumericUpDown
        Me.NumericKurz_2 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.LabelSoucet = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelVklad_1 = New System.Windows.Forms.Label
        Me.LabelVklad_0 = New System.Windows.Forms.Label
        Me.LabelVklad_2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelVyplata = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LabelZisk = New System.Windows.Forms.Label
        Me.LabelZiskProcent = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericVklad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericKurz_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericKurz_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericKurz_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Image = My.Resources.Resources.pozadi1
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(242, 26)
        Me.Label1.Text = "SureBet"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.NumericVklad)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.NumericKurz_1)
        Me.GroupBox1.Controls.Add(Me.NumericKurz_0)
        Me.GroupBox1.Controls.Add(Me.NumericKurz_2)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 70)
        Me.GroupBox1.Text = "Zadání"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Vklad"
        '
        'NumericVklad
        '
        Me.NumericVklad.DecimalPlaces = 2
        Me.NumericVklad.Location = New System.Drawing.Point(66, 17)
        Me.NumericVklad.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericVklad.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericVklad.Name = "NumericVklad"
        Me.NumericVklad.Size = New System.Drawing.Size(80, 20)
        Me.NumericVklad.TabIndex = 0
        Me.NumericVklad.ThousandsSeparator = True
        Me.NumericVklad.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Kurz 1 0 2"
        '
        'NumericKurz_1
        '
        Me.NumericKurz_1.DecimalPlaces = 2
        Me.NumericKurz_1.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz_1.Location = New System.Drawing.Point(66, 42)
        Me.NumericKurz_1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericKurz_1.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz_1.Name = "NumericKurz_1"
        Me.NumericKurz_1.Size = New System.Drawing.Size(52, 20)
        Me.NumericKurz_1.TabIndex = 1
        Me.NumericKurz_1.Value = New Decimal(New Integer() {21, 0, 0, 65536})
        '
        'NumericKurz_0
        '
        Me.NumericKurz_0.DecimalPlaces = 2
        Me.NumericKurz_0.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz_0.Location = New System.Drawing.Point(122, 42)
        Me.NumericKurz_0.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericKurz_0.Name = "NumericKurz_0"
        Me.NumericKurz_0.Size = New System.Drawing.Size(52, 20)
        Me.NumericKurz_0.TabIndex = 2
        '
        'NumericKurz_2
        '
        Me.NumericKurz_2.DecimalPlaces = 2
        Me.NumericKurz_2.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz_2.Location = New System.Drawing.Point(178, 42)
        Me.NumericKurz_2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericKurz_2.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz_2.Name = "NumericKurz_2"
        Me.NumericKurz_2.Size = New System.Drawing.Size(52, 20)
        Me.NumericKurz_2.TabIndex = 3
        Me.NumericKurz_2.Value = New Decimal(New Integer() {205, 0, 0, 131072})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.LabelSoucet)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.LabelVklad_1)
        Me.GroupBox2.Controls.Add(Me.LabelVklad_0)
        Me.GroupBox2.Controls.Add(Me.LabelVklad_2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.LabelVyplata)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.LabelZisk)
        Me.GroupBox2.Controls.Add(Me.LabelZiskProcent)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 104)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 120)
        Me.GroupBox2.Text = "Výsledek"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Součet %"
        '
        'LabelSoucet
        '
        Me.LabelSoucet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSoucet.Location = New System.Drawing.Point(66, 17)
        Me.LabelSoucet.Name = "LabelSoucet"
        Me.LabelSoucet.Size = New System.Drawing.Size(80, 20)
        Me.LabelSoucet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Vklady"
        '
        'LabelVklad_1
        '
        Me.LabelVklad_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelVklad_1.Location = New System.Drawing.Point(66, 42)
        Me.LabelVklad_1.Name = "LabelVklad_1"
        Me.LabelVklad_1.Size = New System.Drawing.Size(52, 20)
        Me.LabelVklad_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelVklad_0
        '
        Me.LabelVklad_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelVklad_0.Location = New System.Drawing.Point(122, 42)
        Me.LabelVklad_0.Name = "LabelVklad_0"
        Me.LabelVklad_0.Size = New System.Drawing.Size(52, 20)
        Me.LabelVklad_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelVklad_2
        '
        Me.LabelVklad_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelVklad_2.Location = New System.Drawing.Point(178, 42)
        Me.LabelVklad_2.Name = "LabelVklad_2"
        Me.LabelVklad_2.Size = New System.Drawing.Size(52, 20)
        Me.LabelVklad_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Výplata"
        '
        'LabelVyplata
        '
        Me.LabelVyplata.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelVyplata.Location = New System.Drawing.Point(66, 67)
        Me.LabelVyplata.Name = "LabelVyplata"
        Me.LabelVyplata.Size = New System.Drawing.Size(80, 20)
        Me.LabelVyplata.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Zisk, %"
        '
        'LabelZisk
        '
        Me.LabelZisk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelZisk.Location = New System.Drawing.Point(66, 92)
        Me.LabelZisk.Name = "LabelZisk"
        Me.LabelZisk.Size = New System.Drawing.Size(80, 20)
        Me.LabelZisk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZiskProcent
        '
        Me.LabelZiskProcent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelZiskProcent.Location = New System.Drawing.Point(150, 92)
        Me.LabelZiskProcent.Name = "LabelZiskProcent"
        Me.LabelZiskProcent.Size = New System.Drawing.Size(80, 20)
        Me.LabelZiskProcent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'surebet
        '
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "surebet"
        Me.Size = New System.Drawing.Size(246, 232)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericVklad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericKurz_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericKurz_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericKurz_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericVklad As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericKurz_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericKurz_0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericKurz_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelSoucet As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelVklad_1 As System.Windows.Forms.Label
    Friend WithEvents LabelVklad_0 As System.Windows.Forms.Label
    Friend WithEvents LabelVklad_2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelVyplata As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelZisk As System.Windows.Forms.Label
    Friend WithEvents LabelZiskProcent As System.Windows.Forms.Label

End Class
