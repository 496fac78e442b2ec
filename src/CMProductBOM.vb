''' <summary>
''' Adds two shared helpers to the product material line record: one makes a new GUID string key,
''' and one deletes every line that belongs to a given product. Both use the logger defined in the
''' base class.
''' </summary>
Public Class CMProductBOM
    Inherits CMProductBOMBase

#Region " Constructors "

#End Region

#Region " Implement "

    Public Shared Function NewID() As String
        Return System.Guid.NewGuid.ToString()
    End Function

    ''' <summary>
    ''' Any failure is logged and swallowed, so the caller gets no sign that the delete did not run.
    ''' </summary>
    Public Shared Sub RemoveByProductID(ByVal ProductID As String)
        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMDeleteCMProductBOM_ByProductID", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure
                    mySqlCommand.Parameters.AddWithValue("@ProductID", ProductID)
                    mySqlCommand.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            log.Error("RemoveByProductID", ex)
        End Try
    End Sub

#End Region


End Class
