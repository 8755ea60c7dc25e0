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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.NumericKurz = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.NumericSance = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.NumericVklad = New System.Windows.Forms.NumericUpDown
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelFerovyKurz = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelHodnota = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LabelZisk = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericKurz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericSance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericVklad, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "ValueBet"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.NumericKurz)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.NumericSance)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.NumericVklad)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 95)
        Me.GroupBox1.Text = "Zadání"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Kurz"
        '
        'NumericKurz
        '
        Me.NumericKurz.DecimalPlaces = 2
        Me.NumericKurz.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz.Location = New System.Drawing.Point(120, 17)
        Me.NumericKurz.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericKurz.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz.Name = "NumericKurz"
        Me.NumericKurz.Size = New System.Drawing.Size(100, 20)
        Me.NumericKurz.TabIndex = 0
        Me.NumericKurz.Value = New Decimal(New Integer() {22, 0, 0, 65536})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Vaše šance %"
        '
        'NumericSance
        '
        Me.NumericSance.DecimalPlaces = 2
        Me.NumericSance.Location = New System.Drawing.Point(120, 42)
        Me.NumericSance.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericSance.Name = "NumericSance"
        Me.NumericSance.Size = New System.Drawing.Size(100, 20)
        Me.NumericSance.TabIndex = 1
        Me.NumericSance.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Vklad"
        '
        'NumericVklad
        '
        Me.NumericVklad.DecimalPlaces = 2
        Me.NumericVklad.Location = New System.Drawing.Point(120, 67)
        Me.NumericVklad.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericVklad.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericVklad.Name = "NumericVklad"
        Me.NumericVklad.Size = New System.Drawing.Size(100, 20)
        Me.NumericVklad.TabIndex = 2
        Me.NumericVklad.ThousandsSeparator = True
        Me.NumericVklad.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.LabelFerovyKurz)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.LabelHodnota)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.LabelZisk)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 129)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 95)
        Me.GroupBox2.Text = "Výsledek"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Férový kurz"
        '
        'LabelFerovyKurz
        '
        Me.LabelFerovyKurz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFerovyKurz.Location = New System.Drawing.Point(120, 17)
        Me.LabelFerovyKurz.Name = "LabelFerovyKurz"
        Me.LabelFerovyKurz.Size = New System.Drawing.Size(100, 20)
        Me.LabelFerovyKurz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Hodnota %"
        '
        'LabelHodnota
        '
        Me.LabelHodnota.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelHodnota.Location = New System.Drawing.Point(120, 42)
        Me.LabelHodnota.Name = "LabelHodnota"
        Me.LabelHodnota.Size = New System.Drawing.Size(100, 20)
        Me.LabelHodnota.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Očekávaný zisk"
        '
        'LabelZisk
        '
        Me.LabelZisk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelZisk.Location = New System.Drawing.Point(120, 67)
        Me.LabelZisk.Name = "LabelZisk"
        Me.LabelZisk.Size = New System.Drawing.Size(100, 20)
        Me.LabelZisk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ValueBet
        '
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ValueBet"
        Me.Size = New System.Drawing.Size(246, 232)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericKurz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericSance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericVklad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericKurz As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericSance As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumericVklad As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelFerovyKurz As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelHodnota As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelZisk As System.Windows.Forms.Label

End Class
