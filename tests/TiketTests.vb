Public Class TiketTests

    Private Shared ReadOnly soubor As String = Path.Combine(Application.StartupPath, "tikety.dat")

    ''' <summary>
    ''' Adds a ticket with the column defaults and the given values. With a grid, the event is typed
    ''' into its last row, the empty ticket, as the user does, and the rest is set on that ticket.
    ''' </summary>
    Private Shared Sub Pridej(ByVal udalost As String, ByVal kurz As Single, ByVal vklad As Single, ByVal vyhra As Boolean, ByVal prohra As Boolean, Optional ByVal poznamka As String = "", Optional ByVal mrizka As DataGridView = Nothing)
        Dim tiket As DSarkarDataSet.TabulkaTiketRow
        If mrizka Is Nothing Then
            tiket = dataTiketu.NewTabulkaTiketRow()
        Else
            mrizka.CurrentCell = mrizka.Rows(mrizka.Rows.Count - 1).Cells("Událost")
            mrizka.BeginEdit(True)
            mrizka.EditingControl.Text = udalost
            mrizka.EndEdit()
            tiket = CType(mrizka.CurrentRow.DataBoundItem, Data.DataRowView).Row
        End If
        tiket.Událost = udalost : tiket.Celkový_kurz = kurz : tiket.Vklad = vklad
        tiket.Výhra = vyhra : tiket.Prohra = prohra : tiket.Datum_hry = New Date(2024, 5, 18)
        If poznamka <> "" Then tiket.Sázkovka = "Kurzař" : tiket.Poznámka = poznamka : tiket.Tip = "1" : tiket.Soutěž = "Česká liga" : tiket.Skóre = "2:1"
        If mrizka Is Nothing Then dataTiketu.Rows.Add(tiket)
    End Sub

    <Fact>
    Public Sub SavedTicketsComeBackWithTheirProfit()
        File.Delete(soubor)
        Try
            Using f As New Form, evidence As New EvidenceTiketu
                f.Controls.Add(evidence)
                f.Show()
                Pridej("Plzeň – Brno", 2.5, 100, True, False, "Čtvrtý gól, řízený", evidence.DataGridView1)
                Pridej("Baník – Slavia", 1.8, 50, False, True, "Žádný", evidence.DataGridView1)
                Pridej("Zlín – Jihlava", 3, 20, False, False, , evidence.DataGridView1)
                evidence.ToolStripUlozit.PerformClick()
                ' The saved tickets and one empty ticket below them.
                Assert.Equal({"Plzeň – Brno", "Baník – Slavia", "Zlín – Jihlava", ""}, evidence.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("Událost").Value.ToString()))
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
        ' The empty ticket that the ticket record keeps to type into is not listed.
        dataTiketu.Rows.Add(dataTiketu.NewRow())
        Try
            Using report As New Form_Report
                report.Show()
                Dim mrizka = report.ReportViewer1.Controls.OfType(Of DataGridView)().Single()
                Assert.Equal(2, mrizka.Rows.Count)
                Assert.Equal("Baník – Slavia", mrizka.Rows(1).Cells("Událost").Value)
                ' The ticket record's grid, on the table's own view, still shows the empty ticket.
                Assert.Equal(3, dataTiketu.DefaultView.Count)
                Assert.Equal(15, mrizka.Columns.Count)
                report.Close()
            End Using
        Finally
            dataTiketu.Clear()
        End Try
    End Sub
End Class
