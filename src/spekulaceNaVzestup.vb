Public Class spekulaceNaVzestup
    Inherits UserControl

    Public Sub New()
        Name = "spekulaceNaVzestup"
    End Sub
End Class
