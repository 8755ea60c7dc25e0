<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrevodKurzu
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
        Me.NumericKurz = New System.Windows.Forms.NumericUpDown
        Me.LabelPopisKurz = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LabelZlomek = New System.Windows.Forms.Label
        Me.LabelPopisZlomek = New System.Windows.Forms.Label
        Me.LabelAmericky = New System.Windows.Forms.Label
        Me.LabelPopisAmericky = New System.Windows.Forms.Label
        Me.LabelSance = New System.Windows.Forms.Label
        Me.LabelPopisSance = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericKurz, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Text = "Převod kurzů"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NumericKurz)
        Me.GroupBox1.Controls.Add(Me.LabelPopisKurz)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 47)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "Zadání"
        '
        'NumericKurz
        '
        Me.NumericKurz.DecimalPlaces = 2
        Me.NumericKurz.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz.Location = New System.Drawing.Point(146, 16)
        Me.NumericKurz.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericKurz.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz.Name = "NumericKurz"
        Me.NumericKurz.Size = New System.Drawing.Size(80, 20)
        Me.NumericKurz.TabIndex = 1
        Me.NumericKurz.Value = New Decimal(New Integer() {250, 0, 0, 131072})
        '
        'LabelPopisKurz
        '
        Me.LabelPopisKurz.Location = New System.Drawing.Point(6, 19)
        Me.LabelPopisKurz.Name = "LabelPopisKurz"
        Me.LabelPopisKurz.Size = New System.Drawing.Size(130, 15)
        Me.LabelPopisKurz.Text = "Desetinný kurz"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelZlomek)
        Me.GroupBox2.Controls.Add(Me.LabelPopisZlomek)
        Me.GroupBox2.Controls.Add(Me.LabelAmericky)
        Me.GroupBox2.Controls.Add(Me.LabelPopisAmericky)
        Me.GroupBox2.Controls.Add(Me.LabelSance)
        Me.GroupBox2.Controls.Add(Me.LabelPopisSance)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 81)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 101)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.Text = "Výsledek"
        '
        'LabelZlomek
        '
        Me.LabelZlomek.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelZlomek.Location = New System.Drawing.Point(146, 16)
        Me.LabelZlomek.Name = "LabelZlomek"
        Me.LabelZlomek.Size = New System.Drawing.Size(80, 21)
        Me.LabelZlomek.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPopisZlomek
        '
        Me.LabelPopisZlomek.Location = New System.Drawing.Point(6, 19)
        Me.LabelPopisZlomek.Name = "LabelPopisZlomek"
        Me.LabelPopisZlomek.Size = New System.Drawing.Size(130, 15)
        Me.LabelPopisZlomek.Text = "Britský kurz (zlomek)"
        '
        'LabelAmericky
        '
        Me.LabelAmericky.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAmericky.Location = New System.Drawing.Point(146, 43)
        Me.LabelAmericky.Name = "LabelAmericky"
        Me.LabelAmericky.Size = New System.Drawing.Size(80, 21)
        Me.LabelAmericky.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPopisAmericky
        '
        Me.LabelPopisAmericky.Location = New System.Drawing.Point(6, 46)
        Me.LabelPopisAmericky.Name = "LabelPopisAmericky"
        Me.LabelPopisAmericky.Size = New System.Drawing.Size(130, 15)
        Me.LabelPopisAmericky.Text = "Americký kurz"
        '
        'LabelSance
        '
        Me.LabelSance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSance.Location = New System.Drawing.Point(146, 70)
        Me.LabelSance.Name = "LabelSance"
        Me.LabelSance.Size = New System.Drawing.Size(80, 21)
        Me.LabelSance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPopisSance
        '
        Me.LabelPopisSance.Location = New System.Drawing.Point(6, 73)
        Me.LabelPopisSance.Name = "LabelPopisSance"
        Me.LabelPopisSance.Size = New System.Drawing.Size(130, 15)
        Me.LabelPopisSance.Text = "Šance %"
        '
        'PrevodKurzu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "PrevodKurzu"
        Me.Size = New System.Drawing.Size(248, 190)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.NumericKurz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericKurz As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelPopisKurz As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelZlomek As System.Windows.Forms.Label
    Friend WithEvents LabelPopisZlomek As System.Windows.Forms.Label
    Friend WithEvents LabelAmericky As System.Windows.Forms.Label
    Friend WithEvents LabelPopisAmericky As System.Windows.Forms.Label
    Friend WithEvents LabelSance As System.Windows.Forms.Label
    Friend WithEvents LabelPopisSance As System.Windows.Forms.Label

End Class
