' Shared lookups for product kinds, each opening its own SqlConnection from
' DatabaseUtilities.ConnectionString and running one stored procedure, alongside the row mapping
' and Load/Save inherited from CMProductKindBase. Every method catches its own exceptions, logs
' them through the inherited shared log and returns a neutral value (0, False, String.Empty or
' Nothing). A database failure therefore looks the same to a caller as an empty result.
Imports Microsoft.Data.SqlClient


Public Class CMProductKind
    Inherits CMProductKindBase

    ''' <summary>
    ''' Produces a new KindID as a GUID string, 36 characters in the default format, which fits the
    ''' 50-character VarChar used for KindID in ExisteByKindCodeOnly.
    ''' </summary>
    Public Shared Function NewID() As String
        Return Guid.NewGuid.ToString()
    End Function

    ''' <summary>
    ''' Returns the scalar from the row-count procedure. On any exception it logs and yields 0, so 0
    ''' can mean either an empty table or a failed query.
    ''' </summary>
    Public Shared Function RowCount() As Integer
        Dim _Result As Integer

        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using cmd As New SqlCommand("CMRowCountCMProductKind", conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    ' Convert.ToInt32 turns a Nothing scalar into 0. A DBNull scalar throws
                    ' instead, and the Catch then also gives 0.
                    _Result = Convert.ToInt32(cmd.ExecuteScalar())
                End Using
            End Using
        Catch ex As Exception
            log.Error("RowCount", ex)
            _Result = 0
        End Try

        Return _Result
    End Function

    Public Shared Function GetAllCMProductKindSearch() As DataTable
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using cmd As New SqlCommand("CMGetAllCMProductKindSearch", conn)
                    cmd.CommandType = CommandType.StoredProcedure

                    Dim _dtReturn As New DataTable
                    Using _da As New SqlDataAdapter(cmd)
                        _da.Fill(_dtReturn)
                    End Using

                    ' Keying the table on KindID lets callers use Rows.Find by ID. If the result
                    ' holds duplicate KindID values, setting the key throws and the method returns
                    ' Nothing through the Catch.
                    _dtReturn.PrimaryKey = New DataColumn() {_dtReturn.Columns("KindID")}

                    Return _dtReturn
                End Using
            End Using
        Catch ex As Exception
            log.Error("GetAllCMProductKindSearch", ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Reads the kind name from an NVarChar(200) output parameter rather than from a result set. A
    ''' NULL output and any error both come back as String.Empty.
    ''' </summary>
    Public Shared Function GetKindNameByKindID(ByVal KindID As String) As String
        Dim _KindName As String

        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using cmd As New SqlCommand("CMGetNameCMProductKind_ByKindID", conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@KindID", KindID)
                    cmd.Parameters.Add("@KindName", SqlDbType.NVarChar, 200).Direction = ParameterDirection.Output
                    cmd.ExecuteNonQuery()

                    If cmd.Parameters("@KindName").Value IsNot DBNull.Value Then
                        _KindName = cmd.Parameters("@KindName").Value.ToString
                    Else
                        _KindName = String.Empty
                    End If
                End Using
            End Using
        Catch ex As Exception
            log.Error("GetKindNameByKindID", ex)
            _KindName = String.Empty
        End Try

        Return _KindName
    End Function

    ''' <summary>
    ''' Sends both KindID and KindCode to the existence procedure and treats any positive count as
    ''' True. A failed call is logged and reported as False, the same as "not found".
    ''' </summary>
    Public Shared Function ExisteByKindCode(ByVal KindID As String, ByVal KindCode As String) As Boolean
        Dim _Result As Integer

        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using cmd As New SqlCommand("CMExistsCMProductKind_ByKindCode", conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@KindID", KindID)
                    cmd.Parameters.AddWithValue("@KindCode", KindCode)
                    _Result = Convert.ToInt32(cmd.ExecuteScalar)
                End Using
            End Using
        Catch ex As Exception
            log.Error("ExisteByKindCode", ex)
            _Result = 0
        End Try
        Return (_Result > 0)
    End Function

    ''' <summary>
    ''' Although it returns a String, this answers whether a code exists by handing back the
    ''' matching KindID from a VarChar(50) output parameter. It returns String.Empty when the output
    ''' is NULL or the call fails, so test the result with String.IsNullOrEmpty.
    ''' </summary>
    Public Shared Function ExisteByKindCodeOnly(ByVal KindCode As String) As String
        Dim _KindID As String

        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using cmd As New SqlCommand("CMExistsCMProductKind_ByKindCodeOnly", conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.Add("@KindID", SqlDbType.VarChar, 50).Direction = ParameterDirection.Output
                    cmd.Parameters.AddWithValue("@KindCode", KindCode)
                    cmd.ExecuteNonQuery()

                    If cmd.Parameters("@KindID").Value IsNot DBNull.Value Then
                        _KindID = cmd.Parameters("@KindID").Value.ToString
                    Else
                        _KindID = String.Empty
                    End If
                End Using
            End Using
        Catch ex As Exception
            log.Error("ExisteByKindCodeOnly", ex)
            _KindID = String.Empty
        End Try

        Return _KindID
    End Function

    Public Shared Function ExisteByKindName(ByVal KindID As String, ByVal KindName As String) As Boolean
        Dim _Result As Integer

        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using cmd As New SqlCommand("CMExistsCMProductKind_ByKindName", conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@KindID", KindID)
                    ' The name is trimmed before the lookup, so " Shoes " is compared as "Shoes".
                    ' A Nothing KindName throws on Trim inside the Try, and the method returns
                    ' False.
                    cmd.Parameters.AddWithValue("@KindName", KindName.Trim)
                    _Result = Convert.ToInt32(cmd.ExecuteScalar)
                End Using
            End Using
        Catch ex As Exception
            log.Error("ExisteByKindName", ex)
            _Result = 0
        End Try
        Return (_Result > 0)
    End Function

    Public Shared Function ExisteByKindNameEng(ByVal KindID As String, ByVal KindName As String) As Boolean
        Dim _Result As Integer

        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using cmd As New SqlCommand("CMExistsCMProductKind_ByKindNameEng", conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@KindID", KindID)
                    cmd.Parameters.AddWithValue("@KindNameEng", KindName.Trim)
                    _Result = Convert.ToInt32(cmd.ExecuteScalar)
                End Using
            End Using
        Catch ex As Exception
            log.Error("ExisteByKindNameEng", ex)
            _Result = 0
        End Try
        Return (_Result > 0)
    End Function

    ''' <summary>
    ''' Reports use of a kind from a BigInt output parameter. A value of 3 gives True, while 0 or
    ''' NULL give False, and an error is logged and also gives False.
    ''' </summary>
    Public Shared Function UsedKindID(ByVal KindID As String) As Boolean
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using cmd As New SqlCommand("CMUsedCMProductKind", conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@KindID", KindID)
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
            log.Error("UsedKindID", ex)
            Return False
        End Try
    End Function

End Class
