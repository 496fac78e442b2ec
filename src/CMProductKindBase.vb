' Holds one product-kind row in memory and moves it to and from the database through stored
' procedures. Load fills the private fields from a single reader row, turning NULL columns into
' empty strings, an empty byte array, 0 or a 1900 date. Insert and Update go the other way,
' turning blank strings, an empty image and dates flagged by DatabaseUtilities.DateIsNullOrEmpty
' back into DBNull. Save picks Insert or Update from the IsNew flag. Each call opens and disposes
' its own connection, and failures are logged rather than thrown.
Imports Microsoft.Data.SqlClient


Public MustInherit Class CMProductKindBase

#Region "Private Members"
    Private _KindID As String
    Private _KindCode As String
    Private _KindName As String
    Private _KindNameEng As String
    ''' <summary>
    ''' An empty array, set by the constructor and by Load for a NULL column, stands for "no image".
    ''' Insert and Update send both an empty array and Nothing as DBNull.
    ''' </summary>
    Private _KindImage As Byte()
    Private _IsShowScreen As String
    Private _ListNo As Integer
    Private _Remark As String
    Private _CreateBy As String
    Private _CreateDate As Date
    Private _ModifyBy As String
    Private _ModifyDate As Date
    ''' <summary>
    ''' Drives Save: True sends the row through Insert, and False through Update. Nothing in this
    ''' class sets it to True, so a caller creating a new kind must set it before calling Save.
    ''' </summary>
    Private _IsNew As Boolean
#End Region

#Region "Public Properties"
    Public Property KindID() As String
        Get
            Return _KindID
        End Get
        Set(ByVal value As String)
            _KindID = value
        End Set
    End Property
    Public Property KindCode() As String
        Get
            Return _KindCode
        End Get
        Set(ByVal value As String)
            _KindCode = value
        End Set
    End Property
    Public Property KindName() As String
        Get
            Return _KindName
        End Get
        Set(ByVal value As String)
            _KindName = value
        End Set
    End Property
    Public Property KindNameEng() As String
        Get
            Return _KindNameEng
        End Get
        Set(ByVal value As String)
            _KindNameEng = value
        End Set
    End Property
    Public Property KindImage() As Byte()
        Get
            Return _KindImage
        End Get
        Set(ByVal value As Byte())
            _KindImage = value
        End Set
    End Property
    Public Property IsShowScreen() As String
        Get
            Return _IsShowScreen
        End Get
        Set(ByVal value As String)
            _IsShowScreen = value
        End Set
    End Property
    Public Property ListNo() As Integer
        Get
            Return _ListNo
        End Get
        Set(ByVal value As Integer)
            _ListNo = value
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
    Public Property CreateDate() As Date
        Get
            Return _CreateDate
        End Get
        Set(ByVal value As Date)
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
    Public Property ModifyDate() As Date
        Get
            Return _ModifyDate
        End Get
        Set(ByVal value As Date)
            _ModifyDate = value
        End Set
    End Property
    Public Property IsNew() As Boolean
        Get
            Return _IsNew
        End Get
        Set(ByVal value As Boolean)
            _IsNew = value
        End Set
    End Property
#End Region

