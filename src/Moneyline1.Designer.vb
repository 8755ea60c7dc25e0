<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Moneyline1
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
        Me.NumericMoneyline = New System.Windows.Forms.NumericUpDown
        Me.LabelPopisMoneyline = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LabelKurz = New System.Windows.Forms.Label
        Me.LabelPopisKurz = New System.Windows.Forms.Label
        Me.LabelSance = New System.Windows.Forms.Label
        Me.LabelPopisSance = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericMoneyline, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Image = My.Resources.Resources.pozadi1
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(244, 26)
        Me.Label1.Text = "Moneyline"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NumericMoneyline)
        Me.GroupBox1.Controls.Add(Me.LabelPopisMoneyline)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 47)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "Zadání"
        '
        'NumericMoneyline
        '
        Me.NumericMoneyline.Location = New System.Drawing.Point(146, 16)
        Me.NumericMoneyline.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericMoneyline.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.NumericMoneyline.Name = "NumericMoneyline"
        Me.NumericMoneyline.Size = New System.Drawing.Size(80, 20)
        Me.NumericMoneyline.TabIndex = 1
        Me.NumericMoneyline.Value = New Decimal(New Integer() {150, 0, 0, 0})
        '
        'LabelPopisMoneyline
        '
        Me.LabelPopisMoneyline.Location = New System.Drawing.Point(6, 19)
        Me.LabelPopisMoneyline.Name = "LabelPopisMoneyline"
        Me.LabelPopisMoneyline.Size = New System.Drawing.Size(130, 15)
        Me.LabelPopisMoneyline.Text = "Moneyline"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelKurz)
        Me.GroupBox2.Controls.Add(Me.LabelPopisKurz)
        Me.GroupBox2.Controls.Add(Me.LabelSance)
        Me.GroupBox2.Controls.Add(Me.LabelPopisSance)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 81)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 74)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.Text = "Výsledek"
        '
        'LabelKurz
        '
        Me.LabelKurz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelKurz.Location = New System.Drawing.Point(146, 16)
        Me.LabelKurz.Name = "LabelKurz"
        Me.LabelKurz.Size = New System.Drawing.Size(80, 21)
        Me.LabelKurz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPopisKurz
        '
        Me.LabelPopisKurz.Location = New System.Drawing.Point(6, 19)
        Me.LabelPopisKurz.Name = "LabelPopisKurz"
        Me.LabelPopisKurz.Size = New System.Drawing.Size(130, 15)
        Me.LabelPopisKurz.Text = "Desetinný kurz"
        '
        'LabelSance
        '
        Me.LabelSance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSance.Location = New System.Drawing.Point(146, 43)
        Me.LabelSance.Name = "LabelSance"
        Me.LabelSance.Size = New System.Drawing.Size(80, 21)
        Me.LabelSance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPopisSance
        '
        Me.LabelPopisSance.Location = New System.Drawing.Point(6, 46)
        Me.LabelPopisSance.Name = "LabelPopisSance"
        Me.LabelPopisSance.Size = New System.Drawing.Size(130, 15)
        Me.LabelPopisSance.Text = "Šance %"
        '
        'Moneyline1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Moneyline1"
        Me.Size = New System.Drawing.Size(248, 163)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.NumericMoneyline, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericMoneyline As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelPopisMoneyline As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelKurz As System.Windows.Forms.Label
    Friend WithEvents LabelPopisKurz As System.Windows.Forms.Label
    Friend WithEvents LabelSance As System.Windows.Forms.Label
    Friend WithEvents LabelPopisSance As System.Windows.Forms.Label

End Class
