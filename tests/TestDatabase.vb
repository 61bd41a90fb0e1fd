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
    ''' The recipes stored in the database file, in RecNum order, as "Catagory|RCPName|RCPDetail".
    ''' </summary>
    Friend Function StoredRecipes(databaseFile As String) As List(Of String)
        Dim recipes As New List(Of String)
        Using connection As New SqliteConnection("Data Source=" & databaseFile)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = "SELECT Catagory, RCPName, RCPDetail FROM CytetixTable ORDER BY RecNum"
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        recipes.Add(reader(0).ToString() & "|" & reader(1).ToString() & "|" & reader(2).ToString())
                    End While
                End Using
            End Using
        End Using
        Return recipes
    End Function
End Module
