Imports System.ComponentModel
Imports System.Configuration
Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' The recipes that Form1 binds: the table CytetixTable, one row a recipe.
''' </summary>
Partial Public Class CytetixDataDataSet
    Inherits DataSet

    Public ReadOnly Property CytetixTable As New CytetixTableDataTable()

    Public Sub New()
        Me.Tables.Add(Me.CytetixTable)
    End Sub

    Public Class CytetixTableDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("CytetixTable")
            ' New rows count down from -1 until the database gives them their record number.
            With Me.Columns.Add("RecNum", GetType(Long))
                .AutoIncrement = True
                .AutoIncrementSeed = -1
                .AutoIncrementStep = -1
            End With
            Me.Columns.Add("Catagory", GetType(String))
            Me.Columns.Add("RCPName", GetType(String))
            Me.Columns.Add("RCPDetail", GetType(String))
        End Sub
    End Class
End Class

Namespace CytetixDataDataSetTableAdapters

    ''' <summary>
    ''' Reads and writes CytetixTable in the SQLite database named by the connection string
    ''' CytetixData of the program's config file.
    ''' </summary>
    Partial Public Class CytetixTableTableAdapter
        Inherits Component

        Public Property ClearBeforeFill As Boolean

        ''' <summary>
        ''' Opens the database; a database without the recipe table gets it from CytetixData.sql.
        ''' </summary>
        Friend Function OpenConnection() As SqliteConnection
            Dim connection As New SqliteConnection(ConfigurationManager.ConnectionStrings("CytetixData").ConnectionString)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = "SELECT count(*) FROM sqlite_master WHERE type = 'table' AND name = 'CytetixTable'"
                If CLng(command.ExecuteScalar()) = 0 Then
                    command.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CytetixData.sql"))
                    command.ExecuteNonQuery()
                End If
            End Using
            Return connection
        End Function

        Public Function Fill(dataTable As CytetixDataDataSet.CytetixTableDataTable) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Using connection = OpenConnection(),
                  adapter As New SqliteDataAdapter("SELECT RecNum, Catagory, RCPName, RCPDetail FROM CytetixTable", connection)
                Return adapter.Fill(dataTable)
            End Using
        End Function

        ''' <summary>
        ''' Writes one added, changed or deleted row; an added row takes back the record number
        ''' that the database gave it.
        ''' </summary>
        Friend Sub Update(row As DataRow, transaction As SqliteTransaction)
            Using command = transaction.Connection.CreateCommand()
                command.Transaction = transaction
                Select Case row.RowState
                    Case DataRowState.Added
                        command.CommandText = "INSERT INTO CytetixTable (Catagory, RCPName, RCPDetail) VALUES (@Catagory, @RCPName, @RCPDetail); SELECT last_insert_rowid()"
                    Case DataRowState.Modified
                        command.CommandText = "UPDATE CytetixTable SET Catagory = @Catagory, RCPName = @RCPName, RCPDetail = @RCPDetail WHERE RecNum = @RecNum"
                    Case Else
                        command.CommandText = "DELETE FROM CytetixTable WHERE RecNum = @RecNum"
                End Select
                Dim version = If(row.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Current)
                For Each column In {"RecNum", "Catagory", "RCPName", "RCPDetail"}
                    command.Parameters.AddWithValue("@" & column, row(column, version))
                Next
                If row.RowState = DataRowState.Added Then
                    row("RecNum") = command.ExecuteScalar()
                ElseIf command.ExecuteNonQuery() = 0 Then
                    Throw New DBConcurrencyException("Recipe " & row("RecNum", version).ToString() & " is no longer in the database.", Nothing, {row})
                End If
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' Saves the changes of the whole DataSet in one transaction.
    ''' </summary>
    Partial Public Class TableAdapterManager
        Inherits Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate As Boolean

        Public Property CytetixTableTableAdapter As CytetixTableTableAdapter

        ''' <summary>
        ''' Writes every added, changed and deleted row in the order that UpdateOrder names, deletes
        ''' last, and returns how many were written. When one fails, nothing is written and the rows
        ''' keep their changes.
        ''' </summary>
        Public Function UpdateAll(dataSet As CytetixDataDataSet) As Integer
            Dim order = If(Me.UpdateOrder = UpdateOrderOption.InsertUpdateDelete,
                           {DataRowState.Added, DataRowState.Modified, DataRowState.Deleted},
                           {DataRowState.Modified, DataRowState.Added, DataRowState.Deleted})
            Dim rows = order.SelectMany(Function(state) dataSet.CytetixTable.Rows.Cast(Of DataRow)().Where(Function(row) row.RowState = state)).ToList()
            If rows.Count = 0 Then Return 0
            ' A transaction left without Commit, when a row throws, is rolled back as it is disposed.
            Using connection = Me.CytetixTableTableAdapter.OpenConnection(), transaction = connection.BeginTransaction()
                For Each row In rows
                    Me.CytetixTableTableAdapter.Update(row, transaction)
                Next
                transaction.Commit()
            End Using
            For Each row In rows
                row.AcceptChanges()
            Next
            Return rows.Count
        End Function
    End Class
End Namespace
