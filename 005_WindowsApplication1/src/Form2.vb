Public Class Form2
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim z As String = ""
        read2()

        ' vivodVirOrUb appends to its string, so z is cleared before each column.
        z = ""
        vivodVirOrUb(vir, z)
        TextBox3.Text = z

        z = ""
        vivodVirOrUb(ub, z)
        TextBox4.Text = z
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The task is run again on new data: this run's results go, and Form1 is back in front.
        ListBox1.Items.Clear()
        TextBox3.Text = ""
        TextBox4.Text = ""
        Me.Hide()
        Form1.Activate()
    End Sub


End Class
