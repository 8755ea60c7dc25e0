Public Class SpekulaceNaPokles
    Inherits UserControl

    Public Sub New()
        Name = "SpekulaceNaPokles"
    End Sub
End Class
