Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim st As Single, a As String
        ' Module1's m and b are Integer arrays, which the Single parameters of its procedures can't
        ' take, so the matrices are these; its vir and ub get their size here.
        Dim mest(9, 4), bil(9, 4) As Single
        ReDim vir(9), ub(9)
        SrStoim(st)
        vvodMatrMest(mest)
        a = ""
        vivodMatrMest(mest, a)
        TextBox1.Text = a
        vvodMatrBil(mest, bil)
        a = ""
        vivodMatrBil(bil, a)
        TextBox2.Text = a
        viruchka(bil, st, vir)
        Ubitok(mest, st, vir, ub)
        ListBox1.Items.Clear()
        read1()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form2.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub
End Class
