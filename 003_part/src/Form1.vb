Public Class Form1

    Private Sub МагазинBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.МагазинBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.МагазинDataSet)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Mono's grid loses the rows that come into its empty list while it is bound, so it is bound
        ' again once they are in.
        Me.МагазинDataGridView.DataSource = Nothing
        ' ClearBeforeFill is True, so the second Fill replaces the rows instead of doubling them.
        Me.МагазинTableAdapter.Fill(Me.МагазинDataSet.Магазин)
        Me.МагазинTableAdapter.Fill(Me.МагазинDataSet.Магазин)
        Me.МагазинDataGridView.DataSource = Me.МагазинBindingSource

    End Sub


    Sub proc(ByVal n As Integer, ByRef t As String, ByRef b As DataRowCollection)
        Dim i As Integer
        Dim j As Integer
        Dim min As Integer
        min = Integer.MaxValue
        ' n is the last row index, so both loops include it; an empty table gives -1 and t stays
        ' unchanged. A row deleted and not yet saved has no fields to read, so it is skipped.
        For i = 0 To n Step 1
            If b.Item(i).RowState <> DataRowState.Deleted AndAlso (b.Item(i).Item(4) < min) Then min = b.Item(i).Item(4)
        Next
        For i = 0 To n Step 1
            ' Every row equal to the minimum is appended, so ties all appear, one per line.
            If b.Item(i).RowState <> DataRowState.Deleted AndAlso b.Item(i).Item(4) = min Then t = t & b.Item(i).Item(1) & " , " & b.Item(i).Item(2) & " , " & b.Item(i).Item(3) & " , " & b.Item(i).Item(4) & vbCrLf

        Next

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim text As String
        Dim b As DataRowCollection
        Dim i As Integer
        TextBox1.Text = ""
        text = ""
        b = Me.МагазинDataSet.Магазин.Rows
        i = Me.МагазинDataSet.Магазин.Rows.Count - 1
        TextBox1.Text = text
        Call proc(i, text, b)
        TextBox1.Text = text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.МагазинTableAdapter.Update(Me.МагазинDataSet.Магазин)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        End

    End Sub

    Private Sub МагазинBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles МагазинBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit commits the edit still open in the grid; otherwise UpdateAll misses it.
        Me.МагазинBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.МагазинDataSet)

    End Sub
End Class
