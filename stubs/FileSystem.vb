' Stand-in for one member of Visual Basic's run-time library that fails under Mono 6.8:
' FileSystem.DeleteFile(file, UIOption, RecycleOption) looks for a directory there and throws,
' so the version check always failed. My.Computer.FileSystem is shadowed by this class, so the
' program's calls stay as they are written; ReadAllText, reached through it too, hands on to System.IO.
Namespace My

    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem As New FileSystemProxy
    End Class

    Friend Class FileSystemProxy

        ''' <summary>
        ''' Deletes the file for good (there is no recycle bin here); a missing file throws, as in the library.
        ''' </summary>
        Public Sub DeleteFile(ByVal file As String, ByVal showUI As FileIO.UIOption, ByVal recycle As FileIO.RecycleOption)
            If Not IO.File.Exists(file) Then Throw New IO.FileNotFoundException("Soubor nebyl nalezen.", file)
            IO.File.Delete(file)
        End Sub

        Public Function ReadAllText(ByVal file As String) As String
            Return IO.File.ReadAllText(file)
        End Function
    End Class
End Namespace
