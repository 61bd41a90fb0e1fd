Imports CyteTix.CytetixDataDataSetTableAdapters

''' <summary>
''' The rules that Save Data rests on, through the table adapters joined as Form1's designer joins
''' them, on a temporary database made from the shipped schema.
''' </summary>
Public Class SaveRulesTests

    ''' <summary>
    ''' Declared first, so the database folder is set before the constructor's Fill opens a
    ''' connection.
    ''' </summary>
    Private ReadOnly databaseFile As String = UseTemporaryDatabase()
    Private ReadOnly adapter As New CytetixTableTableAdapter With {.ClearBeforeFill = True}
    ''' <summary>
    ''' The manager writes through this same adapter, as the form does.
    ''' </summary>
    Private ReadOnly manager As New TableAdapterManager With {.CytetixTableTableAdapter = adapter}
    Private ReadOnly recipes As New CytetixDataDataSet()

    Public Sub New()
        ' Fill's first connection makes the schema in the new file. That has to happen before the
        ' triggers below can refer to CytetixTable.
        adapter.Fill(recipes.CytetixTable)
        ' Triggers write down each write the database takes, in its order.
        Execute("CREATE TABLE Written (Operation TEXT);
                 CREATE TRIGGER WrittenInsert AFTER INSERT ON CytetixTable BEGIN INSERT INTO Written VALUES ('insert'); END;
                 CREATE TRIGGER WrittenUpdate AFTER UPDATE ON CytetixTable BEGIN INSERT INTO Written VALUES ('update'); END;
                 CREATE TRIGGER WrittenDelete AFTER DELETE ON CytetixTable BEGIN INSERT INTO Written VALUES ('delete'); END;")
    End Sub

    Private Function Execute(sql As String) As String
        ' Rows are joined with spaces, so the Written log reads as, for example, "insert update
        ' delete".
        Return String.Join(" ", Query(databaseFile, sql))
    End Function

    Private Function TakeWritten() As String
        ' Reading and then clearing the log means each check sees only the writes made since the
        ' last one.
        Dim written = Execute("SELECT Operation FROM Written ORDER BY rowid")
        Execute("DELETE FROM Written")
        Return written
    End Function

    Private Sub AddRecipe(name As String)
        Dim row = recipes.CytetixTable.NewRow()
        row("Catagory") = "Soup"
        row("RCPName") = name
        row("RCPDetail") = "Simmer."
        recipes.CytetixTable.Rows.Add(row)
    End Sub

    <Fact>
    Public Sub UpdateAllWritesInTheOrderThatUpdateOrderNamesDeletesLast()
        For Each order In {TableAdapterManager.UpdateOrderOption.InsertUpdateDelete, TableAdapterManager.UpdateOrderOption.UpdateInsertDelete}
            Dim table = recipes.CytetixTable
            ' Each pass deletes the last row, changes the first and adds one, so 3 rows are
            ' written. Pass 1 deletes Baked Apples. Pass 2 deletes pass 1's added soup, which only
            ' works if that row got its RecNum back. That leaves the two names checked below.
            table.Rows(table.Rows.Count - 1).Delete()
            table.Rows(0)("RCPName") = "Changed " & order.ToString()
            AddRecipe("Soup " & order.ToString())
            manager.UpdateOrder = order
            Assert.Equal(3, manager.UpdateAll(recipes))
            Assert.Equal(If(order = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete, "insert update delete", "update insert delete"), TakeWritten())
        Next
        Assert.Equal({"Changed UpdateInsertDelete", "Soup UpdateInsertDelete"},
                     StoredRecipes(databaseFile).Select(Function(recipe) recipe.Split("|"c)(1)))
    End Sub

    <Fact>
    Public Sub AFailedRowRollsBackTheWholeSaveAndKeepsTheChanges()
        AddRecipe("Leek Soup")
        recipes.CytetixTable.Rows(0)("RCPName") = "Changed"
        ' Removing the changed row from the database behind the DataSet's back makes its UPDATE
        ' hit 0 rows. The insert runs first under the default order, and the rollback has to undo
        ' it.
        Execute("DELETE FROM CytetixTable WHERE RecNum = " & recipes.CytetixTable.Rows(0)("RecNum").ToString())
        TakeWritten()

        Assert.Throws(Of DBConcurrencyException)(Sub() manager.UpdateAll(recipes))
        ' The trigger rows are inside the rolled-back transaction, so the log stays empty.
        Assert.Equal("", TakeWritten())
        Assert.Equal({"Martha's Baked Apples"}, StoredRecipes(databaseFile).Select(Function(recipe) recipe.Split("|"c)(1)))
        ' On failure AcceptChanges is never reached, so every row keeps its state for a later
        ' save.
        Assert.Equal(New DataRowState() {DataRowState.Modified, DataRowState.Unchanged, DataRowState.Added},
                     recipes.CytetixTable.Rows.Cast(Of DataRow)().Select(Function(row) row.RowState).ToArray())
    End Sub

    <Fact>
    Public Sub NothingToSaveWritesNothing()
        ' A freshly filled DataSet has no changes, so UpdateAll returns 0 without opening a
        ' connection.
        Assert.Equal(0, manager.UpdateAll(recipes))
        Assert.Equal("", TakeWritten())
    End Sub
End Class
