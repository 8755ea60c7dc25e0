<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrumernyKurz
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.NumericVklad_1 = New System.Windows.Forms.NumericUpDown
        Me.NumericKurz_1 = New System.Windows.Forms.NumericUpDown
        Me.NumericVklad_2 = New System.Windows.Forms.NumericUpDown
        Me.NumericKurz_2 = New System.Windows.Forms.NumericUpDown
        Me.NumericVklad_3 = New System.Windows.Forms.NumericUpDown
        Me.NumericKurz_3 = New System.Windows.Forms.NumericUpDown
        Me.NumericVklad_4 = New System.Windows.Forms.NumericUpDown
        Me.NumericKurz_4 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelVklad = New System.Windows.Forms.Label
        Me.LabelKurz = New System.Windows.Forms.Label
        Me.LabelVyhra = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericVklad_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericKurz_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericVklad_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericKurz_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericVklad_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericKurz_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericVklad_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericKurz_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Image = My.Resources.Resources.pozadi1
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(246, 26)
        Me.Label1.Text = "Průměrný kurz"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.NumericVklad_1)
        Me.GroupBox1.Controls.Add(Me.NumericKurz_1)
        Me.GroupBox1.Controls.Add(Me.NumericVklad_2)
        Me.GroupBox1.Controls.Add(Me.NumericKurz_2)
        Me.GroupBox1.Controls.Add(Me.NumericVklad_3)
        Me.GroupBox1.Controls.Add(Me.NumericKurz_3)
        Me.GroupBox1.Controls.Add(Me.NumericVklad_4)
        Me.GroupBox1.Controls.Add(Me.NumericKurz_4)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 128)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "Sázky"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 15)
        Me.Label2.Text = "Vklad"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(125, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 15)
        Me.Label3.Text = "Kurz"
        '
        'NumericVklad_1
        '
        Me.NumericVklad_1.DecimalPlaces = 2
        Me.NumericVklad_1.Location = New System.Drawing.Point(10, 34)
        Me.NumericVklad_1.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericVklad_1.Name = "NumericVklad_1"
        Me.NumericVklad_1.Size = New System.Drawing.Size(105, 20)
        Me.NumericVklad_1.TabIndex = 0
        Me.NumericVklad_1.ThousandsSeparator = True
        Me.NumericVklad_1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericKurz_1
        '
        Me.NumericKurz_1.DecimalPlaces = 2
        Me.NumericKurz_1.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz_1.Location = New System.Drawing.Point(125, 34)
        Me.NumericKurz_1.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz_1.Name = "NumericKurz_1"
        Me.NumericKurz_1.Size = New System.Drawing.Size(70, 20)
        Me.NumericKurz_1.TabIndex = 1
        Me.NumericKurz_1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericVklad_2
        '
        Me.NumericVklad_2.DecimalPlaces = 2
        Me.NumericVklad_2.Location = New System.Drawing.Point(10, 56)
        Me.NumericVklad_2.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericVklad_2.Name = "NumericVklad_2"
        Me.NumericVklad_2.Size = New System.Drawing.Size(105, 20)
        Me.NumericVklad_2.TabIndex = 2
        Me.NumericVklad_2.ThousandsSeparator = True
        Me.NumericVklad_2.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'NumericKurz_2
        '
        Me.NumericKurz_2.DecimalPlaces = 2
        Me.NumericKurz_2.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz_2.Location = New System.Drawing.Point(125, 56)
        Me.NumericKurz_2.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz_2.Name = "NumericKurz_2"
        Me.NumericKurz_2.Size = New System.Drawing.Size(70, 20)
        Me.NumericKurz_2.TabIndex = 3
        Me.NumericKurz_2.Value = New Decimal(New Integer() {26, 0, 0, 65536})
        '
        'NumericVklad_3
        '
        Me.NumericVklad_3.DecimalPlaces = 2
        Me.NumericVklad_3.Location = New System.Drawing.Point(10, 78)
        Me.NumericVklad_3.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericVklad_3.Name = "NumericVklad_3"
        Me.NumericVklad_3.Size = New System.Drawing.Size(105, 20)
        Me.NumericVklad_3.TabIndex = 4
        Me.NumericVklad_3.ThousandsSeparator = True
        '
        'NumericKurz_3
        '
        Me.NumericKurz_3.DecimalPlaces = 2
        Me.NumericKurz_3.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz_3.Location = New System.Drawing.Point(125, 78)
        Me.NumericKurz_3.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz_3.Name = "NumericKurz_3"
        Me.NumericKurz_3.Size = New System.Drawing.Size(70, 20)
        Me.NumericKurz_3.TabIndex = 5
        '
        'NumericVklad_4
        '
        Me.NumericVklad_4.DecimalPlaces = 2
        Me.NumericVklad_4.Location = New System.Drawing.Point(10, 100)
        Me.NumericVklad_4.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericVklad_4.Name = "NumericVklad_4"
        Me.NumericVklad_4.Size = New System.Drawing.Size(105, 20)
        Me.NumericVklad_4.TabIndex = 6
        Me.NumericVklad_4.ThousandsSeparator = True
        '
        'NumericKurz_4
        '
        Me.NumericKurz_4.DecimalPlaces = 2
        Me.NumericKurz_4.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz_4.Location = New System.Drawing.Point(125, 100)
        Me.NumericKurz_4.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz_4.Name = "NumericKurz_4"
        Me.NumericKurz_4.Size = New System.Drawing.Size(70, 20)
        Me.NumericKurz_4.TabIndex = 7
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.LabelVklad)
        Me.GroupBox2.Controls.Add(Me.LabelKurz)
        Me.GroupBox2.Controls.Add(Me.LabelVyhra)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 162)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 94)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.Text = "Výsledek"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 15)
        Me.Label4.Text = "Celkový vklad"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 15)
        Me.Label5.Text = "Průměrný kurz"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 15)
        Me.Label6.Text = "Možná výhra"
        '
        'LabelVklad
        '
        Me.LabelVklad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelVklad.Location = New System.Drawing.Point(135, 16)
        Me.LabelVklad.Name = "LabelVklad"
        Me.LabelVklad.Size = New System.Drawing.Size(95, 21)
        Me.LabelVklad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelKurz
        '
        Me.LabelKurz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelKurz.Location = New System.Drawing.Point(135, 40)
        Me.LabelKurz.Name = "LabelKurz"
        Me.LabelKurz.Size = New System.Drawing.Size(95, 21)
        Me.LabelKurz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelVyhra
        '
        Me.LabelVyhra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelVyhra.Location = New System.Drawing.Point(135, 64)
        Me.LabelVyhra.Name = "LabelVyhra"
        Me.LabelVyhra.Size = New System.Drawing.Size(95, 21)
        Me.LabelVyhra.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrumernyKurz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "PrumernyKurz"
        Me.Size = New System.Drawing.Size(250, 264)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.NumericVklad_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericKurz_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericVklad_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericKurz_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericVklad_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericKurz_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericVklad_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericKurz_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericVklad_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericKurz_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericVklad_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericKurz_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericVklad_3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericKurz_3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericVklad_4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericKurz_4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelVklad As System.Windows.Forms.Label
    Friend WithEvents LabelKurz As System.Windows.Forms.Label
    Friend WithEvents LabelVyhra As System.Windows.Forms.Label

End Class
