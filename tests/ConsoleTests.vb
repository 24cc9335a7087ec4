Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>The console programs, each run as gy*.exe in a terminal of its own.</summary>
Public Class ConsoleTests

    <Fact>
    Public Sub Gy5EchoesTheNameAndEndsOnlyOnQ()
        Using terminal As New Terminal(GetType(gy5.Adat).Assembly)
            terminal.WaitFor("Név: ")
            terminal.Type("Kata" & vbLf)
            terminal.WaitFor("A neved: Kata")
            terminal.WaitFor("Q vagy q: VÉGE! ")
            terminal.Type("x")
            ' Waits one and a half seconds so that, had "x" ended the program, it would have
            ' exited before Running is checked; only Q or q may end it.
            Threading.Thread.Sleep(1500)
            Assert.True(terminal.Running, "x ended it")
            terminal.Type("q")
            Assert.Equal(0, terminal.ExitCode())
        End Using
    End Sub

    <Fact>
    Public Sub Gy2SaysThatItRuns()
        Using terminal As New Terminal(GetType(gy2.Nevek).Assembly)
            ' ExitCode waits for the exit and joins the reader thread, so Output holds everything
            ' gy2 wrote by the time it is searched.
            Assert.Equal(0, terminal.ExitCode())
            Assert.Contains("Konzolalkalmazás fut", terminal.Output)
        End Using
    End Sub

    ''' <summary>
    ''' Replays what gy4 wrote, the cursor moves (ESC[row;colH), background colours (ESC[4Nm) and
    ''' spaces, on a grid of background colours: 3 is yellow, 4 is blue.
    ''' </summary>
    <Fact>
    Public Sub Gy4PaintsTheBlueBlockOnTheYellowSquareAndEndsOnEnter()
        ' With 40 rows the terminal is 40 by 80, the size of the cells grid below.
        Using terminal As New Terminal(GetType(gy4.Adat).Assembly, 40)
            terminal.WaitFor(Chr(27) & "]0;Téglalap")
            terminal.WaitFor(Chr(27) & "[44m")
            ' Enter is typed only after the blue background sequence has appeared in the output.
            terminal.Type(vbLf)
            Assert.Equal(0, terminal.ExitCode())
            Dim cells(39, 79) As Integer, row, column, colour As Integer
            ' Singleline lets the final dot take newlines too; other escape sequences are matched
            ' whole, so their letters are never counted as text.
            For Each part As Match In Regex.Matches(terminal.Output, "\x1b\[(\d+);(\d+)H|\x1b\[4(\d)m|\x1b\[[^A-Za-z]*[A-Za-z]|\x1b.|.", RegexOptions.Singleline)
                If part.Groups(1).Success Then
                    ' Escape positions count from 1, so ESC[6;9H puts the cursor at row 5, column
                    ' 8 of the grid.
                    row = CInt(part.Groups(1).Value) - 1
                    column = CInt(part.Groups(2).Value) - 1
                ElseIf part.Groups(3).Success Then
                    colour = CInt(part.Groups(3).Value)
                ElseIf part.Value = " " Then
                    ' Only a space paints a cell and moves one column right; other characters
                    ' leave the grid and the cursor as they are.
                    cells(row, column) = colour
                    column += 1
                End If
            Next
            For row = 0 To 29
                For column = 0 To 29
                    Dim blue As Boolean = column >= 8 AndAlso column <= 25 AndAlso row >= 5 AndAlso row <= 20
                    Assert.True(cells(row, column) = If(blue, 4, 3), "row " & row & ", column " & column & ": " & cells(row, column))
                Next
            Next
        End Using
    End Sub

End Class
