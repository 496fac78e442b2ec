' Adds shared lookup and validation queries for product sizes on top of CMProductSizeBase. Each
' function opens its own connection, runs one stored procedure and reads the result from either a
' scalar or an output parameter. Failures are caught and logged, and the caller gets a neutral
' result (0, False, String.Empty or Nothing), which looks the same as a legitimate "not found"
' answer.
Imports log4net
Imports Microsoft.Data.SqlClient

Public Class CMProductSize
    Inherits CMProductSizeBase

#Region "Constructors"

    ''' <summary>
    ''' Adds no setup of its own. All field initialisation happens in the base constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

#End Region

#Region "Shared Methods"

    ''' <summary>
    ''' Generates a new key as a GUID string in the default 36-character form with hyphens. No
    ''' database access is involved.
    ''' </summary>
    Public Overloads Shared Function NewID() As String
        Return Guid.NewGuid.ToString
    End Function

    ''' <summary>
    ''' Returns 0 on failure, the same as for an empty table.
    ''' </summary>
    Public Overloads Shared Function RowCount() As Integer
        Try
            Using cnn As New SqlConnection(DatabaseUtilities.ConnectionString)
                cnn.Open()
                Using sqlComm As New SqlCommand("CMRowCountCMProductSize", cnn)
                    sqlComm.CommandType = CommandType.StoredProcedure
                    Return Convert.ToInt32(sqlComm.ExecuteScalar())
                End Using
            End Using
        Catch ex As Exception
            log.Error("RowCount", ex)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Fills a DataTable directly and sets SizeID as its primary key so that rows can be found by
    ''' key. Duplicate or null SizeID values make that assignment throw, and the function then
    ''' returns Nothing.
    ''' </summary>
    Public Shared Function GetAllCMProductSizeSearch() As DataTable
        Try
            Using cnn As New SqlConnection(DatabaseUtilities.ConnectionString)
                cnn.Open()
                Using sqlComm As New SqlCommand("CMGetAllCMProductSizeSearch", cnn)
                    sqlComm.CommandType = CommandType.StoredProcedure
                    Dim tb As New DataTable
                    Using sda As New SqlDataAdapter(sqlComm)
                        sda.Fill(tb)
                    End Using
                    tb.PrimaryKey = New DataColumn() {tb.Columns("SizeID")}
                    Return tb
                End Using
            End Using
        Catch ex As Exception
            log.Error("GetAllCMProductSizeSearch", ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the name through an output parameter. Both DBNull and an exception yield
    ''' String.Empty, so an empty result can mean "no such size" or "query failed".
    ''' </summary>
    Public Shared Function GetSizeNameBySizeID(SizeID As String) As String
        Try
            Using cnn As New SqlConnection(DatabaseUtilities.ConnectionString)
                cnn.Open()
                Using sqlComm As New SqlCommand("CMGetNameCMProductSize_BySizeID", cnn)
                    sqlComm.CommandType = CommandType.StoredProcedure
                    sqlComm.Parameters.AddWithValue("@SizeID", SizeID)
                    ' A string output parameter needs an explicit size. The 200 declared here caps
                    ' how many characters can come back.
                    sqlComm.Parameters.Add("@SizeName", SqlDbType.NVarChar, 200).Direction = ParameterDirection.Output
                    sqlComm.ExecuteNonQuery()
                    If sqlComm.Parameters("@SizeName").Value IsNot DBNull.Value Then
                        Return sqlComm.Parameters("@SizeName").Value.ToString()
                    Else
                        Return String.Empty
                    End If
                End Using
            End Using
        Catch ex As Exception
            log.Error("GetSizeNameBySizeID", ex)
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Both values are passed to the procedure, which decides how they are compared. A count above
    ''' 0 gives True, and any exception gives False.
    ''' </summary>
    Public Shared Function ExisteBySizeCode(SizeID As String, SizeCode As String) As Boolean
        Try
            Using cnn As New SqlConnection(DatabaseUtilities.ConnectionString)
                cnn.Open()
                Using sqlComm As New SqlCommand("CMExistsCMProductSize_BySizeCode", cnn)
                    sqlComm.CommandType = CommandType.StoredProcedure
                    sqlComm.Parameters.AddWithValue("@SizeID", SizeID)
                    sqlComm.Parameters.AddWithValue("@SizeCode", SizeCode)
                    Return Convert.ToInt32(sqlComm.ExecuteScalar()) > 0
                End Using
            End Using
        Catch ex As Exception
            log.Error("ExisteBySizeCode", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Despite its name, this returns a String: the SizeID of the match, or String.Empty when there
    ''' is no match or an error. SqlClient binds stored-procedure parameters by name, so declaring
    ''' the output before the input does not matter.
    ''' </summary>
    Public Shared Function ExisteBySizeCodeOnly(SizeCode As String) As String
        Try
            Using cnn As New SqlConnection(DatabaseUtilities.ConnectionString)
                cnn.Open()
                Using sqlComm As New SqlCommand("CMExistsCMProductSize_BySizeCodeOnly", cnn)
                    sqlComm.CommandType = CommandType.StoredProcedure
                    sqlComm.Parameters.Add("@SizeID", SqlDbType.VarChar, 50).Direction = ParameterDirection.Output
                    sqlComm.Parameters.AddWithValue("@SizeCode", SizeCode)
                    sqlComm.ExecuteNonQuery()
                    If sqlComm.Parameters("@SizeID").Value IsNot DBNull.Value Then
                        Return sqlComm.Parameters("@SizeID").Value.ToString()
                    Else
                        Return String.Empty
                    End If
                End Using
            End Using
        Catch ex As Exception
            log.Error("ExisteBySizeCodeOnly", ex)
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' SizeName is trimmed before it is sent, so " M " is checked as "M". A Nothing SizeName throws
    ''' on Trim, and the Catch turns that into False.
    ''' </summary>
    Public Shared Function ExisteBySizeName(SizeID As String, SizeName As String) As Boolean
        Try
            Using cnn As New SqlConnection(DatabaseUtilities.ConnectionString)
                cnn.Open()
                Using sqlComm As New SqlCommand("CMExistsCMProductSize_BySizeName", cnn)
                    sqlComm.CommandType = CommandType.StoredProcedure
                    sqlComm.Parameters.AddWithValue("@SizeID", SizeID)
                    sqlComm.Parameters.AddWithValue("@SizeName", SizeName.Trim)
                    Return Convert.ToInt32(sqlComm.ExecuteScalar()) > 0
                End Using
            End Using
        Catch ex As Exception
            log.Error("ExisteBySizeName", ex)
            Return False
        End Try
    End Function

    Public Shared Function ExisteBySizeNameEng(SizeID As String, SizeName As String) As Boolean
        Try
            Using cnn As New SqlConnection(DatabaseUtilities.ConnectionString)
                cnn.Open()
                Using sqlComm As New SqlCommand("CMExistsCMProductSize_BySizeNameEng", cnn)
                    sqlComm.CommandType = CommandType.StoredProcedure
                    sqlComm.Parameters.AddWithValue("@SizeID", SizeID)
                    sqlComm.Parameters.AddWithValue("@SizeNameEng", SizeName.Trim)
                    Return Convert.ToInt32(sqlComm.ExecuteScalar()) > 0
                End Using
            End Using
        Catch ex As Exception
            log.Error("ExisteBySizeNameEng", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The procedure reports usage through a BigInt output, which is read with Convert.ToInt64. Any
    ''' positive count means the size is used, while DBNull or an exception returns False.
    ''' </summary>
    Public Shared Function UsedSizeID(SizeID As String) As Boolean
        Try
            Using cnn As New SqlConnection(DatabaseUtilities.ConnectionString)
                cnn.Open()
                Using sqlComm As New SqlCommand("CMUsedCMProductSize", cnn)
                    sqlComm.CommandType = CommandType.StoredProcedure
                    sqlComm.Parameters.AddWithValue("@SizeID", SizeID)
                    sqlComm.Parameters.Add("@HaveUsed", SqlDbType.BigInt).Direction = ParameterDirection.Output
                    sqlComm.ExecuteNonQuery()
                    Dim result As Object = sqlComm.Parameters("@HaveUsed").Value
                    If result IsNot DBNull.Value Then
                        Return Convert.ToInt64(result) > 0
                    End If
                    Return False
                End Using
            End Using
        Catch ex As Exception
            log.Error("UsedSizeID", ex)
            Return False
        End Try
    End Function

#End Region

End Class
