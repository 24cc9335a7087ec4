''' <summary>
''' Lists the primes from 2 to N, using a sieve that strikes out multiples of each prime found.
''' </summary>
Public Class Form1
    Dim I, N, Szám As Integer
    Dim Prím(0 To 10000) As Boolean

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Label1.Text = ""
        ' Bounds keep N inside the Prím array.
        If Not Integer.TryParse(TextBox1.Text, N) OrElse N < 0 OrElse N > 10000 Then
            Label1.Text = "N egész szám legyen 0 és 10000 között!"
            Exit Sub
        End If
        ' The array persists between clicks, so old marks are reset.
        For I = 2 To N
            Prím(I) = True
        Next
        For Szám = 2 To Math.Sqrt(N)
            If Prím(Szám) = True Then
                ' Smaller multiples were already struck by smaller primes; for N=10, 2 strikes 4,
                ' 6, 8 and 10, and 3 strikes 9.
                For I = Szám ^ 2 To N Step Szám
                    Prím(I) = False
                Next
            End If
        Next
        For I = 2 To N
            If Prím(I) = True Then
                Label1.Text &= I & "; "
            End If
        Next
    End Sub
End Class
