''' <summary>
''' Adds shared lookup queries for product brands on top of the base class: a row count, a
''' searchable list keyed by BrandID, a name lookup, duplicate checks on code, name and English
''' name, and a usage check. Each call opens its own connection, runs one stored procedure and reads
''' a scalar, an output parameter or a filled table. Errors are never thrown to the caller. They are
''' logged and replaced by 0, Nothing, an empty string or False, so each of those values can also
''' mean a failure.
''' </summary>
Public Class CMProductBrand
    Inherits CMProductBrandBase

#Region " Constructors "

#End Region

#Region " Implement "

    ''' <summary>
    ''' Each call returns a new GUID in its default hyphenated 36-character form.
    ''' </summary>
    Public Shared Function NewID() As String
        Return System.Guid.NewGuid.ToString()
    End Function

    ''' <summary>
    ''' ExecuteScalar returning Nothing converts to 0, so an empty result and a failed query both
    ''' read as zero rows.
    ''' </summary>
    Public Shared Function RowCount() As Integer


        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMRowCountCMProductBrand", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure

                    Return Convert.ToInt32(mySqlCommand.ExecuteScalar)

                End Using
            End Using
        Catch ex As Exception
            log.Error("RowCount", ex)
            Return 0
        End Try


    End Function

    ''' <summary>
    ''' Fills a DataTable directly and sets BrandID as its primary key, so callers can find a brand
    ''' with Rows.Find. Returns Nothing on error.
    ''' </summary>
    Public Shared Function GetAllCMProductBrandSearch() As DataTable

        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMGetAllCMProductBrandSearch", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure

                    Dim myDataTable As New DataTable
                    Using myDataAdapter As New Microsoft.Data.SqlClient.SqlDataAdapter(mySqlCommand)
                        myDataAdapter.Fill(myDataTable)
                    End Using

                    myDataTable.PrimaryKey = New DataColumn() {myDataTable.Columns("BrandID")}

                    Return myDataTable
                End Using
            End Using
        Catch ex As Exception
            log.Error("GetAllCMProductBrandSearch", ex)
            Return Nothing
        End Try


    End Function

    ''' <summary>
    ''' The name comes back through an output parameter, not a result set. A NULL output and any
    ''' error both give an empty string, so callers cannot tell an unknown brand from a failure.
    ''' </summary>
    Public Shared Function GetBrandNameByBrandID(ByVal BrandID As String) As String
        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMGetNameCMProductBrand_ByBrandID", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure
                    mySqlCommand.Parameters.AddWithValue("@BrandID", BrandID)
                    ' Output parameters need an explicit type and size; a returned name longer
                    ' than 200 characters is cut to that size by the client.
                    mySqlCommand.Parameters.Add("@BrandName", SqlDbType.NVarChar, 200).Direction = ParameterDirection.Output
                    mySqlCommand.ExecuteNonQuery()
                    If mySqlCommand.Parameters("@BrandName").Value IsNot DBNull.Value Then
                        Return mySqlCommand.Parameters("@BrandName").Value.ToString
                    Else
                        Return String.Empty
                    End If
                End Using
            End Using
        Catch ex As Exception
            log.Error("GetBrandNameByBrandID", ex)
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Sends both the brand key and the code, and returns True when the procedure's count is above
    ''' zero. An error of any kind gives False, the same as no match.
    ''' </summary>
    Public Shared Function ExisteByBrandCode(ByVal BrandID As String, ByVal BrandCode As String) As Boolean
        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMExistsCMProductBrand_ByBrandCode", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure
                    mySqlCommand.Parameters.AddWithValue("@BrandID", BrandID)
                    mySqlCommand.Parameters.AddWithValue("@BrandCode", BrandCode)
                    Return Convert.ToInt32(mySqlCommand.ExecuteScalar()) > 0
                End Using
            End Using
        Catch ex As Exception
            log.Error("ExisteByBrandCode", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Even though the name reads like a yes/no check, this returns the BrandID found for the code
    ''' through a VarChar(50) output parameter. An empty string means either no match or an error.
    ''' </summary>
    Public Shared Function ExisteByBrandCodeOnly(ByVal BrandCode As String) As String
        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMExistsCMProductBrand_ByBrandCodeOnly", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure
                    mySqlCommand.Parameters.Add("@BrandID", SqlDbType.VarChar, 50).Direction = ParameterDirection.Output
                    mySqlCommand.Parameters.AddWithValue("@BrandCode", BrandCode)
                    mySqlCommand.ExecuteNonQuery()
                    If mySqlCommand.Parameters("@BrandID").Value IsNot DBNull.Value Then
                        Return mySqlCommand.Parameters("@BrandID").Value.ToString
                    Else
                        Return String.Empty
                    End If
                End Using
            End Using
        Catch ex As Exception
            log.Error("ExisteByBrandCodeOnly", ex)
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' The name is trimmed before it is sent, so " Red " is checked as "Red". A Nothing name throws
    ''' on Trim, and that error is caught and returned as False.
    ''' </summary>
    Public Shared Function ExisteByBrandName(ByVal BrandID As String, ByVal BrandName As String) As Boolean
        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMExistsCMProductBrand_ByBrandName", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure
                    mySqlCommand.Parameters.AddWithValue("@BrandID", BrandID)
                    mySqlCommand.Parameters.AddWithValue("@BrandName", BrandName.Trim())
                    Return Convert.ToInt32(mySqlCommand.ExecuteScalar()) > 0
                End Using
            End Using
        Catch ex As Exception
            log.Error("ExisteByBrandName", ex)
            Return False
        End Try
    End Function

    Public Shared Function ExisteByBrandNameEng(ByVal BrandID As String, ByVal BrandName As String) As Boolean
        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMExistsCMProductBrand_ByBrandNameEng", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure
                    mySqlCommand.Parameters.AddWithValue("@BrandID", BrandID)
                    mySqlCommand.Parameters.AddWithValue("@BrandNameEng", BrandName.Trim())
                    Return Convert.ToInt32(mySqlCommand.ExecuteScalar()) > 0
                End Using
            End Using
        Catch ex As Exception
            log.Error("ExisteByBrandNameEng", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Usage comes back through a BigInt output parameter. Any value above zero gives True, while
    ''' NULL or an error gives False, so False does not confirm that the brand is unused.
    ''' </summary>
    Public Shared Function UsedBrandID(ByVal BrandID As String) As Boolean
        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMUsedCMProductBrand", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure
                    mySqlCommand.Parameters.AddWithValue("@BrandID", BrandID)
                    mySqlCommand.Parameters.Add("@HaveUsed", SqlDbType.BigInt).Direction = ParameterDirection.Output
                    mySqlCommand.ExecuteNonQuery()
                    Dim returnValue As Object = mySqlCommand.Parameters("@HaveUsed").Value
                    If returnValue IsNot DBNull.Value Then
                        Return Convert.ToInt64(returnValue) > 0
                    Else
                        Return False
                    End If
                End Using
            End Using
        Catch ex As Exception
            log.Error("UsedBrandID", ex)
            Return False
        End Try
    End Function

#End Region


End Class
