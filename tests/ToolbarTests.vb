''' <summary>
''' Clicks each listed toolbar item of the main form twice, checking that the first click leaves
''' exactly one panel in FlowLayoutPanel1 and the second removes and disposes it, then checks that a
''' new vzkazy passed to zobrazovani ends up disposed.
''' </summary>
Public Class ToolbarTests

    <Fact>
    Public Sub EachItemShowsItsPanelAndTakesItOutAgain()
        Using f As New FormHlavni
            For Each item As ToolStripItem In {f.ToolStripNaPokles, f.ToolStripNaVzestup, f.ToolStripVypocetKurzu, f.ToolStripPrumernyKurz,
                                               f.ToolStripDvojtip, f.ToolStripPrevodKurzu, f.ToolStripMoneyline, f.ToolStripInverzniKurzy,
                                               f.ToolStripSurebet, f.ToolStripValueBet, f.ToolStripVzkazy}
                item.PerformClick()
                ' The count is exactly 1 only because the previous item's second click emptied the
                ' panel.
                Assert.Equal(1, f.FlowLayoutPanel1.Controls.Count)
                Dim panel As Control = f.FlowLayoutPanel1.Controls(0)
                item.PerformClick()
                Assert.Empty(f.FlowLayoutPanel1.Controls)
                ' The removed panel must also be disposed, not merely detached.
                Assert.True(panel.IsDisposed)
            Next
            Dim unused As New vzkazy
            f.zobrazovani(unused, "vzkazy", f.ToolStripVzkazy)
            Assert.True(unused.IsDisposed)
        End Using
    End Sub
End Class
