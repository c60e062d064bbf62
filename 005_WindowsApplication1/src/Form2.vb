Public Class Form2
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim z As String = ""
        Dim i, k As Integer, nom(9) As Integer, sum As Single
        read2()
        ' The cinemas whose loss exceeds their takings, the largest loss first. The total loss is
        ' that of all ten.
        k = -1
        For i = 0 To 9
            sum = sum + ub(i)
            If ub(i) > vir(i) Then
                k = k + 1
                nom(k) = i
            End If
        Next i
        ReDim Preserve nom(k)
        Array.Sort(nom, Function(x, y) ub(y).CompareTo(ub(x)))
        Dim v(k), u(k) As Single
        ListBox1.Items.Clear()
        For i = 0 To k
            ListBox1.Items.Add(naz(nom(i)))
            ListBox1.Items.Add("")
            v(i) = vir(nom(i))
            u(i) = ub(nom(i))
        Next i

        ' vivodVirOrUb appends to its string, so z is cleared before each column.
        z = ""
        vivodVirOrUb(v, z)
        TextBox3.Text = z

        z = ""
        vivodVirOrUb(u, z)
        TextBox4.Text = z
        TextBox5.Text = sum
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The task is run again on new data: this run's results go, and Form1 is back in front.
        ListBox1.Items.Clear()
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        Me.Hide()
        Form1.Activate()
    End Sub


End Class
