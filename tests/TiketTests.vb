Public Class TiketTests

    Private Shared ReadOnly soubor As String = Path.Combine(Application.StartupPath, "tikety.dat")

    ''' <summary>
    ''' Adds a ticket as the grid does: a new row with the column defaults, then the typed values.
    ''' </summary>
    Private Shared Sub Pridej(ByVal udalost As String, ByVal kurz As Single, ByVal vklad As Single, ByVal vyhra As Boolean, ByVal prohra As Boolean, Optional ByVal poznamka As String = "")
        Dim tiket As DSarkarDataSet.TabulkaTiketRow = dataTiketu.NewTabulkaTiketRow()
        tiket.Událost = udalost : tiket.Celkový_kurz = kurz : tiket.Vklad = vklad
        tiket.Výhra = vyhra : tiket.Prohra = prohra : tiket.Datum_hry = New Date(2024, 5, 18)
        If poznamka <> "" Then tiket.Sázkovka = "Kurzař" : tiket.Poznámka = poznamka : tiket.Tip = "1" : tiket.Soutěž = "Česká liga" : tiket.Skóre = "2:1"
        dataTiketu.Rows.Add(tiket)
    End Sub

    <Fact>
    Public Sub SavedTicketsComeBackWithTheirProfit()
        File.Delete(soubor)
        Try
            Using f As New Form, evidence As New EvidenceTiketu
                f.Controls.Add(evidence)
                f.Show()
                Pridej("Plzeň – Brno", 2.5, 100, True, False, "Čtvrtý gól, řízený")
                Pridej("Baník – Slavia", 1.8, 50, False, True, "Žádný")
                Pridej("Zlín – Jihlava", 3, 20, False, False)
                evidence.ToolStripUlozit.PerformClick()
                dataTiketu.Clear()
                evidence.Nacti()
            End Using
            Assert.Equal(3, dataTiketu.Rows.Count)
            Dim vyhra = dataTiketu(0), prohra = dataTiketu(1), prazdny = dataTiketu(2)
            Assert.Equal({"Plzeň – Brno", "Kurzař", "Čtvrtý gól, řízený", "Česká liga", "2:1"}, {vyhra.Událost, vyhra.Sázkovka, vyhra.Poznámka, vyhra.Soutěž, vyhra.Skóre})
            Assert.Equal({"250,00", "150,00", "90,00", "-50,00", "60,00", "0,00"}, {Format(vyhra.Možná_výhra, "0.00"), Format(vyhra.Zisk, "0.00"), Format(prohra.Možná_výhra, "0.00"), Format(prohra.Zisk, "0.00"), Format(prazdny.Možná_výhra, "0.00"), Format(prazdny.Zisk, "0.00")})
            Assert.Equal({Date.Today, New Date(2024, 5, 18)}, {prohra.Datum, prohra.Datum_hry})
            Assert.True(prohra.Prohra And Not prohra.Výhra)
            For Each sloupec In {"Poznámka", "Tip", "Soutěž", "Skóre"}
                Assert.Equal("", prazdny(sloupec).ToString())
            Next
            ' The file's IDs are 1 to 3, and a new ticket gets none of them.
            Assert.Equal({1, 2, 3}, {vyhra.ID, prohra.ID, prazdny.ID})
            Assert.True(dataTiketu.NewTabulkaTiketRow().ID > 3)
        Finally
            dataTiketu.Clear()
            File.Delete(soubor)
        End Try
    End Sub

    <Fact>
    Public Sub ReportListsTheTickets()
        Pridej("Plzeň – Brno", 2.5, 100, True, False)
        Pridej("Baník – Slavia", 1.8, 50, False, True)
        Try
            Using report As New Form_Report
                report.Show()
                Dim mrizka = System.Linq.Enumerable.OfType(Of DataGridView)(report.ReportViewer1.Controls).Single()
                Assert.Equal(2, mrizka.Rows.Count)
                Assert.Equal("Baník – Slavia", mrizka.Rows(1).Cells("Událost").Value)
                Assert.Equal(15, mrizka.Columns.Count)
                report.Close()
            End Using
        Finally
            dataTiketu.Clear()
        End Try
    End Sub
End Class
