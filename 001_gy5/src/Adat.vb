''' <summary>
''' Holds three parallel five-element arrays, so each index pairs one name with its integer and
''' boolean.
''' </summary>
Public Module Adat
    Public Név() As String = {"Aliz", "Béla", "Cili", "Dani", "Ernő"}
    Public Magasság() As Integer = {165, 175, 168, 172, 175}
    Public Fiú() As Boolean = {False, True, False, True, True}
End Module
