Public Class surebet
    Inherits UserControl

    Public Sub New()
        Name = "surebet"
    End Sub
End Class
