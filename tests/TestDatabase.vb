Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test a new database beside the program, made from the program's own schema, and a
''' new empty folder for the user's application data (the main windows' database copy).
''' </summary>
Public Module TestDatabase
    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly Path As String = IO.Path.Combine(Folder, "Facturation.sdf")

    Public Sub Fresh()
        Dim home = IO.Path.Combine(IO.Path.GetTempPath(), "facturation-tests", Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(home)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", home)
        IO.File.Delete(Path)
        Execute(Path, IO.File.ReadAllText(IO.Path.Combine(Folder, "Facturation.sql")))
    End Sub

    Public Sub Execute(database As String, sql As String)
        Using connection As New SqliteConnection("Data Source=" & database)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = sql
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Function Scalar(sql As String) As Object
        Using connection As New SqliteConnection("Data Source=" & Path)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = sql
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
