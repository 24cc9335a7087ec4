''' <summary>
''' Appends comparison lines to two text boxes without clearing them first. The first button
''' compares each element of ABC.KisABC, then of ABC.NagyABC, with the element after it. The second
''' button compares KisABC and NagyABC at the same index.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Loop counter shared by both handlers.
    ''' </summary>
    Private I As Byte

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Stops one before the upper bound so I + 1 stays in range; an upper bound of 3 gives the
        ' pairs 0-1, 1-2 and 2-3.
        For I = 0 To ABC.KisABC.GetUpperBound(0) - 1
            If ABC.KisABC(I) < ABC.KisABC(I + 1) Then
                TextBox1.Text = TextBox1.Text & ABC.KisABC(I) & " kisebb, mint " & ABC.KisABC(I + 1) & vbNewLine
            Else
                ' Equal elements also land in this branch.
                TextBox1.Text = TextBox1.Text & ABC.KisABC(I) & " nagyobb, mint " & ABC.KisABC(I + 1) & vbNewLine
            End If
        Next
        For I = 0 To ABC.NagyABC.GetUpperBound(0) - 1
            If ABC.NagyABC(I) < ABC.NagyABC(I + 1) Then
                TextBox1.Text = TextBox1.Text & ABC.NagyABC(I) & " kisebb, mint " & ABC.NagyABC(I + 1) & vbNewLine
            Else
                TextBox1.Text = TextBox1.Text & ABC.NagyABC(I) & " nagyobb, mint " & ABC.NagyABC(I + 1) & vbNewLine
            End If
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' NagyABC is read with KisABC's bounds, so it needs at least as many elements.
        For I = 0 To ABC.KisABC.GetUpperBound(0)
            If (ABC.KisABC(I) < ABC.NagyABC(I)) Then
                TextBox2.Text = TextBox2.Text & ABC.KisABC(I) & " kisebb, mint " & ABC.NagyABC(I) & vbNewLine
            Else
                TextBox2.Text = TextBox2.Text & ABC.KisABC(I) & " nagyobb, mint " & ABC.NagyABC(I) & vbNewLine
            End If
        Next
    End Sub
End Class
