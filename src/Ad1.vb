''' <summary>
''' Returns a random whole number from the minimum up to just below the maximum.
''' </summary>
Public Class Ad1
    Inherits Aktualizace1

    Public Function generujCislo(ByVal _intMaxCislo As Integer, ByVal _intMinCislo As Integer)

        Randomize()
        Return Fix(Rnd() * (_intMaxCislo - _intMinCislo) + _intMinCislo)
    End Function

    Public Sub start()
    End Sub

End Class
