Imports System.Configuration
Imports Mono.Data.Sqlite

Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' The SQLite database named by the connection string EMR. Values go in as parameters @p0, @p1, …
    ''' in the order given.
    ''' </summary>
    Friend Module Database

        ''' <summary>
        ''' Query opens a new connection for each call, binds the values in order and fills a new
        ''' table. When nothing matches, the table comes back with zero rows rather than Nothing, so
        ''' callers test Rows.Count.
        ''' </summary>
        Friend Function Query(ByVal Sql As String, ByVal ParamArray Values() As Object) As DataTable
            Dim table As New DataTable
            ' The Using block disposes the connection and the adapter as the call returns, so only
            ' the filled table outlives it.
            Using connection As SqliteConnection = Open(), adapter As New SqliteDataAdapter(Command(connection, Sql, Values))
                adapter.Fill(table)
            End Using
            Return table
        End Function

        Friend Function Execute(ByVal Sql As String, ByVal ParamArray Values() As Object) As Integer
            Using connection As SqliteConnection = Open()
                ' The result is the count ExecuteNonQuery reports for the statement.
                Return Command(connection, Sql, Values).ExecuteNonQuery()
            End Using
        End Function

        Private Function Open() As SqliteConnection
            ' If no connection string named EMR is configured, ConnectionStrings("EMR") is Nothing
            ' and reading ConnectionString throws.
            Dim connection As New SqliteConnection(ConfigurationManager.ConnectionStrings("EMR").ConnectionString)
            connection.Open()
            Return connection
        End Function

        Private Function Command(ByVal Connection As SqliteConnection, ByVal Sql As String, ByVal Values() As Object) As SqliteCommand
            Dim cmd As New SqliteCommand(Sql, Connection)
            For i As Integer = 0 To Values.Length - 1
                ' Position alone gives the name, so the third value binds as @p2. A Nothing value
                ' is sent as DBNull.Value.
                cmd.Parameters.AddWithValue("@p" & i, If(Values(i), DBNull.Value))
            Next
            Return cmd
        End Function

    End Module

End Namespace
