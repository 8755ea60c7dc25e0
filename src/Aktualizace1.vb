''' <summary>
''' Checks for an update by downloading a small text file from souborNaWWW to the local path
''' SouborSVerzi. It reads a version and three numbers from fixed character positions in that file
''' and compares the version with VerzeJakaMaByt. Those three properties must be set before
''' zjistiAktualizaci is called, and its results are then read through the read-only properties. The
''' last-start date is loaded from My.Settings when the object is created, and
''' PosledniSPusteniDnesniDatum replaces it with today's date.
''' </summary>
Public Class Aktualizace1

    Private m_verze As String
    Private m_nacistWWW As Byte
    Private m_generujMin As Byte
    Private m_generujMax As Byte
    Private m_aktualizaceJe As Boolean = True
    Private m_aktualizaceNelzeZjistit As Boolean = False
    ''' <summary>
    ''' Read once, when the object is created; CDate needs the stored string setting to hold a valid
    ''' date, or creating the object fails.
    ''' </summary>
    Private m_posledniSPusteni As Date = CDate(My.Settings.PosledniSpusteni)
    Private m_verzeJakaMaByt As String
    Private m_souborSVerzi As String
    Private m_souborNaWWW As String

    Public ReadOnly Property nacistWWW() As Byte
        Get
            Return m_nacistWWW
        End Get
    End Property
    Public ReadOnly Property generujMin() As Byte
        Get
            Return m_generujMin
        End Get
    End Property
    Public ReadOnly Property generujMax() As Byte
        Get
            Return m_generujMax
        End Get
    End Property
    Public ReadOnly Property aktualizaceJe() As Boolean
        Get
            Return m_aktualizaceJe
        End Get
    End Property
    Public ReadOnly Property aktualizaceNelzeZjistit() As Boolean
        Get
            Return m_aktualizaceNelzeZjistit
        End Get
    End Property
    Public ReadOnly Property posledniSpusteni() As Date
        Get
            Return m_posledniSPusteni
        End Get
    End Property

    Public Property VerzeJakaMaByt() As String
        Get
            Return m_verzeJakaMaByt
        End Get
        Set(ByVal value As String)
            m_verzeJakaMaByt = value
        End Set
    End Property

    Public Sub PosledniSPusteniDnesniDatum()
        ' Stored as a string, the form that the field initializer converts back with CDate.
        My.Settings.PosledniSpusteni = CStr(Now.Date)
    End Sub
    Public Property SouborSVerzi() As String
        Get
            Return m_souborSVerzi
        End Get

        Set(ByVal value As String)
            m_souborSVerzi = value
        End Set
    End Property

    Public Property souborNaWWW() As String
        Get
            Return m_souborNaWWW
        End Get
        Set(ByVal value As String)
            m_souborNaWWW = value
        End Set
    End Property


    Public ReadOnly Property verzeJakaJeAktualni() As String
        Get
            Return m_verze
        End Get
    End Property

    Sub zjistiAktualizaci()

        Dim obsah As String

        Try
            ' Clears any leftover copy, because DownloadFile without overwrite fails when the
            ' target already exists; the empty catch ignores a missing file.
            My.Computer.FileSystem.DeleteFile(m_souborSVerzi, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
        Catch ex As Exception
        End Try

        Try
            My.Computer.Network.DownloadFile(m_souborNaWWW, m_souborSVerzi)
            obsah = My.Computer.FileSystem.ReadAllText(m_souborSVerzi)

            ' Fixed layout with character 4 skipped: for the contents "1.32;1205" the version is
            ' "1.32", nacistWWW is 1, generujMax is 20 and generujMin is 5. Contents shorter than
            ' nine characters, or non-digits at these places, raise an error that is handled
            ' below.
            m_verze = obsah.Substring(0, 4)
            m_nacistWWW = CByte(obsah.Substring(5, 1))
            m_generujMax = CByte(obsah.Substring(6, 2))
            m_generujMin = CByte(obsah.Substring(8, 1))
            ' Any difference, not just a higher version, counts as an update.
            If m_verze = m_verzeJakaMaByt Then
                m_aktualizaceJe = False
            Else
                m_aktualizaceJe = True
            End If
            My.Computer.FileSystem.DeleteFile(m_souborSVerzi, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)


        Catch ex As Exception
            ' Reached on any failure to download, read or parse the file; either answer ends the
            ' program with End, and Yes first opens the web page.
            m_aktualizaceNelzeZjistit = True
            m_aktualizaceJe = False
            If MsgBox("Nepodařilo se zjistit aktualizaci," & vbCrLf & "přejít na stránku www.tipy.example", MsgBoxStyle.YesNo, "Nelze zjistit aktualizaci") = MsgBoxResult.Yes Then
                Process.Start("http://tipy.example")
                End
            Else
                End
            End If
        End Try


    End Sub

End Class
