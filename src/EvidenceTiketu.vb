Public Class EvidenceTiketu
    Inherits UserControl

    Public Sub New()
        Name = "EvidenceTiketu"
    End Sub
End Class
