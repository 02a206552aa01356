<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Points the program at a new database file of the test's own, made by the program from its
''' schema, and reads that file back.
''' </summary>
Module TestDatabase

    Function Create() As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "betbanky-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        BetBanky.Trading_managerDataSetTableAdapters.TableAdapterConnection.Open().Dispose()
        Return IO.Path.Combine(folder, "Trading_manager.db")
    End Function

    Function Scalar(file As String, sql As String) As Object
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

End Module
