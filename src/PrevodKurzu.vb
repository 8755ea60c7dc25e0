Public Class PrevodKurzu
    Inherits UserControl

    Public Sub New()
        Name = "PrevodKurzu"
    End Sub
End Class
