' Extends the option record with a new-id generator and a row count taken from the
' CMRowCountCMOption stored procedure, run on its own connection.
Imports System

Imports Microsoft.VisualBasic
Imports Microsoft.Data.SqlClient

Public Class CMOption
    Inherits CMOptionBase

#Region "Constructors"

    ''' <summary>
    ''' Each call returns a new random GUID as 36-character hyphenated text.
    ''' </summary>
    Public Shared Function NewID() As String
        Return Guid.NewGuid().ToString()
    End Function

#End Region

#Region "Public methods"

    Public Shared Function RowCount() As Integer
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMRowCountCMOption", conn)

                    cmd.CommandType = CommandType.StoredProcedure

                    ' Execute the command and get value
                    Return Convert.ToInt32(cmd.ExecuteScalar)
                End Using
            End Using

        Catch ex As Exception
            log.Error("RowCount", ex)
            ' A failure is logged and reported as 0, the same value an empty table gives.
            Return 0
        End Try
    End Function

#End Region

End Class
