''' <summary>
''' Sets FormHlavni's window title in Czech or in English.
''' </summary>
Public Class Jazyk1


    Public Sub cesky()
        With FormHlavni
            .Text = "Sázkař 1.32"
        End With
    End Sub

    Public Sub anglicky()
        With FormHlavni
            .Text = "Better 1.32"
        End With
    End Sub


End Class
