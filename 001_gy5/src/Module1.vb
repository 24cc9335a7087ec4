''' <summary>
''' Reads a name from the console, echoes it back, then waits for keypresses until q or Q ends the
''' program.
''' </summary>
Module Module1

    Dim Név As String
    Dim Be As ConsoleKeyInfo

    Sub Main()
        Console.Clear()
        Console.Write("Név: ")
        Név = Console.ReadLine
        Console.Write("A neved: ")
        Console.WriteLine(Név)
        Console.WriteLine("Q vagy q: VÉGE! ")
        Do
            ' ReadKey shows each pressed key, and any key other than q or Q just waits again.
            Be = Console.ReadKey
        Loop Until Be.KeyChar = "q" Or Be.KeyChar = "Q"
    End Sub

End Module
