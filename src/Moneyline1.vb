Public Class Moneyline1
    Inherits UserControl

    Public Sub New()
        Name = "Moneyline1"
    End Sub
End Class
