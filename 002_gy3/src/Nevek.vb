''' <summary>
''' A module that exposes one shared, publicly writable array of Hungarian given names for other
''' code to read.
''' </summary>
Public Module Nevek
    ''' <summary>
    ''' The array is zero-based and its names appear in alphabetical order. It is neither ReadOnly
    ''' nor a constant, so any code can replace the whole array or change single entries, and later
    ''' readers see those changes.
    ''' </summary>
    Public Név() As String = New String() {"Adél", "Alexandra", "Aliz", "Ambrus", "András", "Anikó", "Anna", "Antal", "Attila", "Balázs", "Barbara", "Bea", "Bella", "Bence", "Betti", "Boglárka", "Borbála", "Cili", "Csaba", "Csilla", "Dezső", "Dorina", "Edina", "Elvira", "Elza", "Erik", "Erika", "Ernő", "Erzsébet", "Etelka", "Ferenc", "Flóra", "Fruzsina", "Gabriella", "Gergely", "Gergő", "Henrik", "Hermina", "Hilda", "Ibolya", "Ildikó", "Ilona", "Ingrid", "István", "Ivett", "Jakab", "Janka", "Jenő", "Judit", "Kamilla", "Karina", "Károly", "Katalin", "Kinga", "Klára", "Klaudia", "Kristóf", "Krisztián", "Krisztina", "Laura", "Lehel", "Lilla", "Liza", "Magdolna", "Marcell", "Melinda", "Mihály", "Miklós", "Milán", "Natália", "Olivér", "Oszkár", "Rita", "Rozália", "Soma", "Szabolcs", "Szilvia", "Tamara", "Tamás", "Vera", "Viktor", "Viktória", "Vilma", "Viola", "Virág", "Vivien", "Zsolt", "Zsombor", "Zsuzsa"}
End Module
