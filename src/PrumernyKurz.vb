Public Class PrumernyKurz
    Inherits UserControl

    Public Sub New()
        Name = "PrumernyKurz"
    End Sub
End Class
