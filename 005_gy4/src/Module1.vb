''' <summary>
''' Fills the 30 by 30 console yellow one cell at a time, paints a blue rectangle over part of it,
''' then waits for Enter.
''' </summary>
Module Module1

    Dim I, J As Integer
    Sub Main()
        Console.Title = "Téglalap"
        Console.WindowHeight = 30
        Console.WindowWidth = 30

        Console.BackgroundColor = ConsoleColor.Yellow
        For I = 0 To 29
            For J = 0 To 29
                Console.CursorLeft = I
                Console.CursorTop = J
                Console.Write(" ")
            Next
        Next

        Console.BackgroundColor = ConsoleColor.Blue
        ' Inclusive bounds give a block 18 columns wide and 16 rows tall.
        For I = 8 To 25
            For J = 5 To 20
                Console.CursorLeft = I
                Console.CursorTop = J
                Console.Write(" ")
            Next
        Next

        Console.ReadLine()
    End Sub

End Module
