Public Class ValueBet
    Inherits UserControl

    Public Sub New()
        Name = "ValueBet"
    End Sub
End Class
