<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dvojtip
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
        Dim ListViewGroup1 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Kurz 10", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup2 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Kurz 12", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup3 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Kurz 02", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"150 00000,00", "145 045,00", "150 000,00"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, Nothing)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"150 000", "150 000", "150 000", "150 000"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, Nothing)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"150 000,00", "150 000,00", "150 000,00"}, -1)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"150 000,00", "150 000,00", "150 000,00"}, -1)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"150 000,00", "150000", "150 000,00"}, -1)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"150 000,00", "150 000,00", "150 000,00"}, -1)
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.Kurz = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LabelDvojtip_20 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label_PopisDvojtipuKurzu = New System.Windows.Forms.Label
        Me.LabelDvojtip12_2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.LabelDvojtip12_1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LabelDvojtip_12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.LabelDvojtip20_0 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelDvojtip10_0 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.LabelDvojtip20_2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.LabelDvojtip10_1 = New System.Windows.Forms.Label
        Me.LabelDvojtip_10 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.NumericVklad = New System.Windows.Forms.NumericUpDown
        Me.NumericKurz_2 = New System.Windows.Forms.NumericUpDown
        Me.NumericKurz_0 = New System.Windows.Forms.NumericUpDown
        Me.LabelPopisDomaci = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelPopisRemiza = New System.Windows.Forms.Label
        Me.NumericKurz_1 = New System.Windows.Forms.NumericUpDown
        Me.Label_PopisVklad = New System.Windows.Forms.Label
        Me.LabelPopisKurz = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericVklad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericKurz_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericKurz_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericKurz_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Image = My.Resources.Resources.pozadi1
        Me.Label1.Location = New System.Drawing.Point(0, -1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(242, 26)
        Me.Label1.TabIndex = 78
        Me.Label1.Tag = "1"
        Me.Label1.Text = "Dvojtip"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowDrop = True
        Me.ListView1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Kurz, Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ListView1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        ListViewGroup1.Header = "Kurz 10"
        ListViewGroup1.Name = "ListViewGroup1"
        ListViewGroup2.Header = "Kurz 12"
        ListViewGroup2.Name = "ListViewGroup2"
        ListViewGroup3.Header = "Kurz 02"
        ListViewGroup3.Name = "ListViewGroup3"
        Me.ListView1.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup1, ListViewGroup2, ListViewGroup3})
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.HideSelection = False
        ListViewItem1.Group = ListViewGroup2
        ListViewItem1.StateImageIndex = 0
        ListViewItem2.Group = ListViewGroup1
        ListViewItem2.StateImageIndex = 0
        ListViewItem3.Group = ListViewGroup3
        ListViewItem3.StateImageIndex = 0
        ListViewItem4.Group = ListViewGroup2
        ListViewItem4.StateImageIndex = 0
        ListViewItem5.Group = ListViewGroup1
        ListViewItem5.StateImageIndex = 0
        ListViewItem6.Group = ListViewGroup3
        ListViewItem6.StateImageIndex = 0
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6})
        Me.ListView1.LabelEdit = True
        Me.ListView1.Location = New System.Drawing.Point(250, 3)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.OwnerDraw = True
        Me.ListView1.Scrollable = False
        Me.ListView1.Size = New System.Drawing.Size(213, 232)
        Me.ListView1.TabIndex = 114
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Kurz
        '
        Me.Kurz.Text = "kurz 1"
        Me.Kurz.Width = 70
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "kurz 0"
        Me.ColumnHeader1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader1.Width = 70
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "kurz 2"
        Me.ColumnHeader2.Width = 70
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelDvojtip_20)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label_PopisDvojtipuKurzu)
        Me.GroupBox2.Controls.Add(Me.LabelDvojtip12_2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.LabelDvojtip12_1)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.LabelDvojtip_12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.LabelDvojtip20_0)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.LabelDvojtip10_0)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.LabelDvojtip20_2)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.LabelDvojtip10_1)
        Me.GroupBox2.Controls.Add(Me.LabelDvojtip_10)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.GroupBox2.Location = New System.Drawing.Point(3, 128)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox2.Size = New System.Drawing.Size(231, 103)
        Me.GroupBox2.TabIndex = 116
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.UseCompatibleTextRendering = True
        '
        'LabelDvojtip_20
        '
        Me.LabelDvojtip_20.BackColor = System.Drawing.Color.LightGreen
        Me.LabelDvojtip_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDvojtip_20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDvojtip_20.ForeColor = System.Drawing.Color.Black
        Me.LabelDvojtip_20.Location = New System.Drawing.Point(28, 50)
        Me.LabelDvojtip_20.Name = "LabelDvojtip_20"
        Me.LabelDvojtip_20.Size = New System.Drawing.Size(41, 21)
        Me.LabelDvojtip_20.TabIndex = 108
        Me.LabelDvojtip_20.Tag = "1"
        Me.LabelDvojtip_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(4, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 13)
        Me.Label10.TabIndex = 94
        Me.Label10.Tag = "1"
        Me.Label10.Text = "10"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_PopisDvojtipuKurzu
        '
        Me.Label_PopisDvojtipuKurzu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_PopisDvojtipuKurzu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PopisDvojtipuKurzu.Location = New System.Drawing.Point(26, 9)
        Me.Label_PopisDvojtipuKurzu.Name = "Label_PopisDvojtipuKurzu"
        Me.Label_PopisDvojtipuKurzu.Size = New System.Drawing.Size(41, 15)
        Me.Label_PopisDvojtipuKurzu.TabIndex = 93
        Me.Label_PopisDvojtipuKurzu.Tag = "1"
        Me.Label_PopisDvojtipuKurzu.Text = "Kurz"
        Me.Label_PopisDvojtipuKurzu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDvojtip12_2
        '
        Me.LabelDvojtip12_2.BackColor = System.Drawing.SystemColors.Control
        Me.LabelDvojtip12_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDvojtip12_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDvojtip12_2.ForeColor = System.Drawing.Color.Black
        Me.LabelDvojtip12_2.Location = New System.Drawing.Point(169, 75)
        Me.LabelDvojtip12_2.Name = "LabelDvojtip12_2"
        Me.LabelDvojtip12_2.Size = New System.Drawing.Size(50, 21)
        Me.LabelDvojtip12_2.TabIndex = 105
        Me.LabelDvojtip12_2.Tag = "1"
        Me.LabelDvojtip12_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(76, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 95
        Me.Label4.Tag = "1"
        Me.Label4.Text = "1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDvojtip12_1
        '
        Me.LabelDvojtip12_1.BackColor = System.Drawing.SystemColors.Control
        Me.LabelDvojtip12_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDvojtip12_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDvojtip12_1.ForeColor = System.Drawing.Color.Black
        Me.LabelDvojtip12_1.Location = New System.Drawing.Point(92, 75)
        Me.LabelDvojtip12_1.Name = "LabelDvojtip12_1"
        Me.LabelDvojtip12_1.Size = New System.Drawing.Size(50, 21)
        Me.LabelDvojtip12_1.TabIndex = 106
        Me.LabelDvojtip12_1.Tag = "1"
        Me.LabelDvojtip12_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(4, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 13)
        Me.Label11.TabIndex = 101
        Me.Label11.Tag = "1"
        Me.Label11.Text = "12"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDvojtip_12
        '
        Me.LabelDvojtip_12.BackColor = System.Drawing.Color.LightGreen
        Me.LabelDvojtip_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDvojtip_12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDvojtip_12.ForeColor = System.Drawing.Color.Black
        Me.LabelDvojtip_12.Location = New System.Drawing.Point(28, 76)
        Me.LabelDvojtip_12.Name = "LabelDvojtip_12"
        Me.LabelDvojtip_12.Size = New System.Drawing.Size(41, 21)
        Me.LabelDvojtip_12.TabIndex = 104
        Me.LabelDvojtip_12.Tag = "1"
        Me.LabelDvojtip_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(153, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 100
        Me.Label13.Tag = "1"
        Me.Label13.Text = "0"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDvojtip20_0
        '
        Me.LabelDvojtip20_0.BackColor = System.Drawing.SystemColors.Control
        Me.LabelDvojtip20_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDvojtip20_0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDvojtip20_0.ForeColor = System.Drawing.Color.Black
        Me.LabelDvojtip20_0.Location = New System.Drawing.Point(92, 49)
        Me.LabelDvojtip20_0.Name = "LabelDvojtip20_0"
        Me.LabelDvojtip20_0.Size = New System.Drawing.Size(50, 21)
        Me.LabelDvojtip20_0.TabIndex = 103
        Me.LabelDvojtip20_0.Tag = "1"
        Me.LabelDvojtip20_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(76, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 13)
        Me.Label5.TabIndex = 102
        Me.Label5.Tag = "1"
        Me.Label5.Text = "1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDvojtip10_0
        '
        Me.LabelDvojtip10_0.BackColor = System.Drawing.SystemColors.Control
        Me.LabelDvojtip10_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDvojtip10_0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDvojtip10_0.ForeColor = System.Drawing.Color.Black
        Me.LabelDvojtip10_0.Location = New System.Drawing.Point(169, 23)
        Me.LabelDvojtip10_0.Name = "LabelDvojtip10_0"
        Me.LabelDvojtip10_0.Size = New System.Drawing.Size(50, 21)
        Me.LabelDvojtip10_0.TabIndex = 107
        Me.LabelDvojtip10_0.Tag = "1"
        Me.LabelDvojtip10_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(4, 53)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 13)
        Me.Label12.TabIndex = 99
        Me.Label12.Tag = "1"
        Me.Label12.Text = "02"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDvojtip20_2
        '
        Me.LabelDvojtip20_2.BackColor = System.Drawing.SystemColors.Control
        Me.LabelDvojtip20_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDvojtip20_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDvojtip20_2.ForeColor = System.Drawing.Color.Black
        Me.LabelDvojtip20_2.Location = New System.Drawing.Point(169, 49)
        Me.LabelDvojtip20_2.Name = "LabelDvojtip20_2"
        Me.LabelDvojtip20_2.Size = New System.Drawing.Size(50, 21)
        Me.LabelDvojtip20_2.TabIndex = 110
        Me.LabelDvojtip20_2.Tag = "1"
        Me.LabelDvojtip20_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(153, 78)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 96
        Me.Label14.Tag = "1"
        Me.Label14.Text = "2"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDvojtip10_1
        '
        Me.LabelDvojtip10_1.BackColor = System.Drawing.SystemColors.Control
        Me.LabelDvojtip10_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDvojtip10_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDvojtip10_1.ForeColor = System.Drawing.Color.Black
        Me.LabelDvojtip10_1.Location = New System.Drawing.Point(92, 23)
        Me.LabelDvojtip10_1.Name = "LabelDvojtip10_1"
        Me.LabelDvojtip10_1.Size = New System.Drawing.Size(50, 21)
        Me.LabelDvojtip10_1.TabIndex = 111
        Me.LabelDvojtip10_1.Tag = "1"
        Me.LabelDvojtip10_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDvojtip_10
        '
        Me.LabelDvojtip_10.BackColor = System.Drawing.Color.LightGreen
        Me.LabelDvojtip_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDvojtip_10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDvojtip_10.ForeColor = System.Drawing.Color.Black
        Me.LabelDvojtip_10.Location = New System.Drawing.Point(28, 24)
        Me.LabelDvojtip_10.Name = "LabelDvojtip_10"
        Me.LabelDvojtip_10.Size = New System.Drawing.Size(41, 21)
        Me.LabelDvojtip_10.TabIndex = 109
        Me.LabelDvojtip_10.Tag = "1"
        Me.LabelDvojtip_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(76, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 13)
        Me.Label15.TabIndex = 98
        Me.Label15.Tag = "1"
        Me.Label15.Text = "0"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(153, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 97
        Me.Label6.Tag = "1"
        Me.Label6.Text = "2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GroupBox1.Controls.Add(Me.NumericVklad)
        Me.GroupBox1.Controls.Add(Me.NumericKurz_2)
        Me.GroupBox1.Controls.Add(Me.NumericKurz_0)
        Me.GroupBox1.Controls.Add(Me.LabelPopisDomaci)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.LabelPopisRemiza)
        Me.GroupBox1.Controls.Add(Me.NumericKurz_1)
        Me.GroupBox1.Controls.Add(Me.Label_PopisVklad)
        Me.GroupBox1.Controls.Add(Me.LabelPopisKurz)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Location = New System.Drawing.Point(3, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(225, 94)
        Me.GroupBox1.TabIndex = 115
        Me.GroupBox1.TabStop = False
        '
        'NumericVklad
        '
        Me.NumericVklad.DecimalPlaces = 2
        Me.NumericVklad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericVklad.Location = New System.Drawing.Point(50, 12)
        Me.NumericVklad.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NumericVklad.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericVklad.Name = "NumericVklad"
        Me.NumericVklad.Size = New System.Drawing.Size(74, 21)
        Me.NumericVklad.TabIndex = 70
        Me.NumericVklad.Tag = "1"
        Me.NumericVklad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericVklad.ThousandsSeparator = True
        Me.NumericVklad.Value = New Decimal(New Integer() {99999, 0, 0, 0})
        '
        'NumericKurz_2
        '
        Me.NumericKurz_2.DecimalPlaces = 2
        Me.NumericKurz_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericKurz_2.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz_2.Location = New System.Drawing.Point(65, 66)
        Me.NumericKurz_2.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz_2.Name = "NumericKurz_2"
        Me.NumericKurz_2.Size = New System.Drawing.Size(59, 21)
        Me.NumericKurz_2.TabIndex = 73
        Me.NumericKurz_2.Tag = "1"
        Me.NumericKurz_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericKurz_2.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericKurz_0
        '
        Me.NumericKurz_0.DecimalPlaces = 2
        Me.NumericKurz_0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericKurz_0.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz_0.Location = New System.Drawing.Point(160, 42)
        Me.NumericKurz_0.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz_0.Name = "NumericKurz_0"
        Me.NumericKurz_0.Size = New System.Drawing.Size(59, 21)
        Me.NumericKurz_0.TabIndex = 72
        Me.NumericKurz_0.Tag = "1"
        Me.NumericKurz_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericKurz_0.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'LabelPopisDomaci
        '
        Me.LabelPopisDomaci.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelPopisDomaci.AutoSize = True
        Me.LabelPopisDomaci.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelPopisDomaci.ForeColor = System.Drawing.Color.Red
        Me.LabelPopisDomaci.Location = New System.Drawing.Point(45, 42)
        Me.LabelPopisDomaci.Name = "LabelPopisDomaci"
        Me.LabelPopisDomaci.Size = New System.Drawing.Size(14, 13)
        Me.LabelPopisDomaci.TabIndex = 74
        Me.LabelPopisDomaci.Tag = "1"
        Me.LabelPopisDomaci.Text = "1"
        Me.LabelPopisDomaci.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(45, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 13)
        Me.Label2.TabIndex = 75
        Me.Label2.Tag = "1"
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPopisRemiza
        '
        Me.LabelPopisRemiza.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelPopisRemiza.AutoSize = True
        Me.LabelPopisRemiza.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelPopisRemiza.ForeColor = System.Drawing.Color.Red
        Me.LabelPopisRemiza.Location = New System.Drawing.Point(140, 44)
        Me.LabelPopisRemiza.Name = "LabelPopisRemiza"
        Me.LabelPopisRemiza.Size = New System.Drawing.Size(14, 13)
        Me.LabelPopisRemiza.TabIndex = 75
        Me.LabelPopisRemiza.Tag = "1"
        Me.LabelPopisRemiza.Text = "0"
        Me.LabelPopisRemiza.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericKurz_1
        '
        Me.NumericKurz_1.DecimalPlaces = 2
        Me.NumericKurz_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericKurz_1.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.NumericKurz_1.Location = New System.Drawing.Point(65, 39)
        Me.NumericKurz_1.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.NumericKurz_1.Name = "NumericKurz_1"
        Me.NumericKurz_1.Size = New System.Drawing.Size(59, 21)
        Me.NumericKurz_1.TabIndex = 71
        Me.NumericKurz_1.Tag = "1"
        Me.NumericKurz_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericKurz_1.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label_PopisVklad
        '
        Me.Label_PopisVklad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_PopisVklad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PopisVklad.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_PopisVklad.Location = New System.Drawing.Point(10, 13)
        Me.Label_PopisVklad.Name = "Label_PopisVklad"
        Me.Label_PopisVklad.Size = New System.Drawing.Size(62, 15)
        Me.Label_PopisVklad.TabIndex = 76
        Me.Label_PopisVklad.Tag = "1"
        Me.Label_PopisVklad.Text = "Vklad"
        Me.Label_PopisVklad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPopisKurz
        '
        Me.LabelPopisKurz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelPopisKurz.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelPopisKurz.Location = New System.Drawing.Point(6, 42)
        Me.LabelPopisKurz.Name = "LabelPopisKurz"
        Me.LabelPopisKurz.Size = New System.Drawing.Size(72, 15)
        Me.LabelPopisKurz.TabIndex = 77
        Me.LabelPopisKurz.Tag = "1"
        Me.LabelPopisKurz.Text = "Kurz"
        Me.LabelPopisKurz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Dvojtip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Dvojtip"
        Me.Size = New System.Drawing.Size(483, 249)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericVklad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericKurz_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericKurz_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericKurz_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Kurz As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelDvojtip_20 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label_PopisDvojtipuKurzu As System.Windows.Forms.Label
    Friend WithEvents LabelDvojtip12_2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelDvojtip12_1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelDvojtip_12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LabelDvojtip20_0 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelDvojtip10_0 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LabelDvojtip20_2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LabelDvojtip10_1 As System.Windows.Forms.Label
    Friend WithEvents LabelDvojtip_10 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericVklad As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericKurz_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericKurz_0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelPopisDomaci As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelPopisRemiza As System.Windows.Forms.Label
    Friend WithEvents NumericKurz_1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_PopisVklad As System.Windows.Forms.Label
    Friend WithEvents LabelPopisKurz As System.Windows.Forms.Label

End Class
