<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Checks Ad1's update check against a local version file and the date stored at closing.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Runs the version check on a version file holding text; the file is fetched through a file: URL.
    ''' </summary>
    Private Shared Function Zjisti(ByVal text As String) As Ad1
        Dim naWWW As String = Path.GetTempFileName()
        File.WriteAllText(naWWW, text)
        ' A file: URL of a temporary file stands for the version file on the web, and SouborSVerzi
        ' points into the temporary folder.
        Dim ad As New Ad1 With {.VerzeJakaMaByt = "1.43", .SouborSVerzi = Path.Combine(Path.GetTempPath(), "verzeSa-test.txt"), .souborNaWWW = New Uri(naWWW).AbsoluteUri}
        ad.zjistiAktualizaci()
        File.Delete(naWWW)
        ' The check must not leave the file at SouborSVerzi behind.
        Assert.False(File.Exists(ad.SouborSVerzi))
        Return ad
    End Function

    <Fact>
    Public Sub SameVersionGivesNoUpdateAndTheValues()
        Dim ad As Ad1 = Zjisti("1.43 1203")
        Assert.False(ad.aktualizaceJe)
        Assert.False(ad.aktualizaceNelzeZjistit)
        Assert.Equal(New Byte() {1, 20, 3}, New Byte() {ad.nacistWWW, ad.generujMax, ad.generujMin})
    End Sub

    <Fact>
    Public Sub OtherVersionGivesAnUpdate()
        ' A version other than 1.43 counts as an update.
        Assert.True(Zjisti("1.50 1203").aktualizaceJe)
    End Sub

    <Fact>
    Public Sub ClosingStoresTodayForTheNextStart()
        ad.PosledniSPusteniDnesniDatum()
        Assert.Equal(Today, New Aktualizace1().posledniSpusteni)
    End Sub
End Class
