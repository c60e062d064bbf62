''' <summary>
''' Each Button1 click runs a fresh pass: SrStoim sets st, and the seat matrix m and ticket matrix b
''' are filled and shown. Takings vir and losses ub are then left in the shared arrays that Form2
''' lists.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim st As Single, a As String
        ' A new run: Form2 still shows the last one.
        Form2.Close()
        SrStoim(st)
        vvodMatrMest(m)
        a = ""
        vivodMatrMest(m, a)
        TextBox1.Text = a
        ' This comes after vvodMatrMest because tickets are bounded by the seats in m.
        vvodMatrBil(m, b)
        a = ""
        vivodMatrBil(b, a)
        TextBox2.Text = a
        viruchka(b, st, vir)
        Ubitok(m, st, vir, ub)
        ListBox1.Items.Clear()
        read1(i)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form2.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub
End Class
