' Shares three parallel five-element arrays; entries at the same index belong together, so their
' lengths must match.
Namespace gy2

Public Module Adat

    Public Név() As String = {"Aliz", "Béla", "Cili", "Dani", "Ernő"}
    Public Magasság() As Integer = {165, 175, 168, 172, 175}
    Public Fiú() As Boolean = {False, True, False, True, True}

End Module

End Namespace
