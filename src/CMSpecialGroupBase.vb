' Maps one special-group record between a SQL Server table, reached through stored procedures, and
' an object whose properties mirror its columns. Shared methods check existence, list all groups
' and delete by GroupID. Instance methods fill the object with Load and write it back with Save,
' which picks the insert or update procedure from IsNew. Each call opens its own connection from
' DatabaseUtilities.ConnectionString, so no two calls share a transaction. Every database method
' catches all exceptions and logs them through the shared log4net logger, reporting failure only
' as False, Nothing or unchanged properties.
Imports System
Imports System.Data
Imports Microsoft.Data.SqlClient


''' <summary>
''' MustInherit, so it is used through a derived class. The log field is keyed to this base type, so
''' entries written by derived code appear under this logger's name.
''' </summary>
Public MustInherit Class CMSpecialGroupBase

#Region "Variables"
    Protected Shared ReadOnly log As log4net.ILog = log4net.LogManager.GetLogger(GetType(CMSpecialGroupBase))
    Private _GroupID As String
    Private _GroupCode As String
    Private _GroupName As String
    Private _GroupNameEng As String
    Private _Remark As String
    Private _CreateBy As String
    Private _CreateDate As DateTime
    Private _ModifyBy As String
    Private _ModifyDate As DateTime
    ''' <summary>
    ''' Selects the procedure Save runs: True sends an insert, False an update.
    ''' </summary>
    Private _IsNew As Boolean
#End Region

#Region "Constructors"
    ''' <summary>
    ''' Strings start at String.Empty and both dates at 1 January 1900. These are the same fallbacks
    ''' Load applies to NULL columns, so a fresh object and one loaded from a row of NULLs hold
    ''' equal values apart from GroupID.
    ''' </summary>
    Public Sub New()
        GroupID = String.Empty
        GroupCode = String.Empty
        GroupName = String.Empty
        GroupNameEng = String.Empty
        Remark = String.Empty
        CreateBy = String.Empty
        CreateDate = New DateTime(1900, 1, 1)
        ModifyBy = String.Empty
        ModifyDate = New DateTime(1900, 1, 1)
        ' Nothing else in this class sets IsNew to True, not even Load. A caller creating a record
        ' must set it before Save, or Save runs Update instead.
        IsNew = False
    End Sub
#End Region

