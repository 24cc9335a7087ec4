''' <summary>
''' Holds three parallel public arrays; one index links each entry's Név, Magasság and Fiú values,
''' so their lengths must stay equal.
''' </summary>
Public Module Adat
Public Név() As String = {"Aliz", "Béla", "Cili", "Dani", "Ernő"}
Public Magasság() As Integer = {165, 175, 168, 172, 175}
Public Fiú() As Boolean = {False, True, False, True, True}
End Module
