' Stand-in for the web servers that the program reaches (the version file verzeSa.txt and the
' messages page vzkazy.html). The program is pointed at it through http_proxy, so no URL in the code
' changes: a GET for any host is answered with the file of that name from the folder given.
' Use: Server.exe PORT FOLDER
Module Server

    Sub Main(ByVal args As String())
        Dim slozka As String = Path.GetFullPath(args(1))
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://+:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Serving " & slozka & " on port " & args(0))
        Do
            Dim kontext As HttpListenerContext = listener.GetContext()
            Dim soubor As String = Path.Combine(slozka, Path.GetFileName(kontext.Request.Url.AbsolutePath))
            Dim odpoved As HttpListenerResponse = kontext.Response
            If kontext.Request.HttpMethod = "GET" AndAlso File.Exists(soubor) Then
                Dim obsah As Byte() = File.ReadAllBytes(soubor)
                If soubor.EndsWith(".html") Then odpoved.ContentType = "text/html; charset=utf-8"
                odpoved.ContentLength64 = obsah.Length
                odpoved.OutputStream.Write(obsah, 0, obsah.Length)
            Else
                odpoved.StatusCode = 404
            End If
            odpoved.Close()
        Loop
    End Sub
End Module
