Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim st As Single, a As String
        ' A new run: Form2 still shows the last one, deletevir and deleteub have shrunk vir1 and
        ' ub1 to its loss-making cinemas, and read2 has counted them into p.
        Form2.Close()
        ReDim vir1(9), ub1(9)
        p = 0
        SrStoim(st)
        vvodMatrMest(m)
        a = ""
        vivodMatrMest(m, a)
        TextBox1.Text = a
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
