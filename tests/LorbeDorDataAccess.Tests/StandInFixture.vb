''' <summary>
''' Starts the SQL Server stand-in (stubs/SqlServerStandIn) on a free port with the schema script
''' and points the library at it. The database tests share it and run one at a time.
''' </summary>
Public Class StandInFixture
    Implements IDisposable

    Private ReadOnly _server As New SqlServerStandIn.StandInServer(Path.Combine(AppContext.BaseDirectory, "Database", "LorbeDor.sql"))

    Public ReadOnly ConnectionString As String

    Sub New()
        _server.Start(0)
        ConnectionString = "Server=127.0.0.1," & _server.Port & ";Database=LorbeDor;User ID=sa;Password=standin;Encrypt=False"
        DatabaseUtilities.ConnectionString = ConnectionString
    End Sub

    ''' <summary>Puts rows in place for the classes that have no save of their own.</summary>
    Public Sub Execute(sql As String, ParamArray values As Object())
        Using conn As New Microsoft.Data.SqlClient.SqlConnection(ConnectionString)
            conn.Open()
            Using cmd As New Microsoft.Data.SqlClient.SqlCommand(sql, conn)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _server.Dispose()
    End Sub

End Class

<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class
