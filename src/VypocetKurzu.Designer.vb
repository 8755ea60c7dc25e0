<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VypocetKurzu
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
        Me.Label4 = New System.Windows.Forms.Label
        Me.NumericSance_1 = New System.Windows.Forms.NumericUpDown
        Me.NumericSance_0 = New System.Windows.Forms.NumericUpDown
        Me.NumericSance_2 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.LabelKurz_1 = New System.Windows.Forms.Label
        Me.LabelKurz_0 = New System.Windows.Forms.Label
        Me.LabelKurz_2 = New System.Windows.Forms.Label
        Me.LabelSoucet = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericSance_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericSance_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericSance_2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Výpočet kurzů"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.NumericSance_1)
        Me.GroupBox1.Controls.Add(Me.NumericSance_0)
        Me.GroupBox1.Controls.Add(Me.NumericSance_2)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 64)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "Odhad šancí (%)"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.Text = "Šance 1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(85, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 15)
        Me.Label3.Text = "Šance 0"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(160, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 15)
        Me.Label4.Text = "Šance 2"
        '
        'NumericSance_1
        '
        Me.NumericSance_1.DecimalPlaces = 2
        Me.NumericSance_1.Location = New System.Drawing.Point(10, 34)
        Me.NumericSance_1.Name = "NumericSance_1"
        Me.NumericSance_1.Size = New System.Drawing.Size(70, 20)
        Me.NumericSance_1.TabIndex = 0
        Me.NumericSance_1.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'NumericSance_0
        '
        Me.NumericSance_0.DecimalPlaces = 2
        Me.NumericSance_0.Location = New System.Drawing.Point(85, 34)
        Me.NumericSance_0.Name = "NumericSance_0"
        Me.NumericSance_0.Size = New System.Drawing.Size(70, 20)
        Me.NumericSance_0.TabIndex = 1
        Me.NumericSance_0.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'NumericSance_2
        '
        Me.NumericSance_2.DecimalPlaces = 2
        Me.NumericSance_2.Location = New System.Drawing.Point(160, 34)
        Me.NumericSance_2.Name = "NumericSance_2"
        Me.NumericSance_2.Size = New System.Drawing.Size(70, 20)
        Me.NumericSance_2.TabIndex = 2
        Me.NumericSance_2.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.LabelKurz_1)
        Me.GroupBox2.Controls.Add(Me.LabelKurz_0)
        Me.GroupBox2.Controls.Add(Me.LabelKurz_2)
        Me.GroupBox2.Controls.Add(Me.LabelSoucet)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 98)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 94)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.Text = "Férové kurzy"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 15)
        Me.Label5.Text = "Kurz 1"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(85, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 15)
        Me.Label6.Text = "Kurz 0"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(160, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 15)
        Me.Label7.Text = "Kurz 2"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(145, 15)
        Me.Label8.Text = "Součet šancí (%)"
        '
        'LabelKurz_1
        '
        Me.LabelKurz_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelKurz_1.Location = New System.Drawing.Point(10, 34)
        Me.LabelKurz_1.Name = "LabelKurz_1"
        Me.LabelKurz_1.Size = New System.Drawing.Size(70, 21)
        Me.LabelKurz_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelKurz_0
        '
        Me.LabelKurz_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelKurz_0.Location = New System.Drawing.Point(85, 34)
        Me.LabelKurz_0.Name = "LabelKurz_0"
        Me.LabelKurz_0.Size = New System.Drawing.Size(70, 21)
        Me.LabelKurz_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelKurz_2
        '
        Me.LabelKurz_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelKurz_2.Location = New System.Drawing.Point(160, 34)
        Me.LabelKurz_2.Name = "LabelKurz_2"
        Me.LabelKurz_2.Size = New System.Drawing.Size(70, 21)
        Me.LabelKurz_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSoucet
        '
        Me.LabelSoucet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSoucet.Location = New System.Drawing.Point(160, 62)
        Me.LabelSoucet.Name = "LabelSoucet"
        Me.LabelSoucet.Size = New System.Drawing.Size(70, 21)
        Me.LabelSoucet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VypocetKurzu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "VypocetKurzu"
        Me.Size = New System.Drawing.Size(250, 200)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.NumericSance_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericSance_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericSance_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumericSance_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericSance_0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericSance_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LabelKurz_1 As System.Windows.Forms.Label
    Friend WithEvents LabelKurz_0 As System.Windows.Forms.Label
    Friend WithEvents LabelKurz_2 As System.Windows.Forms.Label
    Friend WithEvents LabelSoucet As System.Windows.Forms.Label

End Class
