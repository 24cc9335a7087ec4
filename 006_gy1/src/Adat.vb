''' <summary>
''' Three public arrays of equal length run in parallel, so one shared index ties each entry's name,
''' integer and flag together.
''' </summary>
Public Module Diákok

    Public Név() As String = {"Aliz", "Béla", "Cili", "Dani", "Ernő"}
    Public Magasság() As Integer = {165, 175, 168, 172, 175}
    Public Fiú() As Boolean = {False, True, False, True, True}

End Module
