''' <summary>
''' Asks for a name on the console, echoes it back, then waits for Enter before exiting.
''' </summary>
Module Module1

    Dim Név As String


    Sub Main()

        Console.Write("Név: ")
        Név = Console.ReadLine()

        Console.Write("A neved: ")
        Console.WriteLine(Név)
        Console.WriteLine("Enter: vége")
        ' Input is discarded; this read only pauses until Enter.
        Console.ReadLine()
    End Sub

End Module
