''' <summary>
''' Both buttons copy every value in Diákok.Magasság above 170 into a private array and list those
''' values in a label, one per line. Button1 walks the array by index up to its upper bound, and
''' Button2 uses For Each. Each click resets its own counter and label first, so repeated clicks do
''' not pile up results.
''' </summary>
Public Class Form1
    Private Darab1 As Integer
    Private Darab2 As Integer

    Private Végsőindex As Integer
    Private I As Integer

    Private Elem As Integer

    ''' <summary>
    ''' Matches are stored from index 1 onward, so index 0 is never filled.
    ''' </summary>
    Private Újtömb1(100) As Integer
    Private Újtömb2(100) As Integer


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Label1.Text = ""
        Darab1 = 0
        Végsőindex = Diákok.Magasság.GetUpperBound(0)
        For I = 0 To Végsőindex
            If Diákok.Magasság(I) > 170 Then
                Darab1 = Darab1 + 1
                Újtömb1(Darab1) = Diákok.Magasság(I)
            End If
        Next I
        ' The loop starts at 1 because the counter is increased before each value is stored, so
        ' the count equals the last filled index.
        For I = 1 To Darab1
            Label1.Text = Label1.Text & CStr(Újtömb1(I)) & vbCrLf
        Next I
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Label2.Text = ""
        Darab2 = 0
        For Each Elem In Diákok.Magasság
            If Elem > 170 Then
                Darab2 = Darab2 + 1
                Újtömb2(Darab2) = Elem
            End If
        Next
        For I = 1 To Darab2
            Label2.Text = Label2.Text & CStr(Újtömb2(I)) & vbCrLf
        Next I
    End Sub
End Class
