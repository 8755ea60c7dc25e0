' Holds program-wide shared state: the chosen language, the ticket DataTable dataTiketu, shared
' EvidenceTiketu and Ad1 instances, several enums and a helper that colours result labels. The
' zaznamTikety structure moves tickets between dataTiketu and a random-access file that must
' already be open as file number 1. UlozTabulku copies one row into the structure's fields and
' writes it, while NactiTabulku reads records in order and appends them as rows. Both methods use
' the module variable zaznamTiket as the FilePut and FileGet buffer.
Option Explicit On

Module Deklarace


    Public _zvolenyJazyk As String
    Public zprava As String

    Public zaznamTiket As zaznamTikety
    Structure zaznamTikety
        Public _id As Integer
        Public _udalost As String
        Public _sazkovka As String
        Public _poznamka As String
        Public _tip As String
        Public _soutez As String
        Public _skore As String
        Public _celkovyKurz As Single
        Public _vklad As Single
        Public _zisk As Single
        Public _moznaVyhra As Single
        Public _datum As Date
        Public _datumHry As Date
        Public _uzavren As Boolean
        Public _vyhra As Boolean
        Public _prohra As Boolean

        ''' <summary>
        ''' The fields set here belong to the instance the method is called on, but FilePut writes
        ''' zaznamTiket, so the row reaches the file only when the call is zaznamTiket.UlozTabulku.
        ''' </summary>
        Public Sub UlozTabulku(ByVal radek As Integer)
            Dim zaznam As DataRow
            ' radek counts from 1, so radek 1 is Rows(0).
            zaznam = dataTiketu.Rows(radek - 1)


            _id = CInt(zaznam.Item("ID"))
            _udalost = CStr(zaznam.Item("Událost"))
            _datum = CDate(zaznam.Item("Datum"))
            _zisk = CSng(zaznam.Item("Zisk"))
            _vklad = CSng(zaznam.Item("Vklad"))
            _celkovyKurz = CSng(zaznam.Item("Celkový kurz"))
            _sazkovka = CStr(zaznam.Item("Sázkovka"))
            _poznamka = zaznam.Item("Poznámka").ToString
            _tip = zaznam.Item("Tip").ToString
            _vyhra = CBool(zaznam.Item("Výhra"))
            _prohra = CBool(zaznam.Item("Prohra"))
            _soutez = zaznam.Item("Soutěž").ToString
            _skore = zaznam.Item("Skóre").ToString
            _moznaVyhra = CSng(zaznam.Item("Možná výhra"))
            _datumHry = CDate(zaznam.Item("Datum hry"))


            Try
                ' The record number is the ticket ID, so ID 7 goes to record 7 and overwrites
                ' whatever was there; an ID below 1 fails and shows the message.
                FilePut(1, zaznamTiket, _id)
            Catch : MsgBox("Nelze uložit zaznam")
            End Try
            ' Marks every row unchanged, whether or not the write succeeded.
            dataTiketu.AcceptChanges()
        End Sub
        Public Sub NactiTabulku()
            Dim citac As Integer = 1
            Dim zaznam As DataRow
            Try
                ' Reads records 1, 2, 3 and so on until the end of the file; any read or
                ' conversion error ends the loop silently and keeps the rows already added.
                While Not EOF(1)
                    FileGet(1, zaznamTiket, citac)
                    citac += 1

                    ' The row values come from this instance's fields, which FileGet filled only
                    ' when the call is zaznamTiket.NactiTabulku.
                    zaznam = dataTiketu.NewRow()
                    zaznam.Item("ID") = _id
                    zaznam.Item("Událost") = _udalost
                    zaznam.Item("Datum") = _datum
                    zaznam.Item("Zisk") = _zisk
                    zaznam.Item("Vklad") = _vklad
                    zaznam.Item("Celkový kurz") = _celkovyKurz
                    zaznam.Item("Sázkovka") = _sazkovka
                    zaznam.Item("Poznámka") = _poznamka
                    zaznam.Item("Tip") = _tip
                    zaznam.Item("Výhra") = _vyhra
                    zaznam.Item("Prohra") = _prohra
                    zaznam.Item("Soutěž") = _soutez
                    zaznam.Item("Skóre") = _skore
                    zaznam.Item("Možná výhra") = _moznaVyhra
                    zaznam.Item("Datum hry") = _datumHry

                    dataTiketu.Rows.Add(zaznam)
                End While
            Catch ex As Exception
            End Try
            dataTiketu.AcceptChanges()
        End Sub

    End Structure

    Public controlZobraz1 As New EvidenceTiketu


    Public Enum napoveda
        dvojtip = 0
        prevodKurz
        prumernyKurz
        SpekulaceNaPokles
        SpekulaceNaVzestup
        Surebet
        ValueBet
        VypocetKurzu
        Moneyline
    End Enum
    ''' <summary>
    ''' Starts at 1, so cesky is 1 and anglicky is 2; a value of zero matches neither.
    ''' </summary>
    Public Enum L
        cesky = 1
        anglicky
    End Enum
    Public Enum barva
        zelena = 1
        cervena
        zadna
    End Enum
    ''' <summary>
    ''' Colours a result label: a good result (zelena) light green, a bad one (cervena) red, none (zadna)
    ''' the default.
    ''' </summary>
    Public Sub obarvi(ByVal vysledek As Label, ByVal jak As barva)
        Select Case jak
            Case barva.zelena : vysledek.BackColor = Color.LightGreen
            Case barva.cervena : vysledek.BackColor = Color.LightCoral
            Case Else : vysledek.ResetBackColor()
        End Select
    End Sub
    Public Structure kurzy1
        Public _1 As Single
        Public _0 As Single
        Public _2 As Single
    End Structure

    Public help As Byte
    Public _sinSoucetVsech As Single

    Public _aktualizaceNelzeZjistit As Boolean = False
    ''' <summary>
    ''' Ad1 inherits Aktualizace1, so this single instance also carries the update-check state, and
    ''' creating it reads the last-start setting.
    ''' </summary>
    Public ad As New Ad1


    Public dataTiketu As New DSarkarDataSet.TabulkaTiketDataTable

End Module
