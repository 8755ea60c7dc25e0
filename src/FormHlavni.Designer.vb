<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHlavni
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSpekulace = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripNaPokles = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripNaVzestup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripLive = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripVypocetKurzu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripPrumernyKurz = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripOstatni = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripDvojtip = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripPrevodKurzu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMoneyline = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripInverzniKurzy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSystem = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripSurebet = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripValueBet = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripVzkazy = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripNapoveda = New System.Windows.Forms.ToolStripButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.MaximumSize = New System.Drawing.Size(100, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Size = New System.Drawing.Size(645, 485)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSpekulace, Me.ToolStripLive, Me.ToolStripOstatni, Me.ToolStripSystem, Me.ToolStripSeparator1, Me.ToolStripButton1, Me.ToolStripSeparator2, Me.ToolStripVzkazy, Me.ToolStripNapoveda})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(670, 52)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSpekulace
        '
        Me.ToolStripSpekulace.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripNaPokles, Me.ToolStripNaVzestup})
        Me.ToolStripSpekulace.Image = Global.Sázkař.My.Resources.Resources._01
        Me.ToolStripSpekulace.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSpekulace.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSpekulace.Name = "ToolStripSpekulace"
        Me.ToolStripSpekulace.ShowDropDownArrow = False
        Me.ToolStripSpekulace.Size = New System.Drawing.Size(59, 49)
        Me.ToolStripSpekulace.Text = "Spekulace"
        Me.ToolStripSpekulace.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripNaPokles
        '
        Me.ToolStripNaPokles.CheckOnClick = True
        Me.ToolStripNaPokles.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripNaPokles.Name = "ToolStripNaPokles"
        Me.ToolStripNaPokles.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ToolStripNaPokles.Size = New System.Drawing.Size(173, 22)
        Me.ToolStripNaPokles.Text = "Na &pokles"
        '
        'ToolStripNaVzestup
        '
        Me.ToolStripNaVzestup.CheckOnClick = True
        Me.ToolStripNaVzestup.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripNaVzestup.Name = "ToolStripNaVzestup"
        Me.ToolStripNaVzestup.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.ToolStripNaVzestup.Size = New System.Drawing.Size(173, 22)
        Me.ToolStripNaVzestup.Text = "Na &vzestup"
        '
        'ToolStripLive
        '
        Me.ToolStripLive.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripVypocetKurzu, Me.ToolStripPrumernyKurz})
        Me.ToolStripLive.Image = Global.Sázkař.My.Resources.Resources.live
        Me.ToolStripLive.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripLive.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripLive.Name = "ToolStripLive"
        Me.ToolStripLive.ShowDropDownArrow = False
        Me.ToolStripLive.Size = New System.Drawing.Size(69, 49)
        Me.ToolStripLive.Text = "LIVE zápasy"
        Me.ToolStripLive.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripVypocetKurzu
        '
        Me.ToolStripVypocetKurzu.CheckOnClick = True
        Me.ToolStripVypocetKurzu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripVypocetKurzu.Name = "ToolStripVypocetKurzu"
        Me.ToolStripVypocetKurzu.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ToolStripVypocetKurzu.Size = New System.Drawing.Size(190, 22)
        Me.ToolStripVypocetKurzu.Text = "Výp&očet kurzů"
        '
        'ToolStripPrumernyKurz
        '
        Me.ToolStripPrumernyKurz.CheckOnClick = True
        Me.ToolStripPrumernyKurz.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripPrumernyKurz.Name = "ToolStripPrumernyKurz"
        Me.ToolStripPrumernyKurz.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.ToolStripPrumernyKurz.Size = New System.Drawing.Size(190, 22)
        Me.ToolStripPrumernyKurz.Text = "&Prů&měrný kurz"
        '
        'ToolStripOstatni
        '
        Me.ToolStripOstatni.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDvojtip, Me.ToolStripPrevodKurzu, Me.ToolStripMoneyline, Me.ToolStripInverzniKurzy})
        Me.ToolStripOstatni.Image = Global.Sázkař.My.Resources.Resources.CFL_Icons0
        Me.ToolStripOstatni.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripOstatni.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripOstatni.Name = "ToolStripOstatni"
        Me.ToolStripOstatni.ShowDropDownArrow = False
        Me.ToolStripOstatni.Size = New System.Drawing.Size(46, 49)
        Me.ToolStripOstatni.Text = "Ostatní"
        Me.ToolStripOstatni.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripDvojtip
        '
        Me.ToolStripDvojtip.CheckOnClick = True
        Me.ToolStripDvojtip.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDvojtip.Name = "ToolStripDvojtip"
        Me.ToolStripDvojtip.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.ToolStripDvojtip.Size = New System.Drawing.Size(185, 22)
        Me.ToolStripDvojtip.Text = "&Dvojtip"
        '
        'ToolStripPrevodKurzu
        '
        Me.ToolStripPrevodKurzu.CheckOnClick = True
        Me.ToolStripPrevodKurzu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripPrevodKurzu.Name = "ToolStripPrevodKurzu"
        Me.ToolStripPrevodKurzu.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ToolStripPrevodKurzu.Size = New System.Drawing.Size(185, 22)
        Me.ToolStripPrevodKurzu.Text = "Př&evod kurzů"
        '
        'ToolStripMoneyline
        '
        Me.ToolStripMoneyline.CheckOnClick = True
        Me.ToolStripMoneyline.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMoneyline.Name = "ToolStripMoneyline"
        Me.ToolStripMoneyline.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.ToolStripMoneyline.Size = New System.Drawing.Size(185, 22)
        Me.ToolStripMoneyline.Text = "&Moneyline"
        '
        'ToolStripInverzniKurzy
        '
        Me.ToolStripInverzniKurzy.CheckOnClick = True
        Me.ToolStripInverzniKurzy.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripInverzniKurzy.Name = "ToolStripInverzniKurzy"
        Me.ToolStripInverzniKurzy.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.ToolStripInverzniKurzy.Size = New System.Drawing.Size(185, 22)
        Me.ToolStripInverzniKurzy.Text = "&Inverzní kurzy"
        '
        'ToolStripSystem
        '
        Me.ToolStripSystem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSurebet, Me.ToolStripValueBet})
        Me.ToolStripSystem.Image = Global.Sázkař.My.Resources.Resources.Ball0
        Me.ToolStripSystem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSystem.Name = "ToolStripSystem"
        Me.ToolStripSystem.ShowDropDownArrow = False
        Me.ToolStripSystem.Size = New System.Drawing.Size(52, 49)
        Me.ToolStripSystem.Text = "Systémy"
        Me.ToolStripSystem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSurebet
        '
        Me.ToolStripSurebet.CheckOnClick = True
        Me.ToolStripSurebet.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSurebet.Name = "ToolStripSurebet"
        Me.ToolStripSurebet.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripSurebet.Text = "&SureBet"
        '
        'ToolStripValueBet
        '
        Me.ToolStripValueBet.CheckOnClick = True
        Me.ToolStripValueBet.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripValueBet.Name = "ToolStripValueBet"
        Me.ToolStripValueBet.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripValueBet.Text = "Va&lueBet"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = Global.Sázkař.My.Resources.Resources.documents_yellow_edit
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(65, 49)
        Me.ToolStripButton1.Text = "Evid. tiketu"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripVzkazy
        '
        Me.ToolStripVzkazy.CheckOnClick = True
        Me.ToolStripVzkazy.Image = Global.Sázkař.My.Resources.Resources.files_text
        Me.ToolStripVzkazy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripVzkazy.Name = "ToolStripVzkazy"
        Me.ToolStripVzkazy.Size = New System.Drawing.Size(44, 49)
        Me.ToolStripVzkazy.Text = "Vzkazy"
        Me.ToolStripVzkazy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripNapoveda
        '
        Me.ToolStripNapoveda.CheckOnClick = True
        Me.ToolStripNapoveda.Image = Global.Sázkař.My.Resources.Resources.Alert_04_1
        Me.ToolStripNapoveda.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripNapoveda.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripNapoveda.Name = "ToolStripNapoveda"
        Me.ToolStripNapoveda.Size = New System.Drawing.Size(60, 49)
        Me.ToolStripNapoveda.Text = "Nápověda"
        Me.ToolStripNapoveda.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 52)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(670, 458)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'FormHlavni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(670, 510)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FormHlavni"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sázkař 1.43"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSpekulace As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripNaPokles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripNaVzestup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLive As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripVypocetKurzu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripPrumernyKurz As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripOstatni As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDvojtip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripPrevodKurzu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSystem As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSurebet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripValueBet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripVzkazy As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripNapoveda As System.Windows.Forms.ToolStripButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMoneyline As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripInverzniKurzy As System.Windows.Forms.ToolStripMenuItem
End Class
