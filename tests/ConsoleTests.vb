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
            Threading.Thread.Sleep(1500)
            Assert.True(terminal.Running, "x ended it")
            terminal.Type("q")
            Assert.Equal(0, terminal.ExitCode())
        End Using
    End Sub

    <Fact>
    Public Sub Gy2SaysThatItRuns()
        Using terminal As New Terminal(GetType(gy2.Nevek).Assembly)
            Assert.Equal(0, terminal.ExitCode())
            Assert.Contains("Konzolalkalmazás fut", terminal.Output)
        End Using
    End Sub

End Class
