'The typed DataSet of the shop's database: the table Магазин, its table adapter and the manager that
'saves all changes. The database is SQLite (Mono.Data.Sqlite) in place of the original Access file.

Partial Public Class МагазинDataSet
    Inherits Global.System.Data.DataSet

    Private ReadOnly tableМагазин As New МагазинDataTable()

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "МагазинDataSet"
        Me.Tables.Add(Me.tableМагазин)
    End Sub

    Public ReadOnly Property Магазин() As МагазинDataTable
        Get
            Return Me.tableМагазин
        End Get
    End Property

    Partial Public Class МагазинDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Магазин")
            Dim columnКод As DataColumn = Me.Columns.Add("Код", GetType(Integer))
            'The database numbers the rows; new rows count down from -1 until they are saved.
            columnКод.AutoIncrement = True
            columnКод.AutoIncrementSeed = -1
            columnКод.AutoIncrementStep = -1
            Me.Columns.Add("Дата покупки", GetType(Date))
            Me.Columns.Add("Фамилия покупателя", GetType(String))
            Me.Columns.Add("Название товара", GetType(String))
            Me.Columns.Add("Цена", GetType(Integer))
            Me.PrimaryKey = New DataColumn() {columnКод}
        End Sub
    End Class
End Class

Namespace МагазинDataSetTableAdapters

    Partial Public Class МагазинTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private Const Columns As String = "Код, [Дата покупки], [Фамилия покупателя], [Название товара], Цена"

        Private _adapter As SqliteDataAdapter

        Public Property ClearBeforeFill() As Boolean = True

        Friend ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Private Sub InitAdapter()
            Dim connection As New SqliteConnection(Global.Магазин.My.MySettings.Default.МагазинConnectionString)
            Me._adapter = New SqliteDataAdapter("SELECT " & Columns & " FROM Магазин", connection)
            'An added row takes back the number that the database gave it.
            Me._adapter.InsertCommand = New SqliteCommand("INSERT INTO Магазин ([Дата покупки], [Фамилия покупателя], [Название товара], Цена) " & _
                "VALUES (@date, @surname, @goods, @price); SELECT " & Columns & " FROM Магазин WHERE Код = last_insert_rowid()", connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New SqliteCommand("UPDATE Магазин SET [Дата покупки] = @date, [Фамилия покупателя] = @surname, " & _
                "[Название товара] = @goods, Цена = @price WHERE Код = @Original_Код", connection)
            Me._adapter.DeleteCommand = New SqliteCommand("DELETE FROM Магазин WHERE Код = @Original_Код", connection)
            For Each command As SqliteCommand In New SqliteCommand() {Me._adapter.InsertCommand, Me._adapter.UpdateCommand}
                command.Parameters.Add(New SqliteParameter("@date", DbType.DateTime, "Дата покупки"))
                command.Parameters.Add(New SqliteParameter("@surname", DbType.String, "Фамилия покупателя"))
                command.Parameters.Add(New SqliteParameter("@goods", DbType.String, "Название товара"))
                command.Parameters.Add(New SqliteParameter("@price", DbType.Int32, "Цена"))
            Next
            For Each command As SqliteCommand In New SqliteCommand() {Me._adapter.UpdateCommand, Me._adapter.DeleteCommand}
                command.Parameters.Add(New SqliteParameter("@Original_Код", DbType.Int32, "Код", DataRowVersion.Original))
            Next
        End Sub

        Public Function Fill(ByVal dataTable As МагазинDataSet.МагазинDataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As МагазинDataSet.МагазинDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Property МагазинTableAdapter() As МагазинTableAdapter

        'Saves the added, changed and deleted rows in one transaction, in UpdateOrder; on an error
        'nothing is saved, and the backup, if asked for, gives the rows back as they were.
        Public Function UpdateAll(ByVal dataSet As МагазинDataSet) As Integer
            If Not dataSet.HasChanges() Then
                Return 0
            End If
            Dim added() As DataRow = dataSet.Магазин.Select("", "", DataViewRowState.Added)
            Dim changed() As DataRow = dataSet.Магазин.Select("", "", DataViewRowState.ModifiedCurrent)
            Dim deleted() As DataRow = dataSet.Магазин.Select("", "", DataViewRowState.Deleted)
            Dim backup As DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backup = dataSet.Copy()
            End If
            Dim adapter As SqliteDataAdapter = Me.МагазинTableAdapter.Adapter
            adapter.SelectCommand.Connection.Open()
            Dim transaction As SqliteTransaction = adapter.SelectCommand.Connection.BeginTransaction()
            Try
                Dim result As Integer
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = adapter.Update(changed) + adapter.Update(added)
                Else
                    result = adapter.Update(added) + adapter.Update(changed)
                End If
                result = result + adapter.Update(deleted)
                transaction.Commit()
                Return result
            Catch
                transaction.Rollback()
                If (backup IsNot Nothing) Then
                    dataSet.Clear()
                    dataSet.Merge(backup)
                End If
                Throw
            Finally
                adapter.SelectCommand.Connection.Close()
            End Try
        End Function
    End Class
End Namespace
