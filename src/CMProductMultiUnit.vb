' Adds to CMProductMultiUnitBase a GUID key generator and a delete of every row for one ProductID
' through a stored procedure. That delete logs failures through log and does not rethrow them.
Imports Microsoft.Data.SqlClient


Public Class CMProductMultiUnit
    Inherits CMProductMultiUnitBase


    Public Shared Function NewID() As String
        Return Guid.NewGuid.ToString()
    End Function

    Public Shared Sub RemoveByProductID(ByVal ProductID As String)
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using cmd As New SqlCommand("CMDeleteCMProductMultiUnit_ByProductID", conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@ProductID", ProductID)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            log.Error("RemoveByProductID", ex)
        End Try
    End Sub

End Class
