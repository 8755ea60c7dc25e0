Public Class VypocetKurzu
    Inherits UserControl

    Public Sub New()
        Name = "VypocetKurzu"
    End Sub
End Class
