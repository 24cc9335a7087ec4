''' <summary>
''' The single letters of the Hungarian alphabet in alphabetical order; NagyABC(I) is the capital of
''' KisABC(I).
''' </summary>
Public Module ABC
    Public KisABC() As Char = {"a"c, "á"c, "b"c, "c"c, "d"c, "e"c, "é"c, "f"c, "g"c, "h"c, "i"c, "í"c,
                               "j"c, "k"c, "l"c, "m"c, "n"c, "o"c, "ó"c, "ö"c, "ő"c, "p"c, "q"c, "r"c,
                               "s"c, "t"c, "u"c, "ú"c, "ü"c, "ű"c, "v"c, "w"c, "x"c, "y"c, "z"c}
    Public NagyABC() As Char = {"A"c, "Á"c, "B"c, "C"c, "D"c, "E"c, "É"c, "F"c, "G"c, "H"c, "I"c, "Í"c,
                                "J"c, "K"c, "L"c, "M"c, "N"c, "O"c, "Ó"c, "Ö"c, "Ő"c, "P"c, "Q"c, "R"c,
                                "S"c, "T"c, "U"c, "Ú"c, "Ü"c, "Ű"c, "V"c, "W"c, "X"c, "Y"c, "Z"c}
End Module
