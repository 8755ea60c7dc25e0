Public Class inverzniKurz
    Inherits UserControl

    Public Sub New()
        Name = "inverzniKurz"
    End Sub
End Class
