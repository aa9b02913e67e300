Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test a new database beside the program, made from the program's own schema.
''' </summary>
Public Module TestDatabase
    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    Public Sub Fresh()
        Dim path = IO.Path.Combine(Folder, "Facturation.sdf")
        IO.File.Delete(path)
        Using connection As New SqliteConnection("Data Source=" & path)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = IO.File.ReadAllText(IO.Path.Combine(Folder, "Facturation.sql"))
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Module
