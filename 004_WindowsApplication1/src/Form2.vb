''' <summary>
''' Lists the cinemas whose loss exceeds their revenue, shows those cinemas' revenues and losses,
''' and totals the losses; Button2 ends the program.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim a As String
        Dim m(9, 4) As Single
        a = ""
        read2(i)
        deletevir(vir, vir1)
        a = ""
        vivodVirOrUb(vir1, a)
        TextBox3.Text = a
        deleteub(ub, ub1)
        a = ""
        vivodVirOrUb(ub1, a)
        TextBox4.Text = a
        ' Adds up all ten entries of ub, not only the filtered ones in ub1.
        SumUb(ub, sum)
        TextBox5.Text = sum
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub
End Class
