Namespace Trading_managerDataSetTableAdapters
    
    '''<summary>
    '''Opens the bank's SQLite database (My.Settings.Trading_managerConnectionString) and builds the
    '''commands of the table adapters. A new, empty database file gets its tables, views and the
    '''bank's parameters row from Trading_manager.sql beside the program.
    '''</summary>
    Friend Module TableAdapterConnection
        
        ''' <summary>
        ''' Each call opens a new connection, and the caller must dispose it. A count of zero in
        ''' sqlite_master means the file has no tables, views or indexes yet. Only then is the whole
        ''' of Trading_manager.sql run as one command text, which creates the schema and the bank's
        ''' parameters row.
        ''' </summary>
        Friend Function Open() As Global.Mono.Data.Sqlite.SqliteConnection
            Dim connection As New Global.Mono.Data.Sqlite.SqliteConnection(My.Settings.Trading_managerConnectionString)
            connection.Open()
            ' COUNT(*) comes back as a 64-bit integer, so CLng only unboxes it.
            If CLng(NewCommand(connection, "SELECT COUNT(*) FROM sqlite_master").ExecuteScalar()) = 0 Then
                Dim schema As String = Global.System.IO.Path.Combine(Global.System.AppDomain.CurrentDomain.BaseDirectory, "Trading_manager.sql")
                NewCommand(connection, Global.System.IO.File.ReadAllText(schema)).ExecuteNonQuery()
            End If
            Return connection
        End Function
        
        '''<summary>
        '''A command whose parameters @column take their values from the columns of the row being written.
        '''</summary>
        Friend Function NewCommand(ByVal connection As Global.Mono.Data.Sqlite.SqliteConnection, ByVal sql As String, ByVal ParamArray columns() As String) As Global.Mono.Data.Sqlite.SqliteCommand
            ' SourceColumn lets the data adapter copy each row's value of that column into the
            ' parameter when it writes the row. The parameter is named "@" plus the column name,
            ' so the SQL must use those exact names.
            Dim command As New Global.Mono.Data.Sqlite.SqliteCommand(sql, connection)
            For Each column As String In columns
                Dim parameter As New Global.Mono.Data.Sqlite.SqliteParameter("@" & column)
                parameter.SourceColumn = column
                command.Parameters.Add(parameter)
            Next
            Return command
        End Function
        
        ''' <summary>
        ''' The table is cleared first so that it mirrors the query's result. Rows deleted from the
        ''' database would otherwise stay in it. Returns the number of rows loaded, and the Using
        ''' block closes the connection once the fill is done.
        ''' </summary>
        Friend Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String) As Integer
            Using connection As Global.Mono.Data.Sqlite.SqliteConnection = Open()
                dataTable.Clear()
                Return New Global.Mono.Data.Sqlite.SqliteDataAdapter(NewCommand(connection, sql)).Fill(dataTable)
            End Using
        End Function
    End Module
    
    Partial Public Class depositsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Overridable Function Fill(ByVal dataTable As Trading_managerDataSet.depositsDataTable) As Integer
            ' The ORDER BY id puts the newest deposit last, and the undo in Main deletes that last
            ' row.
            Return TableAdapterConnection.Fill(dataTable, "SELECT id, bankid, depdate, damount, comments FROM deposits ORDER BY id")
        End Function
        
        Public Overridable Function Update(ByVal dataTable As Trading_managerDataSet.depositsDataTable) As Integer
            Using connection As Global.Mono.Data.Sqlite.SqliteConnection = Open()
                Dim adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter()
                ' The id is left out of the INSERT so that the database assigns it, and it is not
                ' read back into the row. That is why callers Fill again after Update. With only
                ' insert and delete commands, a modified row cannot be saved, and Update throws if
                ' it finds one.
                adapter.InsertCommand = NewCommand(connection, "INSERT INTO deposits (bankid, depdate, damount, comments) VALUES (@bankid, @depdate, @damount, @comments)", "bankid", "depdate", "damount", "comments")
                adapter.DeleteCommand = NewCommand(connection, "DELETE FROM deposits WHERE id = @id", "id")
                Return adapter.Update(dataTable)
            End Using
        End Function
    End Class
    
    Partial Public Class parametersTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Overridable Function Fill(ByVal dataTable As Trading_managerDataSet.parametersDataTable) As Integer
            Return TableAdapterConnection.Fill(dataTable, "SELECT * FROM parameters ORDER BY ID")
        End Function
        
        Public Overridable Function Update(ByVal dataTable As Trading_managerDataSet.parametersDataTable) As Integer
            Dim columns As New Global.System.Collections.Generic.List(Of String)
            For Each column As Global.System.Data.DataColumn In dataTable.Columns
                If column IsNot dataTable.IDColumn Then columns.Add(column.ColumnName)
            Next
            Dim sets As String = String.Join(", ", columns.ConvertAll(Function(name) name & " = @" & name))
            ' ID is added after the SET text is built. It becomes a parameter for the WHERE clause
            ' but is never assigned.
            columns.Add("ID")
            Using connection As Global.Mono.Data.Sqlite.SqliteConnection = Open()
                Dim adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter()
                adapter.UpdateCommand = NewCommand(connection, "UPDATE parameters SET " & sets & " WHERE ID = @ID", columns.ToArray())
                Return adapter.Update(dataTable)
            End Using
        End Function
    End Class
    
    Partial Public Class parameters_sumsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Overridable Function Fill(ByVal dataTable As Trading_managerDataSet.parameters_sumsDataTable) As Integer
            ' The brackets are needed because the name has a space. The tests show it gives one
            ' row per bank: the sums of deposits, withdrawals and profitloss, and an
            ' overall_profit of deposits less withdrawals plus profitloss, which is 0 when there
            ' are none. There is no Update here, so these rows are read only.
            Return TableAdapterConnection.Fill(dataTable, "SELECT * FROM [parameters sums] ORDER BY ID")
        End Function
    End Class
End Namespace