#Region "Constructors"
    ''' <summary>
    ''' Starts every field at the same empty value Load uses for a NULL column, so a fresh instance
    ''' and a loaded all-NULL row look alike. IsNew starts False, so a bare New followed by Save
    ''' runs Update, not Insert.
    ''' </summary>
    Sub New()
        _KindID = String.Empty
        _KindCode = String.Empty
        _KindName = String.Empty
        _KindNameEng = String.Empty
        _KindImage = New Byte() {}
        _IsShowScreen = String.Empty
        _ListNo = 0
        _Remark = String.Empty
        _CreateBy = String.Empty
        ' 1 January 1900 serves as the empty date. Whether Insert and Update send it as NULL is
        ' decided by DatabaseUtilities.DateIsNullOrEmpty.
        _CreateDate = New Date(1900, 1, 1)
        _ModifyBy = String.Empty
        _ModifyDate = New Date(1900, 1, 1)
        _IsNew = False
    End Sub
#End Region

#Region "Shared Methods"
    ''' <summary>
    ''' Looks up one KindID through the existence procedure. Any positive scalar gives True, and an
    ''' error is logged and returns False.
    ''' </summary>
    Public Shared Function Existe(ByVal KindID As String) As Boolean
        Dim _Result As Integer
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using cmd As New SqlCommand("CMExistsCMProductKind", conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@KindID", KindID)
                    _Result = Convert.ToInt32(cmd.ExecuteScalar)
                End Using
            End Using
        Catch ex As Exception
            log.Error("Existe", ex)
            _Result = 0
        End Try
        Return (_Result > 0)
    End Function

    ''' <summary>
    ''' Fills a DataSet and returns its first table keyed on KindID, so callers can use Rows.Find.
    ''' An error, including duplicate KindID values when the key is set, is logged and returns
    ''' Nothing.
    ''' </summary>
    Public Shared Function GetAllCMProductKind() As DataTable
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using cmd As New SqlCommand("CMGetAllCMProductKind", conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    Dim ds As New DataSet
                    Dim dt As DataTable
                    Dim da As New SqlDataAdapter(cmd)
                    da.Fill(ds)
                    dt = ds.Tables(0)
                    dt.PrimaryKey = New DataColumn() {dt.Columns("KindID")}
                    Return dt
                End Using
            End Using
        Catch ex As Exception
            log.Error("GetAllCMProductKind", ex)
            Return Nothing
        End Try
    End Function
#End Region

#Region "Load/Save"
    ''' <summary>
    ''' Fills this instance from the first row returned for KindID. If no row comes back, the fields
    ''' keep their previous values. On an error, fields set before the failure stay changed and
    ''' nothing is thrown, so the call alone does not tell a miss from a hit. IsNew is left
    ''' untouched.
    ''' </summary>
    Public Overridable Sub Load(ByVal KindID As String)
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using cmd As New SqlCommand("CMGetCMProductKind", conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@KindID", KindID)
                    Using dr As SqlDataReader = cmd.ExecuteReader()
                        If dr.Read() Then
                            ' KindID is read with GetString and no NULL check, and it is set
                            ' through the property while every other column writes its field
                            ' directly. Each other column falls back to the constructor's empty
                            ' value.
                            Me.KindID = dr.GetString(dr.GetOrdinal("KindID"))
                            _KindCode = If(dr.IsDBNull(dr.GetOrdinal("KindCode")), String.Empty, dr.GetString(dr.GetOrdinal("KindCode")))
                            _KindName = If(dr.IsDBNull(dr.GetOrdinal("KindName")), String.Empty, dr.GetString(dr.GetOrdinal("KindName")))
                            _KindNameEng = If(dr.IsDBNull(dr.GetOrdinal("KindNameEng")), String.Empty, dr.GetString(dr.GetOrdinal("KindNameEng")))
                            ' The image is read through the indexer with TryCast, so a value that
                            ' is not a byte array yields Nothing rather than an exception.
                            _KindImage = If(dr.IsDBNull(dr.GetOrdinal("KindImage")), New Byte() {}, TryCast(dr("KindImage"), Byte()))
                            _IsShowScreen = If(dr.IsDBNull(dr.GetOrdinal("IsShowScreen")), String.Empty, dr.GetString(dr.GetOrdinal("IsShowScreen")))
                            _ListNo = If(dr.IsDBNull(dr.GetOrdinal("ListNo")), 0, dr.GetInt32(dr.GetOrdinal("ListNo")))
                            _Remark = If(dr.IsDBNull(dr.GetOrdinal("Remark")), String.Empty, dr.GetString(dr.GetOrdinal("Remark")))
                            _CreateBy = If(dr.IsDBNull(dr.GetOrdinal("CreateBy")), String.Empty, dr.GetString(dr.GetOrdinal("CreateBy")))
                            ' A NULL date falls back to "01/01/1900", parsed with the current
                            ' culture, to match the constructor's default.
                            _CreateDate = If(dr.IsDBNull(dr.GetOrdinal("CreateDate")), Date.Parse("01/01/1900"), dr.GetDateTime(dr.GetOrdinal("CreateDate")))
                            _ModifyBy = If(dr.IsDBNull(dr.GetOrdinal("ModifyBy")), String.Empty, dr.GetString(dr.GetOrdinal("ModifyBy")))
                            _ModifyDate = If(dr.IsDBNull(dr.GetOrdinal("ModifyDate")), Date.Parse("01/01/1900"), dr.GetDateTime(dr.GetOrdinal("ModifyDate")))
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            log.Error("Load", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Routes to Insert when IsNew is True and to Update otherwise, and passes back their result.
    ''' False means the call failed and was logged.
    ''' </summary>
    Public Function Save() As Boolean
        If IsNew Then
            Return Insert()
        Else
            Return Update()
        End If
    End Function


#End Region

#Region "Insert/Update/Delete"
        ''' <summary>
        ''' Sends every field to the add procedure and converts empty values to DBNull. These are
        ''' blank or whitespace-only strings (for example a KindCode of "  "), an empty or Nothing
        ''' image, and dates flagged by DatabaseUtilities.DateIsNullOrEmpty. KindID is sent as is,
        ''' so it must be set before Save. Returns True once ExecuteNonQuery completes without an
        ''' exception.
        ''' </summary>
        Private Function Insert() As Boolean
            Try
                Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                    conn.Open()
                    Using cmd As New SqlCommand("CMAddCMProductKind", conn)
                        cmd.CommandType = CommandType.StoredProcedure
                        cmd.Parameters.AddWithValue("@KindID", _KindID)
                        cmd.Parameters.AddWithValue("@KindCode", SetNullValue(String.IsNullOrWhiteSpace(_KindCode), _KindCode))
                        cmd.Parameters.AddWithValue("@KindName", SetNullValue(String.IsNullOrWhiteSpace(_KindName), _KindName))
                        cmd.Parameters.AddWithValue("@KindNameEng", SetNullValue(String.IsNullOrWhiteSpace(_KindNameEng), _KindNameEng))
                        ' The parameter is typed explicitly as SqlDbType.Image so the value goes
                        ' to the server as binary even when it is DBNull. DirectCast to Object
                        ' lets both branches of If share one type.
                        cmd.Parameters.Add("@KindImage", System.Data.SqlDbType.Image).Value = If(_KindImage IsNot Nothing AndAlso _KindImage.Length > 0, DirectCast(_KindImage, Object), DBNull.Value)
                        cmd.Parameters.AddWithValue("@IsShowScreen", SetNullValue(String.IsNullOrWhiteSpace(_IsShowScreen), _IsShowScreen))
                        ' ListNo is always sent as a number, so 0 is stored as 0, not NULL.
                        cmd.Parameters.AddWithValue("@ListNo", _ListNo)
                        cmd.Parameters.AddWithValue("@Remark", SetNullValue(String.IsNullOrWhiteSpace(_Remark), _Remark))
                        cmd.Parameters.AddWithValue("@CreateBy", SetNullValue(String.IsNullOrWhiteSpace(_CreateBy), _CreateBy))
                        cmd.Parameters.AddWithValue("@CreateDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(_CreateDate), _CreateDate))
                        cmd.Parameters.AddWithValue("@ModifyBy", SetNullValue(String.IsNullOrWhiteSpace(_ModifyBy), _ModifyBy))
                        cmd.Parameters.AddWithValue("@ModifyDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(_ModifyDate), _ModifyDate))
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
                Return True
            Catch ex As Exception
                log.Error("Insert", ex)
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Mirrors Insert field for field against the update procedure, keyed by _KindID. CreateBy
        ''' and CreateDate are sent as well, so whatever the instance holds for them is passed on
        ''' each update. True only means no exception occurred, not that a row matched.
        ''' </summary>
        Public Function Update() As Boolean
            Try
                Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                    conn.Open()
                    Using cmd As New SqlCommand("CMUpdateCMProductKind", conn)
                        cmd.CommandType = CommandType.StoredProcedure
                        cmd.Parameters.AddWithValue("@KindID", _KindID)
                        cmd.Parameters.AddWithValue("@KindCode", SetNullValue(String.IsNullOrWhiteSpace(_KindCode), _KindCode))
                        cmd.Parameters.AddWithValue("@KindName", SetNullValue(String.IsNullOrWhiteSpace(_KindName), _KindName))
                        cmd.Parameters.AddWithValue("@KindNameEng", SetNullValue(String.IsNullOrWhiteSpace(_KindNameEng), _KindNameEng))
                        cmd.Parameters.Add("@KindImage", System.Data.SqlDbType.Image).Value = If(_KindImage IsNot Nothing AndAlso _KindImage.Length > 0, DirectCast(_KindImage, Object), DBNull.Value)
                        cmd.Parameters.AddWithValue("@IsShowScreen", SetNullValue(String.IsNullOrWhiteSpace(_IsShowScreen), _IsShowScreen))
                        cmd.Parameters.AddWithValue("@ListNo", _ListNo)
                        cmd.Parameters.AddWithValue("@Remark", SetNullValue(String.IsNullOrWhiteSpace(_Remark), _Remark))
                        cmd.Parameters.AddWithValue("@CreateBy", SetNullValue(String.IsNullOrWhiteSpace(_CreateBy), _CreateBy))
                        cmd.Parameters.AddWithValue("@CreateDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(_CreateDate), _CreateDate))
                        cmd.Parameters.AddWithValue("@ModifyBy", SetNullValue(String.IsNullOrWhiteSpace(_ModifyBy), _ModifyBy))
                        cmd.Parameters.AddWithValue("@ModifyDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(_ModifyDate), _ModifyDate))
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
                Return True
            Catch ex As Exception
                log.Error("Update", ex)
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Deletes by key without loading an instance. Failures are logged and swallowed, so the
        ''' caller gets no signal when nothing was removed.
        ''' </summary>
        Public Shared Sub Remove(ByVal KindID As String)
            Try
                Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                    conn.Open()
                    Using cmd As New SqlCommand("CMDeleteCMProductKind", conn)
                        cmd.CommandType = CommandType.StoredProcedure
                        cmd.Parameters.AddWithValue("@KindID", KindID)
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
            Catch ex As Exception
                log.Error("Remove", ex)
            End Try
        End Sub
#End Region

#Region "Private Helper Methods"
        ''' <summary>
        ''' Returns DBNull.Value when isNullValue is True and the value otherwise, so each caller
        ''' decides what counts as empty. For example, (True, "  ") gives DBNull.
        ''' </summary>
        Private Function SetNullValue(ByVal isNullValue As Boolean, ByVal value As Object) As Object
            Return If(isNullValue, DBNull.Value, value)
        End Function
#End Region

#Region "Member Variables"
        ''' <summary>
        ''' One logger, named after CMProductKindBase, is shared by this class and its subclasses.
        ''' CMProductKind logs through it as well.
        ''' </summary>
        Protected Shared ReadOnly log As log4net.ILog = log4net.LogManager.GetLogger(GetType(CMProductKindBase))
#End Region

End Class
