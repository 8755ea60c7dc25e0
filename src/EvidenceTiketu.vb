''' <summary>
''' The tickets in a grid bound to dataTiketu; they are kept in tikety.dat beside the program.
''' </summary>
Public Class EvidenceTiketu

    Private ReadOnly soubor As String = IO.Path.Combine(Application.StartupPath, "tikety.dat")

    Private Sub EvidenceTiketu_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Nacti()
        Navaz()
    End Sub

    ''' <summary>
    ''' The empty ticket at the table's end that the next ticket is typed into: the grid has no new-row
    ''' line of its own, because Mono's throws when a ticket is typed into it.
    ''' </summary>
    Private prazdny As DataRow

    ''' <summary>
    ''' Bound here, not in InitializeComponent: the module creates this control before dataTiketu.
    ''' </summary>
    Private Sub Navaz()
        DataGridView1.DataSource = dataTiketu
        DataGridView1.Columns("ID").ReadOnly = True
        ' Opened again, the control still has its empty ticket; the save drops it.
        If prazdny Is Nothing OrElse prazdny.RowState = DataRowState.Detached Then PridejPrazdny()
    End Sub

    Private Sub PridejPrazdny()
        prazdny = dataTiketu.NewRow()
        dataTiketu.Rows.Add(prazdny)
    End Sub

    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If CType(DataGridView1.Rows(e.RowIndex).DataBoundItem, DataRowView).Row Is prazdny Then PridejPrazdny()
    End Sub

    ''' <summary>
    ''' Gives the columns defaults, so that no typed column of a new row is DBNull, then reads the file.
    ''' </summary>
    Friend Sub Nacti()
        For Each sloupec As DataColumn In dataTiketu.Columns
            Select Case sloupec.DataType
                Case GetType(String) : sloupec.DefaultValue = ""
                Case GetType(Single) : sloupec.DefaultValue = 0.0!
                Case GetType(Boolean) : sloupec.DefaultValue = False
                Case GetType(Date) : sloupec.DefaultValue = Date.Today
            End Select
        Next
        ' 1024 bytes hold the longest record that the columns' MaxLength allow.
        FileOpen(1, soubor, OpenMode.Random, , , 1024)
        zaznamTiket.NactiTabulku()
        FileClose(1)
    End Sub

    Private Sub ToolStripUlozit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripUlozit.Click
        DataGridView1.EndEdit()
        BindingContext(dataTiketu).EndCurrentEdit()
        ' Unbound while saving: Mono's grid adds empty rows of its own when the table changes.
        DataGridView1.DataSource = Nothing
        ' UlozTabulku writes each row to the slot of its ID. Deleted rows go, and the rest are numbered
        ' from 1 in ID order, because the dropped empty tickets used up IDs and would leave a gap
        ' (an empty record, which NactiTabulku reads as ID 0).
        dataTiketu.AcceptChanges()
        Dim cislo As Integer = 0
        For Each tiket As DSarkarDataSet.TabulkaTiketRow In dataTiketu.Select("", "ID")
            ' A cell emptied in the grid, or an empty text read back from the file, is DBNull.
            For Each sloupec As DataColumn In dataTiketu.Columns
                If tiket.IsNull(sloupec) Then tiket(sloupec) = sloupec.DefaultValue
            Next
            ' A row with neither event nor stake is an empty ticket left for the next one.
            If tiket.Událost = "" AndAlso tiket.Vklad = 0 Then
                tiket.Delete()
                Continue For
            End If
            cislo += 1
            tiket.ID = cislo
            tiket.Možná_výhra = tiket.Vklad * tiket.Celkový_kurz
            If tiket.Výhra Then
                tiket.Zisk = tiket.Možná_výhra - tiket.Vklad
            ElseIf tiket.Prohra Then
                tiket.Zisk = -tiket.Vklad
            Else
                tiket.Zisk = 0
            End If
        Next
        dataTiketu.AcceptChanges()
        If IO.File.Exists(soubor) Then IO.File.Delete(soubor)
        FileOpen(1, soubor, OpenMode.Random, , , 1024)
        For i As Integer = 1 To dataTiketu.Rows.Count
            zaznamTiket.UlozTabulku(i)
        Next
        FileClose(1)
        Navaz()
    End Sub

    Private Sub ToolStripPrehled_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripPrehled.Click
        Using report As New Form_Report
            report.ShowDialog()
        End Using
    End Sub
End Class
