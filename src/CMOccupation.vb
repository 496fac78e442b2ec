Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports Microsoft.Data.SqlClient

''' <summary>
''' The CMOccupation object represents CMOccupation table in database.
''' </summary>
Public Class CMOccupation
	Inherits CMOccupationBase

#Region "Constructors"
    ''' <summary>
    ''' Guid.ToString gives the 36-character hyphenated form, for example 8-4-4-4-12 hex digits.
    ''' This fits the 50-character OccID output in ExisteByOccCodeOnly.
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

                Using cmd As New SqlCommand("CMRowCountCMOccupation", conn)

                    cmd.CommandType = CommandType.StoredProcedure

                    ' Execute the command and get value
                    Return Convert.ToInt32(cmd.ExecuteScalar)
                End Using
            End Using

        Catch ex As Exception
            log.Error("RowCount", ex)
            ' The error is passed on, so a failed count does not look like an empty table.
            Throw
        End Try
    End Function

    Public Shared Function GetAllCMOccupationSearch() As DataTable
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMGetAllCMOccupationSearch", conn)

                    cmd.CommandType = CommandType.StoredProcedure

                    ' Execute the command and use a SqlDataAdapter to fill a DataTable
                    Dim dataTable As New DataTable

                    Using da As New SqlDataAdapter(cmd)
                        ' Fill loads only the first result set into this table.
                        da.Fill(dataTable)
                    End Using

                    ' Set the results
                    dataTable.PrimaryKey = New DataColumn() {dataTable.Columns("OccID")}
                    Return dataTable
                End Using
            End Using

        Catch ex As Exception
            log.Error("GetAllCMOccupationSearch", ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Gets a OccName using OccID.
    ''' </summary>
    Public Shared Function GetOccNameByOccID(OccID As String) As String
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMGetNameCMOccupation_ByOccID", conn)

                    cmd.CommandType = CommandType.StoredProcedure

                    cmd.Parameters.AddWithValue("@OccID", OccID)
                    ' The output holds at most 200 characters, so a longer name comes back cut
                    ' short.
                    cmd.Parameters.Add("@OccName", SqlDbType.NVarChar, 200).Direction = ParameterDirection.Output

                    cmd.ExecuteNonQuery()

                    ' A null output, as when no occupation matches, gives an empty string.
                    If cmd.Parameters("@OccName").Value IsNot DBNull.Value Then
                        Return cmd.Parameters("@OccName").Value.ToString()
                    Else
                        Return String.Empty
                    End If
                End Using
            End Using

        Catch ex As Exception
            log.Error("GetOccNameByOccID", ex)
            ' An error also gives an empty string, the same as "no such occupation".
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Check OccCode is already existed
    ''' </summary>
    Public Shared Function ExisteByOccCode(OccID As String, OccCode As String) As Boolean
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMExistsCMOccupation_ByOccCode", conn)

                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@OccID", OccID)
                    ' OccID is passed along with the code, and how it affects the match is decided
                    ' by the procedure.
                    cmd.Parameters.AddWithValue("@OccCode", OccCode)

                    ' Execute the command and get value
                    Return Convert.ToInt32(cmd.ExecuteScalar) > 0
                End Using
            End Using

        Catch ex As Exception
            log.Error("ExisteByOccCode", ex)
            ' The error is passed on, so a failed check does not read as "code not taken".
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Check OccCode is already existed or not
    ''' return OccID exist
    ''' </summary>
    Public Overloads Shared Function ExisteByOccCodeOnly(OccCode As String) As String
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMExistsCMOccupation_ByOccCodeOnly", conn)

                    cmd.CommandType = CommandType.StoredProcedure

                    ' VarChar(50) is enough for a NewID value of 36 characters.
                    cmd.Parameters.Add("@OccID", SqlDbType.VarChar, 50).Direction = ParameterDirection.Output
                    cmd.Parameters.AddWithValue("@OccCode", OccCode)

                    cmd.ExecuteNonQuery()

                    ' A null output means no occupation has this code.
                    If cmd.Parameters("@OccID").Value IsNot DBNull.Value Then
                        Return cmd.Parameters("@OccID").Value.ToString()
                    Else
                        Return String.Empty
                    End If
                End Using
            End Using

        Catch ex As Exception
            log.Error("ExisteByOccCodeOnly", ex)
            ' The error is passed on, so only a free code gives an empty string.
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Check OccName is already existed
    ''' </summary>
    Public Shared Function ExisteByOccName(OccID As String, OccName As String) As Boolean
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMExistsCMOccupation_ByOccName", conn)

                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@OccID", OccID)
                    ' A Nothing OccName throws here, and the error is logged and passed on.
                    ' Trimming means " Nurse " is checked as "Nurse".
                    cmd.Parameters.AddWithValue("@OccName", OccName.Trim())

                    ' Execute the command and get value
                    Return Convert.ToInt32(cmd.ExecuteScalar) > 0
                End Using
            End Using

        Catch ex As Exception
            log.Error("ExisteByOccName", ex)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Check OccNameEng is already existed
    ''' </summary>
    Public Shared Function ExisteByOccNameEng(OccID As String, OccName As String) As Boolean
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMExistsCMOccupation_ByOccNameEng", conn)

                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@OccID", OccID)
                    ' The parameter is named OccName but holds the English name. It is trimmed the
                    ' same way as in ExisteByOccName.
                    cmd.Parameters.AddWithValue("@OccNameEng", OccName.Trim())

                    ' Execute the command and get value
                    Return Convert.ToInt32(cmd.ExecuteScalar) > 0
                End Using
            End Using

        Catch ex As Exception
            log.Error("ExisteByOccNameEng", ex)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Checks if this object is used.
    ''' </summary>
    Public Shared Function UsedOccID(OccID As String) As Boolean
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMUsedCMOccupation", conn)

                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@OccID", OccID)

                    ' Any positive count means the occupation is in use.
                    cmd.Parameters.Add("@HaveUsed", SqlDbType.BigInt).Direction = ParameterDirection.Output

                    cmd.ExecuteNonQuery()

                    Dim haveUsed As Object = cmd.Parameters("@HaveUsed").Value
                    If haveUsed IsNot DBNull.Value Then
                        Return (Convert.ToInt64(haveUsed) > 0)
                    Else
                        Return False
                    End If
                End Using
            End Using

        Catch ex As Exception
            log.Error("UsedOccID", ex)
                ' Errors are passed on, so they do not read as "not used".
            Throw
        End Try
    End Function

#End Region

End Class
