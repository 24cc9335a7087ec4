' Stand-in for the Windows console window, compiled into gy4 (gy4.vbproj) as gy4.Console, so that
' Module1's Console calls reach it unchanged. Mono's terminal driver throws NotSupportedException
' when a program sets Console.WindowHeight or Console.WindowWidth: a terminal's size is its user's to
' set, and there is no console window to resize here. So the two sizes are only kept as values and
' the terminal is left as it is; every other member hands on to System.Console.
Module Console
    Public WindowHeight As Integer
    Public WindowWidth As Integer

    Public WriteOnly Property Title() As String
        Set(ByVal value As String)
            Global.System.Console.Title = value
        End Set
    End Property

    Public WriteOnly Property BackgroundColor() As ConsoleColor
        Set(ByVal value As ConsoleColor)
            Global.System.Console.BackgroundColor = value
        End Set
    End Property

    Public WriteOnly Property CursorLeft() As Integer
        Set(ByVal value As Integer)
            Global.System.Console.CursorLeft = value
        End Set
    End Property

    Public WriteOnly Property CursorTop() As Integer
        Set(ByVal value As Integer)
            Global.System.Console.CursorTop = value
        End Set
    End Property

    Public Sub Write(ByVal value As String)
        Global.System.Console.Write(value)
    End Sub

    Public Function ReadLine() As String
        Return Global.System.Console.ReadLine()
    End Function
End Module
