' Stand-in for the OLE DB classes with the Jet 4.0 provider, which can't be had off Windows. It
' holds only what the form calls, and hands the work to SQLite through Mono.Data.Sqlite: the file
' named by the connection string's Data Source must be a SQLite database, and the form's Jet SQL
' runs as it stands, but for ALike, which becomes LIKE.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public ReadOnly ConnectionString As String

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of Object)

        ' As in OLE DB, parameters are positional: the name is ignored.
        Public Sub AddWithValue(parameterName As String, value As Object)
            Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public ReadOnly Parameters As New OleDbParameterCollection
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly SelectCommand As New OleDbCommand
        Private ReadOnly query As String
        Private ReadOnly connection As OleDbConnection

        Public Sub New(query As String, connection As OleDbConnection)
            Me.query = query
            Me.connection = connection
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Dim settings As New Common.DbConnectionStringBuilder With {.ConnectionString = connection.ConnectionString}
            Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & settings("Data Source").ToString() & ";FailIfMissing=True"),
                  cmd As New Mono.Data.Sqlite.SqliteCommand(query.Replace(" ALike ", " LIKE "), con)
                For Each value As Object In SelectCommand.Parameters
                    ' A parameter with no name binds to the next "?".
                    cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = value})
                Next
                Return New Mono.Data.Sqlite.SqliteDataAdapter(cmd).Fill(dataTable)
            End Using
        End Function
    End Class

End Namespace
