Imports Mono.Data.Sqlite

' Databases for the tests: a SQLite file made from one of the program's schema files.
Friend Module TestDb
    ''' <summary>Creates (anew) the file caminho from schema\&lt;esquema&gt;.sql and returns its path.</summary>
    Function CriarBanco(caminho As String, esquema As String) As String
        If File.Exists(caminho) Then File.Delete(caminho)
        Using c As New SqliteConnection("Data Source=" & caminho)
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema", esquema & ".sql"))
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Return caminho
    End Function
End Module
