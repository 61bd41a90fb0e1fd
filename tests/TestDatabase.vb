Imports System.IO
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A temporary recipe database for each test, made by the program from its shipped schema, and
''' direct reads of it.
''' </summary>
Friend Module TestDatabase

    ''' <summary>
    ''' Points the connection string's |DataDirectory| at a new empty folder and returns the path of
    ''' the database file that the program will make there.
    ''' </summary>
    Friend Function UseTemporaryDatabase() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder & Path.DirectorySeparatorChar)
        Return Path.Combine(folder, "CytetixData.db")
    End Function

    ''' <summary>
    ''' Runs the SQL on the database file and returns each row it reads, its columns joined by "|".
    ''' </summary>
    Friend Function Query(databaseFile As String, sql As String) As List(Of String)
        Dim rows As New List(Of String)
        Using connection As New SqliteConnection("Data Source=" & databaseFile)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = sql
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        rows.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(column) reader(column).ToString())))
                    End While
                End Using
            End Using
        End Using
        Return rows
    End Function

    ''' <summary>
    ''' The recipes stored in the database file, in RecNum order, as "Catagory|RCPName|RCPDetail".
    ''' </summary>
    Friend Function StoredRecipes(databaseFile As String) As List(Of String)
        Return Query(databaseFile, "SELECT Catagory, RCPName, RCPDetail FROM CytetixTable ORDER BY RecNum")
    End Function
End Module
