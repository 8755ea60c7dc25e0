Public Class vzkazy

    Public Sub New()
        InitializeComponent()
        ' Not top-level, so that FormHlavni's FlowLayoutPanel1 can hold it, and shown there at once.
        TopLevel = False
        Visible = True
    End Sub

    Private Sub vzkazy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Navigation errors are swallowed, and the form then opens empty.
        Try
            WebBrowser1.Navigate("http://www.tipy.example/vzkazy.html")
        Catch ex As Exception
        End Try
    End Sub
End Class
