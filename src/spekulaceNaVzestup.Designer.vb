<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class spekulaceNaVzestup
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
        Me.NumericKurzB = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.NumericKurzA = New System.Windows.Forms.NumericUpDown
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelVklad2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelVysledek = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LabelKurz = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericVklad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericKurzB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericKurzA, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Spekulace na vzestup"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.NumericVklad)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.NumericKurzB)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.NumericKurzA)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 96)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Zadání"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Vklad na protisázku"
        '
        'NumericVklad
        '
        Me.NumericVklad.DecimalPlaces = 2
        Me.NumericVklad.Location = New System.Drawing.Point(146, 18)
        Me.NumericVklad.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericVklad.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericVklad.Name = "NumericVklad"
        Me.NumericVklad.Size = New System.Drawing.Size(82, 20)
        Me.NumericVklad.TabIndex = 0
        Me.NumericVklad.ThousandsSeparator = True
        Me.NumericVklad.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Kurz protisázky"
        '
        'NumericKurzB
        '
        Me.NumericKurzB.DecimalPlaces = 2
        Me.NumericKurzB.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurzB.Location = New System.Drawing.Point(146, 44)
        Me.NumericKurzB.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericKurzB.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurzB.Name = "NumericKurzB"
        Me.NumericKurzB.Size = New System.Drawing.Size(82, 20)
        Me.NumericKurzB.TabIndex = 1
        Me.NumericKurzB.Value = New Decimal(New Integer() {18, 0, 0, 65536})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Kurz po vzestupu"
        '
        'NumericKurzA
        '
        Me.NumericKurzA.DecimalPlaces = 2
        Me.NumericKurzA.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurzA.Location = New System.Drawing.Point(146, 70)
        Me.NumericKurzA.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericKurzA.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurzA.Name = "NumericKurzA"
        Me.NumericKurzA.Size = New System.Drawing.Size(82, 20)
        Me.NumericKurzA.TabIndex = 2
        Me.NumericKurzA.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.LabelVklad2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.LabelVysledek)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.LabelKurz)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 130)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 96)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.Text = "Výsledek"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Vklad po vzestupu"
        '
        'LabelVklad2
        '
        Me.LabelVklad2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelVklad2.Location = New System.Drawing.Point(146, 18)
        Me.LabelVklad2.Name = "LabelVklad2"
        Me.LabelVklad2.Size = New System.Drawing.Size(82, 20)
        Me.LabelVklad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Zisk / ztráta"
        '
        'LabelVysledek
        '
        Me.LabelVysledek.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelVysledek.Location = New System.Drawing.Point(146, 44)
        Me.LabelVysledek.Name = "LabelVysledek"
        Me.LabelVysledek.Size = New System.Drawing.Size(82, 20)
        Me.LabelVysledek.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Nejnižší kurz bez ztráty"
        '
        'LabelKurz
        '
        Me.LabelKurz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelKurz.Location = New System.Drawing.Point(146, 70)
        Me.LabelKurz.Name = "LabelKurz"
        Me.LabelKurz.Size = New System.Drawing.Size(82, 20)
        Me.LabelKurz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spekulaceNaVzestup
        '
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "spekulaceNaVzestup"
        Me.Size = New System.Drawing.Size(246, 232)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericVklad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericKurzB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericKurzA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericVklad As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericKurzB As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumericKurzA As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelVklad2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelVysledek As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelKurz As System.Windows.Forms.Label

End Class
