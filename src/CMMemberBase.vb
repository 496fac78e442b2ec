' Maps one member row to a mutable object and moves it to and from SQL Server through six stored
' procedures, opening a new connection in each data method. The constructor fills every field with
' an empty string, an empty byte array or 1 January 1900, and Load overwrites them from the row
' found by ID, turning database NULLs into those same placeholders. Save sends the fields back and
' picks insert or update from IsNew, so the caller must set IsNew to True before saving a record
' that is not yet in the table. On the way out, blank strings, empty images and dates flagged by
' the shared date helper become database NULLs, so a value loaded as NULL is saved as NULL again.
' Existe, GetAllCMMember and Remove are shared and need no instance.
Option Strict On
Option Explicit On

Imports Microsoft.Data.SqlClient
Imports System.Data
Imports log4net

''' <summary>
''' Base for one member record: holds the row's fields and reads and writes them through the CM
''' stored procedures. Every data method catches its own exceptions and logs them under the
''' method's name. Save and Update return False and GetAllCMMember returns Nothing for them;
''' Existe, Load and Remove pass them on to the caller.
''' </summary>
Public MustInherit Class CMMemberBase

#Region " Class Member Declarations "
    ''' <summary>
    ''' Backing fields for the public properties, one per column. Dates are plain Date values that
    ''' cannot hold Nothing, so the code marks an absent date with 1 January 1900. Insert and Update
    ''' read these fields directly rather than going through the properties.
    ''' </summary>
    Private _MemberID, _MemberCode, _MemberName, _MemberNameEng, _MemberShortName As String, _MemberAddr1, _MemberAddr2, _MemberAddr3, _MemberAddr4 As String, _MemberTel, _MemberEmail As String, _MemberCardID As String, _MemberSex As String, _MemberImage() As Byte, _OccID, _TypeID, _CardCode As String, _BirthDay, _IssueDate, _ExpireDate, _ReNewDate As Date, _IsActive, _Remark, _CreateBy As String, _CreateDate As Date, _ModifyBy As String, _ModifyDate As Date
    Private _IsNew As Boolean
    ''' <summary>
    ''' One logger shared by all instances and by the shared methods. Each catch block passes its
    ''' method name as the message, so a log entry shows whether Existe, Load, Insert, Update,
    ''' Remove or GetAllCMMember failed.
    ''' </summary>
    Protected Shared ReadOnly log As ILog = LogManager.GetLogger(GetType(CMMemberBase))
#End Region

