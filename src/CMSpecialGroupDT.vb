' Adds GUID key generation and a delete of all detail rows for one group to the detail-row data
' class. Errors go to the logger inherited from the base class.
Imports System
Imports Microsoft.Data.SqlClient

Public Class CMSpecialGroupDT
    Inherits CMSpecialGroupDTBase

#Region "Constructors"
    Public Sub New()
        MyBase.New()
    End Sub
#End Region

#Region "Public Shared Methods"
    ''' <summary>
    ''' Returns a fresh GUID in its default 36-character hyphenated text form, for use as a DTID
    ''' before setting IsNew and calling Save.
    ''' </summary>
    Public Shared Function NewID() As String
        Return Guid.NewGuid.ToString
    End Function

    ''' <summary>
    ''' Runs the delete-by-group procedure for GroupID on its own connection. Errors are logged and
    ''' swallowed, so callers see no failure.
    ''' </summary>
    Public Shared Sub RemoveByGroupID(ByVal GroupID As String)
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMDeleteCMSpecialGroupDT_ByGroupID", conn)
                    cmd.CommandType = CommandType.StoredProcedure

                    cmd.Parameters.AddWithValue("@GroupID", GroupID)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            log.Error("RemoveByGroupID", ex)
        End Try
    End Sub
#End Region

End Class
