''' <summary>
''' Each test runs against its own SQLite database, built from the Магазин.sql script beside the
''' test assembly, and the constructor points the application's connection-string setting at it
''' before any test creates a form or an adapter. The form and the Saved helper therefore read the
''' same file. Tests change the form's dataset or click its buttons, then check the grid, TextBox1,
''' or the rows that a fresh adapter reads back.
''' </summary>
Public Class Form1Tests
    ' Every test works on its own database, made from the shipped Магазин.sql (five rows, two at the
    ' lowest price 900), to which the program's connection string then points.
    Public Sub New()
        ' A random file name gives every test class instance, and so every test, a separate
        ' database, so edits made by one test never reach another.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".db")
        Using connection As New SqliteConnection("Data Source=" & path)
            connection.Open()
            ' The script is read from the folder of the test assembly and run as a single command
            ' on the new database.
            Using command As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Form1Tests).Assembly.Location), "Магазин.sql")), connection)
                command.ExecuteNonQuery()
            End Using
        End Using
        Магазин.My.MySettings.Default("МагазинConnectionString") = "Data Source=" & path
    End Sub

    Private Shared Function Shown() As Магазин.Form1
        Dim form As New Магазин.Form1()
        form.Show()
        Return form
    End Function

    ' The table as a fresh adapter reads it back from the database, a row a line.
    Private Shared Function Saved() As String()
        Dim data As New Магазин.МагазинDataSet()
        Call New Магазин.МагазинDataSetTableAdapters.МагазинTableAdapter().Fill(data.Магазин)
        ' Each row's values are joined with "|" in column order (key, date, surname, product,
        ' price), and the tests build their expected rows the same way.
        Return data.Магазин.Rows.Cast(Of DataRow)().Select(Function(row) String.Join("|", row.ItemArray)).ToArray()
    End Function

    <Fact>
    Public Sub LoadShowsEveryRowOnceInTheGrid()
        Dim form = Shown()
        Assert.Equal(5, form.МагазинDataSet.Магазин.Rows.Count)
        ' The placeholder row that the grid shows for adding new rows holds no data, so it is left
        ' out.
        Dim shownRows = form.МагазинDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow)
        ' Cells(2) holds the buyer's surname, and the names come in table order.
        Assert.Equal({"Иванов", "Петров", "Сидорова", "Кузнецов", "Смирнова"}, shownRows.Select(Function(row) CStr(row.Cells(2).Value)))
        form.Close()
    End Sub

    <Fact>
    Public Sub ExecuteListsEveryPurchaseAtTheLowestPrice()
        Dim form = Shown()
        form.Button1.PerformClick()
        ' Dates go through CStr, so the expected text follows the current culture just as the
        ' form's output does.
        Assert.Equal(CStr(#3/2/2012#) & " , Петров , Утюг , 900" & vbCrLf & CStr(#3/7/2012#) & " , Кузнецов , Фен , 900" & vbCrLf, form.TextBox1.Text)
        ' A row deleted in the grid and not yet saved is left out.
        form.МагазинDataSet.Магазин.Rows(1).Delete()
        form.Button1.PerformClick()
        Assert.Equal(CStr(#3/7/2012#) & " , Кузнецов , Фен , 900" & vbCrLf, form.TextBox1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub AddToDatabaseSavesAddedAndChangedRows()
        Dim form = Shown()
        Dim table = form.МагазинDataSet.Магазин
        ' Nothing is passed for Код, so the dataset numbers the new row itself until it is saved.
        table.Rows.Add(Nothing, #4/1/2012#, "Новиков", "Чай", 300)
        table.Rows(0)("Цена") = 1250
        form.Button2.PerformClick()
        ' After saving, the added row holds 6, the key the database gave it, instead of its
        ' temporary number.
        Assert.Equal(6, table.Rows(5)("Код"))
        Dim rows = Saved()
        ' The price edited before saving shows that modified rows are written as well as added
        ' ones.
        Assert.Equal(String.Join("|", 1, #3/1/2012#, "Иванов", "Чайник", 1250), rows(0))
        Assert.Equal(String.Join("|", 6, #4/1/2012#, "Новиков", "Чай", 300), rows(5))
        form.Close()
    End Sub

    <Fact>
    Public Sub NavigatorSaveInsertsEditsAndDeletes()
        Dim form = Shown()
        Dim table = form.МагазинDataSet.Магазин
        table.Rows.Add(Nothing, #4/1/2012#, "Новиков", "Чай", 300)
        table.Rows(1)("Фамилия покупателя") = "Петрова"
        table.Rows(2).Delete()
        form.МагазинBindingNavigatorSaveItem.PerformClick()
        ' Once all three kinds of change are saved, the dataset has no pending changes left.
        Assert.False(form.МагазинDataSet.HasChanges())
        ' Сидорова's row is gone, Петров is renamed, and the added row comes last.
        Assert.Equal({"Иванов", "Петрова", "Кузнецов", "Смирнова", "Новиков"}, Saved().Select(Function(row) row.Split("|"c)(2)))
        form.Close()
    End Sub

    <Fact>
    Public Sub UpdateAllSavesNothingWhenOneRowFailsAndTheBackupGivesTheRowsBack()
        Dim form = Shown()
        Dim table = form.МагазинDataSet.Магазин
        table.Rows.Add(Nothing, #4/1/2012#, "Новиков", "Чай", 300)
        ' A row that another program has deleted meanwhile can't be updated.
        Using connection As New SqliteConnection(Магазин.My.MySettings.Default.МагазинConnectionString)
            connection.Open()
            ' The row with key 5 is deleted behind the form's back, so saving its edited price
            ' matches no row and fails with a concurrency error.
            Call New SqliteCommand("DELETE FROM Магазин WHERE Код = 5", connection).ExecuteNonQuery()
        End Using
        table.Rows(4)("Цена") = 1000
        form.TableAdapterManager.BackupDataSetBeforeUpdate = True
        Assert.Throws(Of DBConcurrencyException)(Sub() form.TableAdapterManager.UpdateAll(form.МагазинDataSet))
        ' The new row is missing too, because UpdateAll writes all changes in one transaction and
        ' rolls the whole batch back.
        Assert.Equal(4, Saved().Length)
        ' The backup gives the rows back unsaved, the new one with its own number.
        Assert.Equal(DataRowState.Added, table.Rows(5).RowState)
        ' The added row keeps its temporary key -1 and does not get a database key.
        Assert.Equal(-1, table.Rows(5)("Код"))
        Assert.Equal(DataRowState.Modified, table.Rows(4).RowState)
        form.Close()
    End Sub
End Class
