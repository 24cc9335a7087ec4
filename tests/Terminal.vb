Imports System.Reflection
Imports System.Text
Imports System.Threading

''' <summary>
''' Runs a console program under script(1), which gives it the terminal that Mono's Console.ReadKey
''' needs, and collects all that it writes there.
''' </summary>
Public NotInheritable Class Terminal
    Implements IDisposable

    Private ReadOnly Program As Process
    Private ReadOnly Reader As Thread
    Private ReadOnly Written As New StringBuilder()

    ''' <param name="rows">Rows of the terminal, with 80 columns; 0 leaves script's terminal without a size.</param>
    Public Sub New(ByVal exe As Assembly, Optional ByVal rows As Integer = 0)
        Dim command As String = "mono '" & exe.Location & "'"
        If rows > 0 Then command = "stty rows " & rows & " cols 80; " & command
        Dim info As New ProcessStartInfo("script", "-qec """ & command & """ /dev/null")
        info.UseShellExecute = False
        info.RedirectStandardInput = True
        info.RedirectStandardOutput = True
        info.StandardOutputEncoding = Encoding.UTF8
        info.EnvironmentVariables("TERM") = "xterm"
        info.EnvironmentVariables("LANG") = "C.UTF-8"
        Program = Process.Start(info)
        Reader = New Thread(AddressOf Read)
        Reader.Start()
    End Sub

    Private Sub Read()
        Dim buffer(1023) As Char
        Dim count As Integer = Program.StandardOutput.Read(buffer, 0, buffer.Length)
        Do While count > 0
            SyncLock Written
                Written.Append(buffer, 0, count)
            End SyncLock
            count = Program.StandardOutput.Read(buffer, 0, buffer.Length)
        Loop
    End Sub

    ''' <summary>All that the program has written so far.</summary>
    Public ReadOnly Property Output() As String
        Get
            SyncLock Written
                Return Written.ToString()
            End SyncLock
        End Get
    End Property

    Public ReadOnly Property Running() As Boolean
        Get
            Return Not Program.HasExited
        End Get
    End Property

    ''' <summary>Waits until the program has written the text; fails after 30 seconds.</summary>
    Public Sub WaitFor(ByVal text As String)
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do Until Output.Contains(text)
            If Date.Now > deadline Then Throw New TimeoutException("Not written: " & text & vbLf & Output)
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>Types the text at the program's terminal.</summary>
    Public Sub Type(ByVal text As String)
        Program.StandardInput.Write(text)
        Program.StandardInput.Flush()
    End Sub

    ''' <summary>Waits until the program ends, 30 seconds at most, and gives its exit code.</summary>
    Public Function ExitCode() As Integer
        If Not Program.WaitForExit(30000) Then Throw New TimeoutException("Still running:" & vbLf & Output)
        Reader.Join()
        Return Program.ExitCode
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Program.HasExited Then Program.Kill()
        Program.Dispose()
    End Sub
End Class
