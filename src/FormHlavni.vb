''' <summary>
''' Hosts calculator panels in a flow layout, toggled by checkable toolbar buttons. Each button
''' handler creates a fresh panel and passes it, with a name string and the button, to zobrazovani.
''' That method adds the panel when the button is checked, and otherwise removes and disposes the
''' panel of that name. Loading runs an update check that may offer a web page, and closing offers a
''' prefilled statistics email.
''' </summary>
Public Class FormHlavni
    Public _intUkazatelNaTiket As Integer
    Private Sub FormHlavni_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs before the question is asked, so it happens whatever the user answers.
        ad.PosledniSPusteniDnesniDatum()

        Dim odpoved As MsgBoxResult = MsgBox("Pomozte s rozvojem tohoto programu a odešlete nám statistická data. Stiskněte tlačítko ANO a bude vytvořen email, který odešlete.", MsgBoxStyle.YesNo, "Statistické údaje")
        If (odpoved = MsgBoxResult.Yes) Then
            ' The subject and body are placed into the mailto string without encoding, and the
            ' body ends with zprava after a long run of spaces.
            Dim email As String = "mailto:info@kalkulacky.example?subject=Program Sázkař&body=Sem můžete napsat Vaše poznámky (chyby, co by se mělo změnit, jaká kalkulačka chybí a atd.):                                                                                                                                                                                                                                                          Statistická zpráva: " + zprava
            ' The shell hands the mailto string to the default mail program, which opens a draft;
            ' nothing is sent from here.
            System.Diagnostics.Process.Start(email)
        End If
    End Sub

    Private Sub FormHlavni_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three values are set before zjistiAktualizaci and start are called, and
        ' aktualizaceJe is read only after both return.
        ad.VerzeJakaMaByt = "1.43"
        ad.SouborSVerzi = "C:\verzeSa.txt"
        ad.souborNaWWW = "http://www.kalkulacky.example/verzeSa.txt"
        ad.zjistiAktualizaci()
        ad.start()
        If (ad.aktualizaceJe) Then
            Dim bylo As MsgBoxResult = MsgBox("Přejít na stránku www.kalkulacky.example," & vbNewLine & "kde je k dispozici nová verze", MsgBoxStyle.YesNo, "Nová verze")
            If (bylo = MsgBoxResult.Yes) Then
                System.Diagnostics.Process.Start("http://kalkulacky.example")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Each click builds a new instance, and the string passed is the panel's type name, which
    ''' zobrazovani matches when removing it.
    ''' </summary>
    Private Sub ToolStripDvojtip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDvojtip.Click
        Dim f As New Dvojtip
        zobrazovani(f, "Dvojtip", sender)
    End Sub

    Private Sub ToolStripPrevodKurzu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripPrevodKurzu.Click
        Dim f As New PrevodKurzu
        zobrazovani(f, "PrevodKurzu", sender)
    End Sub

    Private Sub ToolStripPrumernyKurz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripPrumernyKurz.Click
        Dim f As New PrumernyKurz
        zobrazovani(f, "PrumernyKurz", sender)
    End Sub

    Private Sub ToolStripNaPokles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripNaPokles.Click
        Dim f As New SpekulaceNaPokles
        zobrazovani(f, "SpekulaceNaPokles", sender)
    End Sub

    Private Sub ToolStripSurebet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSurebet.Click
        Dim f As New surebet
        zobrazovani(f, "surebet", sender)
    End Sub

    Private Sub ToolStripValueBet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripValueBet.Click
        Dim f As New ValueBet
        zobrazovani(f, "ValueBet", sender)
    End Sub

    Private Sub ToolStripVypocetKurzu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripVypocetKurzu.Click
        Dim f As New VypocetKurzu
        zobrazovani(f, "VypocetKurzu", sender)
    End Sub

    Private Sub ToolStripVzkazy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripVzkazy.Click
        Dim f As New vzkazy
        zobrazovani(f, "vzkazy", sender)
    End Sub


    ''' <summary>
    ''' End stops the process at once, so FormClosing and its email prompt do not run on this path.
    ''' </summary>
    Private Sub KonecToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub ToolStripMenuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' ShowDialog is modal, so the main window waits until the about box closes.
        AboutBox1.ShowDialog()
    End Sub

    Private Sub ToolStripNaVzestup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripNaVzestup.Click
        Dim a As New spekulaceNaVzestup
        zobrazovani(a, "spekulaceNaVzestup", sender)

    End Sub

    Sub zobrazovani(ByVal zobr As Object, ByVal text As String, ByVal tlacitko As Object)
        Dim i As Control 'kontrola
        ' Checked is read late-bound through Object, so the sender must expose a Checked property.
        If tlacitko.Checked = False Then
            For Each i In FlowLayoutPanel1.Controls
                ' Removal matches on Name, so text must equal the control's Name, or unchecking
                ' leaves the panel shown. A removed panel is disposed, so its window handles go with it.
                If i.Name = text Then FlowLayoutPanel1.Controls.Remove(i) : i.Dispose()
            Next
            ' When unchecking, zobr is not shown, so it is disposed too: it may already hold window handles.
            zobr.Dispose()
        Else
            ' Panels are appended, so they appear in the order they were switched on: switching on
            ' Dvojtip, then ValueBet, shows Dvojtip first.
            FlowLayoutPanel1.Controls.Add(zobr)
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' The ticket form is shown modally on its default instance, so the toolbar is blocked
        ' until it closes.
        FormTiket.ShowDialog()
    End Sub

    Private Sub ToolStripMoneyline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMoneyline.Click
        Dim i As New Moneyline1
        zobrazovani(i, "Moneyline1", sender)
    End Sub

    Private Sub ToolStripInverzniKurzy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripInverzniKurzy.Click
        Dim i As New inverzniKurz
        zobrazovani(i, "inverzniKurz", sender)
    End Sub
End Class