#Region " Constructors "
    ''' <summary>
    ''' Starts every property at the placeholder Load uses for a NULL column: empty strings, an
    ''' empty byte array and 1 January 1900. On save, the string and image placeholders go out as
    ''' database NULL. MemberID is the exception and is sent as an empty string.
    ''' </summary>
    Public Sub New()
        MemberID = String.Empty
        MemberCode = String.Empty
        MemberName = String.Empty
        MemberNameEng = String.Empty
        MemberShortName = String.Empty
        MemberAddr1 = String.Empty
        MemberAddr2 = String.Empty
        MemberAddr3 = String.Empty
        MemberAddr4 = String.Empty
        MemberTel = String.Empty
        MemberEmail = String.Empty
        MemberCardID = String.Empty
        MemberSex = String.Empty
        MemberImage = New Byte() {}
        OccID = String.Empty
        TypeID = String.Empty
        CardCode = String.Empty
        ' Same date Load substitutes for a NULL date column, so a new object and a loaded row with
        ' no dates hold the same values.
        BirthDay = New Date(1900, 1, 1)
        IssueDate = New Date(1900, 1, 1)
        ExpireDate = New Date(1900, 1, 1)
        ReNewDate = New Date(1900, 1, 1)
        IsActive = String.Empty
        Remark = String.Empty
        CreateBy = String.Empty
        CreateDate = New Date(1900, 1, 1)
        ModifyBy = String.Empty
        ModifyDate = New Date(1900, 1, 1)
        ' Starting at False means a freshly built object goes to Update, not Insert, when saved,
        ' unless the caller sets IsNew to True first.
        IsNew = False
    End Sub
#End Region

#Region " Data Access Methods "
    ''' <summary>
    ''' Returns True only when the procedure's scalar converts to a number above zero. A null
    ''' scalar converts to 0 and gives False. A failed connection or query is passed on, so
    ''' "not found" and "could not check" do not look the same to the caller.
    ''' </summary>
    Public Shared Function Existe(ByVal MemberID As String) As Boolean
        ' Example: a scalar of 3 gives True and a scalar of 0 gives False. Nothing is returned on
        ' the success path except this comparison, so each outcome other than a number is an
        ' exception.
        Try
            Using Cn As SqlConnection = New SqlConnection(DatabaseUtilities.ConnectionString)
                Cn.Open()
                Using cmd As SqlCommand = New SqlCommand("CMExistsCMMember", Cn)
                    cmd.CommandType = CommandType.StoredProcedure
                    ' The ID goes in unchanged. Unlike Insert and Update, there is no mapping of a
                    ' blank value to NULL here.
                    cmd.Parameters.AddWithValue("@MemberID", MemberID)
                    Return Convert.ToInt32(cmd.ExecuteScalar()) > 0
                End Using
            End Using
        Catch ex As Exception
            ' The exception is logged here and passed on.
            log.Error("Existe", ex)
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Fills a DataSet from CMGetAllCMMember and returns its first table with MemberID as the
    ''' primary key, so callers can look rows up with Rows.Find. Any failure, connection errors
    ''' included, is logged and returned as Nothing, so callers must test for Nothing before using
    ''' the result.
    ''' </summary>
    Public Shared Function GetAllCMMember() As DataTable
        Try
            Using Cn As SqlConnection = New SqlConnection(DatabaseUtilities.ConnectionString)
                Cn.Open()
                Using cmd As SqlCommand = New SqlCommand("CMGetAllCMMember", Cn)
                    cmd.CommandType = CommandType.StoredProcedure
                    Dim objDs As DataSet = New DataSet()
                    ' The adapter is given a connection that is already open, so it leaves the
                    ' connection open, and the outer Using closes it.
                    Using da As SqlDataAdapter = New SqlDataAdapter(cmd)
                        da.Fill(objDs)
                    End Using
                    ' Only the first result set is used. If the procedure returns none, this index
                    ' throws and the catch returns Nothing.
                    Dim dt As DataTable = objDs.Tables(0)
                    ' Setting the key adds a unique constraint to the column. Duplicate or NULL
                    ' MemberID values in the result make this line throw, and the method then
                    ' returns Nothing instead of a table.
                    dt.PrimaryKey = New DataColumn() {dt.Columns("MemberID")}
                    Return dt
                End Using
            End Using
        Catch ex As Exception
            log.Error("GetAllCMMember", ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Copies the first row from CMGetCMMember into this object's properties. If no row matches,
    ''' Dr.Read is False and every property keeps its current value, with no error raised. To detect
    ''' a miss, call Existe first or compare a property with its earlier value. The method is
    ''' Overridable, so a derived class can replace or extend the loading.
    ''' </summary>
    Public Overridable Sub Load(ByVal MemberID As String)
        Try
            Using Cn As SqlConnection = New SqlConnection(DatabaseUtilities.ConnectionString)
                Cn.Open()
                Using cmd As SqlCommand = New SqlCommand("CMGetCMMember", Cn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@MemberID", MemberID)
                    Using Dr As SqlDataReader = cmd.ExecuteReader()
                        If Dr.Read Then
                            ' MemberID is read without a NULL check, so a NULL ID column throws
                            ' here before any other property changes. Every other string column
                            ' below maps NULL to an empty string.
                            Me.MemberID = Dr.GetString(Dr.GetOrdinal("MemberID"))
                            Me.MemberCode = If(Dr.IsDBNull(Dr.GetOrdinal("MemberCode")), String.Empty, Dr.GetString(Dr.GetOrdinal("MemberCode")))
                            Me.MemberName = If(Dr.IsDBNull(Dr.GetOrdinal("MemberName")), String.Empty, Dr.GetString(Dr.GetOrdinal("MemberName")))
                            Me.MemberNameEng = If(Dr.IsDBNull(Dr.GetOrdinal("MemberNameEng")), String.Empty, Dr.GetString(Dr.GetOrdinal("MemberNameEng")))
                            Me.MemberShortName = If(Dr.IsDBNull(Dr.GetOrdinal("MemberShortName")), String.Empty, Dr.GetString(Dr.GetOrdinal("MemberShortName")))
                            Me.MemberAddr1 = If(Dr.IsDBNull(Dr.GetOrdinal("MemberAddr1")), String.Empty, Dr.GetString(Dr.GetOrdinal("MemberAddr1")))
                            Me.MemberAddr2 = If(Dr.IsDBNull(Dr.GetOrdinal("MemberAddr2")), String.Empty, Dr.GetString(Dr.GetOrdinal("MemberAddr2")))
                            Me.MemberAddr3 = If(Dr.IsDBNull(Dr.GetOrdinal("MemberAddr3")), String.Empty, Dr.GetString(Dr.GetOrdinal("MemberAddr3")))
                            Me.MemberAddr4 = If(Dr.IsDBNull(Dr.GetOrdinal("MemberAddr4")), String.Empty, Dr.GetString(Dr.GetOrdinal("MemberAddr4")))
                            Me.MemberTel = If(Dr.IsDBNull(Dr.GetOrdinal("MemberTel")), String.Empty, Dr.GetString(Dr.GetOrdinal("MemberTel")))
                            Me.MemberEmail = If(Dr.IsDBNull(Dr.GetOrdinal("MemberEmail")), String.Empty, Dr.GetString(Dr.GetOrdinal("MemberEmail")))
                            Me.MemberCardID = If(Dr.IsDBNull(Dr.GetOrdinal("MemberCardID")), String.Empty, Dr.GetString(Dr.GetOrdinal("MemberCardID")))
                            Me.MemberSex = If(Dr.IsDBNull(Dr.GetOrdinal("MemberSex")), String.Empty, Dr.GetString(Dr.GetOrdinal("MemberSex")))
                            ' NULL becomes an empty array. A value that is not a byte array makes
                            ' TryCast yield Nothing rather than throw, so MemberImage can be
                            ' Nothing after a load.
                            Me.MemberImage = If(Dr.IsDBNull(Dr.GetOrdinal("MemberImage")), New Byte() {}, TryCast(Dr("MemberImage"), Byte()))
                            Me.OccID = If(Dr.IsDBNull(Dr.GetOrdinal("OccID")), String.Empty, Dr.GetString(Dr.GetOrdinal("OccID")))
                            Me.TypeID = If(Dr.IsDBNull(Dr.GetOrdinal("TypeID")), String.Empty, Dr.GetString(Dr.GetOrdinal("TypeID")))
                            Me.CardCode = If(Dr.IsDBNull(Dr.GetOrdinal("CardCode")), String.Empty, Dr.GetString(Dr.GetOrdinal("CardCode")))
                            ' NULL dates become 1 January 1900, the same as the constructor. The
                            ' text has 01 for both day and month, so either day-month order parses
                            ' to the same date.
                            Me.BirthDay = If(Dr.IsDBNull(Dr.GetOrdinal("BirthDay")), DateTime.Parse("01/01/1900"), Dr.GetDateTime(Dr.GetOrdinal("BirthDay")))
                            Me.IssueDate = If(Dr.IsDBNull(Dr.GetOrdinal("IssueDate")), DateTime.Parse("01/01/1900"), Dr.GetDateTime(Dr.GetOrdinal("IssueDate")))
                            Me.ExpireDate = If(Dr.IsDBNull(Dr.GetOrdinal("ExpireDate")), DateTime.Parse("01/01/1900"), Dr.GetDateTime(Dr.GetOrdinal("ExpireDate")))
                            Me.ReNewDate = If(Dr.IsDBNull(Dr.GetOrdinal("ReNewDate")), DateTime.Parse("01/01/1900"), Dr.GetDateTime(Dr.GetOrdinal("ReNewDate")))
                            Me.IsActive = If(Dr.IsDBNull(Dr.GetOrdinal("IsActive")), String.Empty, Dr.GetString(Dr.GetOrdinal("IsActive")))
                            Me.Remark = If(Dr.IsDBNull(Dr.GetOrdinal("Remark")), String.Empty, Dr.GetString(Dr.GetOrdinal("Remark")))
                            Me.CreateBy = If(Dr.IsDBNull(Dr.GetOrdinal("CreateBy")), String.Empty, Dr.GetString(Dr.GetOrdinal("CreateBy")))
                            Me.CreateDate = If(Dr.IsDBNull(Dr.GetOrdinal("CreateDate")), DateTime.Parse("01/01/1900"), Dr.GetDateTime(Dr.GetOrdinal("CreateDate")))
                            Me.ModifyBy = If(Dr.IsDBNull(Dr.GetOrdinal("ModifyBy")), String.Empty, Dr.GetString(Dr.GetOrdinal("ModifyBy")))
                            Me.ModifyDate = If(Dr.IsDBNull(Dr.GetOrdinal("ModifyDate")), DateTime.Parse("01/01/1900"), Dr.GetDateTime(Dr.GetOrdinal("ModifyDate")))
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' An exception partway through leaves the object mixed: properties assigned before
            ' the failing column hold new values, the rest keep old ones. So it is passed on.
            log.Error("Load", ex)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Routes on IsNew: True runs the private Insert and False runs Update. Both report failure as
    ''' False, never by exception. Example: a new object with IsNew left at False goes to Update,
    ''' which changes nothing if the ID is not in the table and still returns True.
    ''' </summary>
    Public Function Save() As Boolean
        If Me.IsNew Then
            Return Me.Insert()
        Else
            Return Me.Update()
        End If
    End Function

    ''' <summary>
    ''' Sends every field to CMAddCMMember in one call. Values pass through SetNullValue, so blank
    ''' text becomes NULL: a MemberCode of two spaces is sent as NULL, while "A01" is sent as "A01".
    ''' Parameter names must match the procedure's. A new column has to be added here, in Update and
    ''' in Load.
    ''' </summary>
    Private Function Insert() As Boolean
        Try
            Using Cn As SqlConnection = New SqlConnection(DatabaseUtilities.ConnectionString)
                Cn.Open()
                Using cmd As SqlCommand = New SqlCommand("CMAddCMMember", Cn)
                    cmd.CommandType = CommandType.StoredProcedure
                    ' MemberID skips SetNullValue, so an empty ID is sent as an empty string, not
                    ' as NULL.
                    cmd.Parameters.AddWithValue("@MemberID", _MemberID)
                    cmd.Parameters.AddWithValue("@MemberCode", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberCode), Me._MemberCode))
                    cmd.Parameters.AddWithValue("@MemberName", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberName), Me._MemberName))
                    cmd.Parameters.AddWithValue("@MemberNameEng", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberNameEng), Me._MemberNameEng))
                    cmd.Parameters.AddWithValue("@MemberShortName", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberShortName), Me._MemberShortName))
                    cmd.Parameters.AddWithValue("@MemberAddr1", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberAddr1), Me._MemberAddr1))
                    cmd.Parameters.AddWithValue("@MemberAddr2", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberAddr2), Me._MemberAddr2))
                    cmd.Parameters.AddWithValue("@MemberAddr3", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberAddr3), Me._MemberAddr3))
                    cmd.Parameters.AddWithValue("@MemberAddr4", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberAddr4), Me._MemberAddr4))
                    cmd.Parameters.AddWithValue("@MemberTel", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberTel), Me._MemberTel))
                    cmd.Parameters.AddWithValue("@MemberEmail", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberEmail), Me._MemberEmail))
                    cmd.Parameters.AddWithValue("@MemberCardID", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberCardID), Me._MemberCardID))
                    cmd.Parameters.AddWithValue("@MemberSex", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberSex), Me._MemberSex))
                    ' Added with an explicit Image type instead of AddWithValue, so the parameter
                    ' keeps a binary type even when its value is DBNull. Nothing and a zero-length
                    ' array both become NULL.
                    cmd.Parameters.Add("@MemberImage", SqlDbType.Image).Value = If(Me._MemberImage Is Nothing OrElse Me._MemberImage.Length = 0, DBNull.Value, CType(Me._MemberImage, Object))
                    cmd.Parameters.AddWithValue("@OccID", SetNullValue(String.IsNullOrWhiteSpace(Me._OccID), Me._OccID))
                    cmd.Parameters.AddWithValue("@TypeID", SetNullValue(String.IsNullOrWhiteSpace(Me._TypeID), Me._TypeID))
                    cmd.Parameters.AddWithValue("@CardCode", SetNullValue(String.IsNullOrWhiteSpace(Me._CardCode), Me._CardCode))
                    ' DatabaseUtilities.DateIsNullOrEmpty decides whether a date goes out as NULL.
                    ' Otherwise the Date is boxed and sent as it is.
                    cmd.Parameters.AddWithValue("@BirthDay", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._BirthDay), Me._BirthDay))
                    cmd.Parameters.AddWithValue("@IssueDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._IssueDate), Me._IssueDate))
                    cmd.Parameters.AddWithValue("@ExpireDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._ExpireDate), Me._ExpireDate))
                    cmd.Parameters.AddWithValue("@ReNewDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._ReNewDate), Me._ReNewDate))
                    cmd.Parameters.AddWithValue("@IsActive", SetNullValue(String.IsNullOrWhiteSpace(Me._IsActive), Me._IsActive))
                    cmd.Parameters.AddWithValue("@Remark", SetNullValue(String.IsNullOrWhiteSpace(Me._Remark), Me._Remark))
                    cmd.Parameters.AddWithValue("@CreateBy", SetNullValue(String.IsNullOrWhiteSpace(Me._CreateBy), Me._CreateBy))
                    cmd.Parameters.AddWithValue("@CreateDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._CreateDate), Me._CreateDate))
                    cmd.Parameters.AddWithValue("@ModifyBy", SetNullValue(String.IsNullOrWhiteSpace(Me._ModifyBy), Me._ModifyBy))
                    cmd.Parameters.AddWithValue("@ModifyDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._ModifyDate), Me._ModifyDate))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            ' Reached only after ExecuteNonQuery succeeds. A failed insert therefore leaves IsNew
            ' True, and the next Save tries Insert again.
            Me.IsNew = False
            Return True
        Catch ex As Exception
            log.Error("Insert", ex)
            Return False
        End Try
    End Function

    Public Function Update() As Boolean
        Try
            Using Cn As SqlConnection = New SqlConnection(DatabaseUtilities.ConnectionString)
                Cn.Open()
                Using cmd As SqlCommand = New SqlCommand("CMUpdateCMMember", Cn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@MemberID", _MemberID)
                    cmd.Parameters.AddWithValue("@MemberCode", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberCode), Me._MemberCode))
                    cmd.Parameters.AddWithValue("@MemberName", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberName), Me._MemberName))
                    cmd.Parameters.AddWithValue("@MemberNameEng", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberNameEng), Me._MemberNameEng))
                    cmd.Parameters.AddWithValue("@MemberShortName", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberShortName), Me._MemberShortName))
                    cmd.Parameters.AddWithValue("@MemberAddr1", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberAddr1), Me._MemberAddr1))
                    cmd.Parameters.AddWithValue("@MemberAddr2", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberAddr2), Me._MemberAddr2))
                    cmd.Parameters.AddWithValue("@MemberAddr3", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberAddr3), Me._MemberAddr3))
                    cmd.Parameters.AddWithValue("@MemberAddr4", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberAddr4), Me._MemberAddr4))
                    cmd.Parameters.AddWithValue("@MemberTel", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberTel), Me._MemberTel))
                    cmd.Parameters.AddWithValue("@MemberEmail", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberEmail), Me._MemberEmail))
                    cmd.Parameters.AddWithValue("@MemberCardID", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberCardID), Me._MemberCardID))
                    cmd.Parameters.AddWithValue("@MemberSex", SetNullValue(String.IsNullOrWhiteSpace(Me._MemberSex), Me._MemberSex))
                    cmd.Parameters.Add("@MemberImage", SqlDbType.Image).Value = If(Me._MemberImage Is Nothing OrElse Me._MemberImage.Length = 0, DBNull.Value, CType(Me._MemberImage, Object))
                    cmd.Parameters.AddWithValue("@OccID", SetNullValue(String.IsNullOrWhiteSpace(Me._OccID), Me._OccID))
                    cmd.Parameters.AddWithValue("@TypeID", SetNullValue(String.IsNullOrWhiteSpace(Me._TypeID), Me._TypeID))
                    cmd.Parameters.AddWithValue("@CardCode", SetNullValue(String.IsNullOrWhiteSpace(Me._CardCode), Me._CardCode))
                    cmd.Parameters.AddWithValue("@BirthDay", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._BirthDay), Me._BirthDay))
                    cmd.Parameters.AddWithValue("@IssueDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._IssueDate), Me._IssueDate))
                    cmd.Parameters.AddWithValue("@ExpireDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._ExpireDate), Me._ExpireDate))
                    cmd.Parameters.AddWithValue("@ReNewDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._ReNewDate), Me._ReNewDate))
                    cmd.Parameters.AddWithValue("@IsActive", SetNullValue(String.IsNullOrWhiteSpace(Me._IsActive), Me._IsActive))
                    cmd.Parameters.AddWithValue("@Remark", SetNullValue(String.IsNullOrWhiteSpace(Me._Remark), Me._Remark))
                    cmd.Parameters.AddWithValue("@CreateBy", SetNullValue(String.IsNullOrWhiteSpace(Me._CreateBy), Me._CreateBy))
                    cmd.Parameters.AddWithValue("@CreateDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._CreateDate), Me._CreateDate))
                    cmd.Parameters.AddWithValue("@ModifyBy", SetNullValue(String.IsNullOrWhiteSpace(Me._ModifyBy), Me._ModifyBy))
                    cmd.Parameters.AddWithValue("@ModifyDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._ModifyDate), Me._ModifyDate))
                    ' The affected-row count is discarded, so True means the call ran without
                    ' error, not that a row changed.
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
    ''' Deletes by ID with no return value. Failures are logged and passed on, so the caller can
    ''' tell a failed delete from a successful one.
    ''' </summary>
    Public Shared Sub Remove(ByVal MemberID As String)
        Try
            Using Cn As SqlConnection = New SqlConnection(DatabaseUtilities.ConnectionString)
                Cn.Open()
                Using cmd As SqlCommand = New SqlCommand("CMDeleteCMMember", Cn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@MemberID", MemberID)
                    ' The row count is not read, so deleting an ID that is not in the table
                    ' completes without any sign here.
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            log.Error("Remove", ex)
            Throw
        End Try
    End Sub

#End Region

#Region " Private Methods "
    ''' <summary>
    ''' Chooses between DBNull.Value and the value, using a test the caller has already made, so the
    ''' same helper serves strings and boxed dates. Example: (True, "x") gives DBNull.Value and
    ''' (False, "x") gives "x".
    ''' </summary>
    Private Function SetNullValue(ByVal isNullValue As Boolean, ByVal value As Object) As Object
        Return If(isNullValue, DBNull.Value, value)
    End Function
#End Region

#Region " Public Properties "
    Public Property MemberID As String
        Get
            Return Me._MemberID
        End Get
        Set(value As String)
            Me._MemberID = value
        End Set
    End Property
    Public Property MemberCode As String
        Get
            Return Me._MemberCode
        End Get
        Set(value As String)
            Me._MemberCode = value
        End Set
    End Property
    Public Property MemberName As String
        Get
            Return Me._MemberName
        End Get
        Set(value As String)
            Me._MemberName = value
        End Set
    End Property
    Public Property MemberNameEng As String
        Get
            Return Me._MemberNameEng
        End Get
        Set(value As String)
            Me._MemberNameEng = value
        End Set
    End Property
    Public Property MemberShortName As String
        Get
            Return Me._MemberShortName
        End Get
        Set(value As String)
            Me._MemberShortName = value
        End Set
    End Property
    Public Property MemberAddr1 As String
        Get
            Return Me._MemberAddr1
        End Get
        Set(value As String)
            Me._MemberAddr1 = value
        End Set
    End Property
    Public Property MemberAddr2 As String
        Get
            Return Me._MemberAddr2
        End Get
        Set(value As String)
            Me._MemberAddr2 = value
        End Set
    End Property
    Public Property MemberAddr3 As String
        Get
            Return Me._MemberAddr3
        End Get
        Set(value As String)
            Me._MemberAddr3 = value
        End Set
    End Property
    Public Property MemberAddr4 As String
        Get
            Return Me._MemberAddr4
        End Get
        Set(value As String)
            Me._MemberAddr4 = value
        End Set
    End Property
    Public Property MemberTel As String
        Get
            Return Me._MemberTel
        End Get
        Set(value As String)
            Me._MemberTel = value
        End Set
    End Property
    Public Property MemberEmail As String
        Get
            Return Me._MemberEmail
        End Get
        Set(value As String)
            Me._MemberEmail = value
        End Set
    End Property
    Public Property MemberCardID As String
        Get
            Return Me._MemberCardID
        End Get
        Set(value As String)
            Me._MemberCardID = value
        End Set
    End Property
    Public Property MemberSex As String
        Get
            Return Me._MemberSex
        End Get
        Set(value As String)
            Me._MemberSex = value
        End Set
    End Property
    ''' <summary>
    ''' The setter stores the array reference and the getter returns it. Changing the bytes of the
    ''' returned array changes what the next Save sends.
    ''' </summary>
    Public Property MemberImage As Byte()
        Get
            Return Me._MemberImage
        End Get
        Set(value As Byte())
            Me._MemberImage = value
        End Set
    End Property
    Public Property OccID As String
        Get
            Return Me._OccID
        End Get
        Set(value As String)
            Me._OccID = value
        End Set
    End Property
    Public Property TypeID As String
        Get
            Return Me._TypeID
        End Get
        Set(value As String)
            Me._TypeID = value
        End Set
    End Property
    Public Property CardCode As String
        Get
            Return Me._CardCode
        End Get
        Set(value As String)
            Me._CardCode = value
        End Set
    End Property
    ''' <summary>
    ''' The date properties accept any Date. The constructor and Load both use 1 January 1900 to
    ''' mean "no date".
    ''' </summary>
    Public Property BirthDay As Date
        Get
            Return Me._BirthDay
        End Get
        Set(value As Date)
            Me._BirthDay = value
        End Set
    End Property
    Public Property IssueDate As Date
        Get
            Return Me._IssueDate
        End Get
        Set(value As Date)
            Me._IssueDate = value
        End Set
    End Property
    Public Property ExpireDate As Date
        Get
            Return Me._ExpireDate
        End Get
        Set(value As Date)
            Me._ExpireDate = value
        End Set
    End Property
    Public Property ReNewDate As Date
        Get
            Return Me._ReNewDate
        End Get
        Set(value As Date)
            Me._ReNewDate = value
        End Set
    End Property
    ''' <summary>
    ''' Held as text. On save, an empty or whitespace value is sent as NULL, and a NULL column loads
    ''' back as an empty string.
    ''' </summary>
    Public Property IsActive As String
        Get
            Return Me._IsActive
        End Get
        Set(value As String)
            Me._IsActive = value
        End Set
    End Property
    Public Property Remark As String
        Get
            Return Me._Remark
        End Get
        Set(value As String)
            Me._Remark = value
        End Set
    End Property
    ''' <summary>
    ''' The audit fields are plain properties. No code here fills CreateBy, CreateDate, ModifyBy or
    ''' ModifyDate, so callers set them before Save.
    ''' </summary>
    Public Property CreateBy As String
        Get
            Return Me._CreateBy
        End Get
        Set(value As String)
            Me._CreateBy = value
        End Set
    End Property
    Public Property CreateDate As Date
        Get
            Return Me._CreateDate
        End Get
        Set(value As Date)
            Me._CreateDate = value
        End Set
    End Property
    Public Property ModifyBy As String
        Get
            Return Me._ModifyBy
        End Get
        Set(value As String)
            Me._ModifyBy = value
        End Set
    End Property
    Public Property ModifyDate As Date
        Get
            Return Me._ModifyDate
        End Get
        Set(value As Date)
            Me._ModifyDate = value
        End Set
    End Property
    ''' <summary>
    ''' Not saved to the database. It only steers Save. Load leaves it, a successful Insert
    ''' clears it.
    ''' </summary>
    Public Property IsNew As Boolean
        Get
            Return Me._IsNew
        End Get
        Set(value As Boolean)
            Me._IsNew = value
        End Set
    End Property
#End Region

End Class
