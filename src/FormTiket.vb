Public Class FormTiket
    Inherits Form
End Class