#Region "Public Static Methods"
    ''' <summary>
    ''' Returns True when the first column of the first row converts to a number above zero. An
    ''' empty result gives Nothing, which Convert.ToInt32 turns into 0 and so False. A logged
    ''' failure also gives False, so callers cannot tell a missing group from a database error.
    ''' </summary>
    Public Shared Function Existe(ByVal GroupID As String) As Boolean
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMExistsCMSpecialGroup", conn)
                    cmd.CommandType = CommandType.StoredProcedure

                    cmd.Parameters.AddWithValue("@GroupID", GroupID)

                    Return (Convert.ToInt32(cmd.ExecuteScalar()) > 0)
                End Using
            End Using
        Catch ex As Exception
            log.Error("Existe", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the first table of the procedure's results, or Nothing after logging any error, so
    ''' callers must check for Nothing before use.
    ''' </summary>
    Public Shared Function GetAllCMSpecialGroup() As DataTable
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMGetAllCMSpecialGroup", conn)
                    cmd.CommandType = CommandType.StoredProcedure

                    Dim ds As New DataSet
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(ds)
                    End Using

                    ' Setting GroupID as the primary key lets callers look rows up with Rows.Find.
                    ' If the result holds duplicate GroupID values, setting the key throws, and
                    ' the method logs the error and returns Nothing.
                    With ds.Tables(0)
                        .PrimaryKey = New DataColumn() {.Columns("GroupID")}
                    End With

                    Return ds.Tables(0)
                End Using
            End Using
        Catch ex As Exception
            log.Error("GetAllCMSpecialGroup", ex)
            Return Nothing
        End Try
    End Function
#End Region

#Region "Public Instance Methods"
    ''' <summary>
    ''' Fills the properties from the first row the procedure returns. If no row comes back, the
    ''' object is left as it was. An error partway through the row is logged and leaves changed only
    ''' the properties read before it.
    ''' </summary>
    Public Overridable Sub Load(ByVal GroupID As String)
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMGetCMSpecialGroup", conn)
                    cmd.CommandType = CommandType.StoredProcedure

                    cmd.Parameters.AddWithValue("@GroupID", GroupID)
                    Using dr As SqlDataReader = cmd.ExecuteReader()
                        If dr.Read Then
                            ' GroupID is read without a DBNull check, so the procedure must return
                            ' a non-null key. The other columns fall back to String.Empty or 1
                            ' January 1900.
                            Me.GroupID = dr.GetString(dr.GetOrdinal("GroupID"))
                            Me.GroupCode = If(dr.IsDBNull(dr.GetOrdinal("GroupCode")), String.Empty, dr.GetString(dr.GetOrdinal("GroupCode")))
                            Me.GroupName = If(dr.IsDBNull(dr.GetOrdinal("GroupName")), String.Empty, dr.GetString(dr.GetOrdinal("GroupName")))
                            Me.GroupNameEng = If(dr.IsDBNull(dr.GetOrdinal("GroupNameEng")), String.Empty, dr.GetString(dr.GetOrdinal("GroupNameEng")))
                            Me.Remark = If(dr.IsDBNull(dr.GetOrdinal("Remark")), String.Empty, dr.GetString(dr.GetOrdinal("Remark")))
                            Me.CreateBy = If(dr.IsDBNull(dr.GetOrdinal("CreateBy")), String.Empty, dr.GetString(dr.GetOrdinal("CreateBy")))
                            ' DateTime.Parse reads the fallback text using the current culture. In
                            ' "01/01/1900" day and month are both 1, so day-first and month-first
                            ' cultures both give 1 January 1900.
                            Me.CreateDate = If(dr.IsDBNull(dr.GetOrdinal("CreateDate")), DateTime.Parse("01/01/1900"), dr.GetDateTime(dr.GetOrdinal("CreateDate")))
                            Me.ModifyBy = If(dr.IsDBNull(dr.GetOrdinal("ModifyBy")), String.Empty, dr.GetString(dr.GetOrdinal("ModifyBy")))
                            Me.ModifyDate = If(dr.IsDBNull(dr.GetOrdinal("ModifyDate")), DateTime.Parse("01/01/1900"), dr.GetDateTime(dr.GetOrdinal("ModifyDate")))
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            log.Error("Load", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Passes back the Boolean from Insert or Update unchanged. True means the procedure ran
    ''' without an exception and False means a logged failure; True does not show that any row was
    ''' affected.
    ''' </summary>
    Public Function Save() As Boolean
        If Me.IsNew Then
            Return Me.Insert()
        Else
            Return Me.Update()
        End If
    End Function

    ''' <summary>
    ''' Sends every field to the add procedure. GroupID goes as it is. Each other string that is
    ''' empty or whitespace, and each date the DatabaseUtilities check flags, goes as DBNull, so a
    ''' GroupCode of "   " is stored as NULL rather than spaces.
    ''' </summary>
    Private Function Insert() As Boolean
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMAddCMSpecialGroup", conn)
                    cmd.CommandType = CommandType.StoredProcedure

                    cmd.Parameters.AddWithValue("@GroupID", Me._GroupID)
                    cmd.Parameters.AddWithValue("@GroupCode", SetNullValue(String.IsNullOrWhiteSpace(Me._GroupCode), Me._GroupCode))
                    cmd.Parameters.AddWithValue("@GroupName", SetNullValue(String.IsNullOrWhiteSpace(Me._GroupName), Me._GroupName))
                    cmd.Parameters.AddWithValue("@GroupNameEng", SetNullValue(String.IsNullOrWhiteSpace(Me._GroupNameEng), Me._GroupNameEng))
                    cmd.Parameters.AddWithValue("@Remark", SetNullValue(String.IsNullOrWhiteSpace(Me._Remark), Me._Remark))
                    cmd.Parameters.AddWithValue("@CreateBy", SetNullValue(String.IsNullOrWhiteSpace(Me._CreateBy), Me._CreateBy))
                    cmd.Parameters.AddWithValue("@CreateDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._CreateDate), Me._CreateDate))
                    cmd.Parameters.AddWithValue("@ModifyBy", SetNullValue(String.IsNullOrWhiteSpace(Me._ModifyBy), Me._ModifyBy))
                    cmd.Parameters.AddWithValue("@ModifyDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._ModifyDate), Me._ModifyDate))

                    cmd.ExecuteNonQuery()
                End Using
            End Using

            ' Reached only when ExecuteNonQuery did not throw; the row count it returns is
            ' discarded.
            Return True
        Catch ex As Exception
            log.Error("Insert", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Uses the same parameter mapping as Insert but calls the update procedure. Because it is
    ''' Public, callers can run it directly and skip the IsNew check in Save.
    ''' </summary>
    Public Function Update() As Boolean
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMUpdateCMSpecialGroup", conn)
                    cmd.CommandType = CommandType.StoredProcedure

                    cmd.Parameters.AddWithValue("@GroupID", Me._GroupID)
                    cmd.Parameters.AddWithValue("@GroupCode", SetNullValue(String.IsNullOrWhiteSpace(Me._GroupCode), Me._GroupCode))
                    cmd.Parameters.AddWithValue("@GroupName", SetNullValue(String.IsNullOrWhiteSpace(Me._GroupName), Me._GroupName))
                    cmd.Parameters.AddWithValue("@GroupNameEng", SetNullValue(String.IsNullOrWhiteSpace(Me._GroupNameEng), Me._GroupNameEng))
                    cmd.Parameters.AddWithValue("@Remark", SetNullValue(String.IsNullOrWhiteSpace(Me._Remark), Me._Remark))
                    cmd.Parameters.AddWithValue("@CreateBy", SetNullValue(String.IsNullOrWhiteSpace(Me._CreateBy), Me._CreateBy))
                    cmd.Parameters.AddWithValue("@CreateDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._CreateDate), Me._CreateDate))
                    cmd.Parameters.AddWithValue("@ModifyBy", SetNullValue(String.IsNullOrWhiteSpace(Me._ModifyBy), Me._ModifyBy))
                    cmd.Parameters.AddWithValue("@ModifyDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._ModifyDate), Me._ModifyDate))

                    cmd.ExecuteNonQuery()
                End Using
            End Using

            Return True
        Catch ex As Exception
            log.Error("Update", ex)
            Return False
        End Try
    End Function
#End Region

#Region "Public Shared Methods"
    ''' <summary>
    ''' Deletes by key without loading the object first. Errors are logged and swallowed, and the
    ''' Sub returns nothing, so a failed delete is invisible to the caller.
    ''' CMSpecialGroupDT.RemoveByGroupID deletes by the same key on its own connection, so the two
    ''' deletes never share a transaction.
    ''' </summary>
    Public Shared Sub Remove(ByVal GroupID As String)
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMDeleteCMSpecialGroup", conn)
                    cmd.CommandType = CommandType.StoredProcedure

                    cmd.Parameters.AddWithValue("@GroupID", GroupID)

                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            log.Error("Remove", ex)
        End Try
    End Sub
#End Region

#Region "Class Helper Methods"
    ''' <summary>
    ''' Turns a caller-decided "no value" flag into DBNull.Value so the procedure receives SQL NULL;
    ''' otherwise it passes the value through as Object. Example: (True, "") gives DBNull.Value, and
    ''' (False, "A1") gives "A1".
    ''' </summary>
    Private Function SetNullValue(ByVal isNullValue As Boolean, ByVal value As Object) As Object
        Return If(isNullValue, DBNull.Value, value)
    End Function
#End Region

#Region "Properties"
    ''' <summary>
    ''' The properties are plain pass-throughs: no setter validates or trims. Rules such as
    ''' whitespace becoming NULL apply only when Insert or Update builds its parameters.
    ''' </summary>
    Public Property GroupID() As String
        Get
            Return _GroupID
        End Get
        Set(ByVal value As String)
            _GroupID = value
        End Set
    End Property

    Public Property GroupCode() As String
        Get
            Return _GroupCode
        End Get
        Set(ByVal value As String)
            _GroupCode = value
        End Set
    End Property

    Public Property GroupName() As String
        Get
            Return _GroupName
        End Get
        Set(ByVal value As String)
            _GroupName = value
        End Set
    End Property

    Public Property GroupNameEng() As String
        Get
            Return _GroupNameEng
        End Get
        Set(ByVal value As String)
            _GroupNameEng = value
        End Set
    End Property

    Public Property Remark() As String
        Get
            Return _Remark
        End Get
        Set(ByVal value As String)
            _Remark = value
        End Set
    End Property

    Public Property CreateBy() As String
        Get
            Return _CreateBy
        End Get
        Set(ByVal value As String)
            _CreateBy = value
        End Set
    End Property

    Public Property CreateDate() As DateTime
        Get
            Return _CreateDate
        End Get
        Set(ByVal value As DateTime)
            _CreateDate = value
        End Set
    End Property

    Public Property ModifyBy() As String
        Get
            Return _ModifyBy
        End Get
        Set(ByVal value As String)
            _ModifyBy = value
        End Set
    End Property

    Public Property ModifyDate() As DateTime
        Get
            Return _ModifyDate
        End Get
        Set(ByVal value As DateTime)
            _ModifyDate = value
        End Set
    End Property

    ''' <summary>
    ''' Set to True before Save for a group not yet in the table.
    ''' </summary>
    Public Property IsNew() As Boolean
        Get
            Return _IsNew
        End Get
        Set(ByVal value As Boolean)
            _IsNew = value
        End Set
    End Property
#End Region

End Class
