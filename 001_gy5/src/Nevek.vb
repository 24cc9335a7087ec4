''' <summary>
''' Holds one shared, module-level array of Hungarian given names that any code in the project can
''' read by index without creating an object.
''' </summary>
Public Module Nevek
    ''' <summary>
    ''' The array has 89 entries, so valid indices run from 0 to 88; for example, Név(0) is "Adél"
    ''' and Név(88) is "Zsuzsa". The field is Public and not ReadOnly, so any caller can reassign it
    ''' or change its elements.
    ''' </summary>
    Public Név() As _
  String = {"Adél", "Alexandra", "Aliz", "Ambrus", _
  "András", "Anikó", "Anna", "Antal", "Attila", _
  "Balázs", "Barbara", "Bea", "Bella", "Bence", _
  "Betti", "Boglárka", "Borbála", "Cili", "Csaba", _
  "Csilla", "Dezső", "Dorina", "Edina", "Elvira", _
  "Elza", "Erik", "Erika", "Ernő", "Erzsébet", _
  "Etelka", "Ferenc", "Flóra", "Fruzsina", "Gabriella", _
  "Gergely", "Gergő", "Henrik", "Hermina", "Hilda", _
  "Ibolya", "Ildikó", "Ilona", "Ingrid", "István", _
  "Ivett", "Jakab", "Janka", "Jenő", "Judit", "Kamilla", _
  "Karina", "Károly", "Katalin", "Kinga", "Klára", _
  "Klaudia", "Kristóf", "Krisztián", "Krisztina", _
  "Laura", "Lehel", "Lilla", "Liza", "Magdolna", _
  "Marcell", "Melinda", "Mihály", "Miklós", "Milán", _
  "Natália", "Olivér", "Oszkár", "Rita", "Rozália", _
  "Soma", "Szabolcs", "Szilvia", "Tamara", "Tamás", _
  "Vera", "Viktor", "Viktória", "Vilma", "Viola", _
  "Virág", "Vivien", "Zsolt", "Zsombor", "Zsuzsa"}
End Module
