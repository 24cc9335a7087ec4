Imports System.Windows.Forms
Imports Xunit

' Windows Forms under Mono must not be driven from several threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The form programs' buttons, clicked on the shown form (a hidden one takes no click).</summary>
Public Class FormTests

    Private Shared Sub Click(ByVal form As Form, ByVal button As String)
        If Not form.Visible Then form.Show()
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub Gy8ListsThePrimesUpToN()
        Using form As New gy8.Form1()
            form.Controls("TextBox1").Text = "30"
            Click(form, "Button1")
            Assert.Equal("2; 3; 5; 7; 11; 13; 17; 19; 23; 29; ", form.Controls("Label1").Text)
        End Using
    End Sub

    ''' <summary>
    ''' 49 is the square of 7, the last prime up to its root; a smaller N on the same form starts anew.
    ''' </summary>
    <Fact>
    Public Sub Gy8SieveReachesTheRootOfNAndStartsAnew()
        Using form As New gy8.Form1()
            form.Controls("TextBox1").Text = "49"
            Click(form, "Button1")
            Assert.EndsWith("; 43; 47; ", form.Controls("Label1").Text)
            form.Controls("TextBox1").Text = "10"
            Click(form, "Button1")
            Assert.Equal("2; 3; 5; 7; ", form.Controls("Label1").Text)
        End Using
    End Sub

    ''' <summary>An N that is no whole number from 0 to 10000, the sieve's last index, is refused on the form.</summary>
    <Fact>
    Public Sub Gy8RefusesAnNOutsideTheSieve()
        Using form As New gy8.Form1()
            For Each text As String In {"", "harminc", "10001", "-5"}
                form.Controls("TextBox1").Text = text
                Click(form, "Button1")
                Assert.StartsWith("N ", form.Controls("Label1").Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Gy1SelectsTheHeightsOver170ByBothLoops()
        Dim heights As String = "175" & vbCrLf & "172" & vbCrLf & "175" & vbCrLf
        Using form As New gy1.Form1()
            For Each pair As String() In {New String() {"Button1", "Label1"}, New String() {"Button2", "Label2"}}
                Click(form, pair(0))
                Assert.Equal(heights, form.Controls(pair(1)).Text)
                Click(form, pair(0))
                Assert.Equal(heights, form.Controls(pair(1)).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Gy3ComparesTheLetters()
        Using form As New gy3.Form1()
            Click(form, "Button1")
            Dim lines As String() = form.Controls("TextBox1").Text.Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Equal(68, lines.Length)
            Assert.Equal("a kisebb, mint á", lines(0))
            Assert.Equal("á nagyobb, mint b", lines(1))
            Assert.Equal("y kisebb, mint z", lines(33))
            Assert.Equal("A kisebb, mint Á", lines(34))
            Click(form, "Button2")
            lines = form.Controls("TextBox2").Text.Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Equal(35, lines.Length)
            Assert.Equal("a nagyobb, mint A", lines(0))
            Assert.Equal("ű nagyobb, mint Ű", lines(29))
        End Using
    End Sub

End Class
