' Maps one multi-unit product row to an object and moves it to and from the database through
' stored procedures. Every call opens its own connection from DatabaseUtilities.ConnectionString
' and closes it when the Using block ends. Load fills the fields from a reader, and Save sends
' them back through Insert or Update, chosen by IsNew. SetNullValue turns blank strings and a zero
' rate into DBNull on the way out, and Load turns nulls back into the same defaults on the way in.
' Every data method catches its own exceptions, logs them and returns False, Nothing or nothing at
' all instead of throwing.
Imports log4net
Imports Microsoft.Data.SqlClient

Public MustInherit Class CMProductMultiUnitBase

#Region "Declarations"

    Private _MUID As String
    Private _ProductID As String
    Private _UnitID As String
    ''' <summary>
    ''' A rate of zero is saved as DBNull, and Load reads DBNull back as zero, so a stored zero and
    ''' a stored null both load as 0.
    ''' </summary>
    Private _UnitRate As Decimal
    Private _BarCode As String
    ''' <summary>
    ''' ForBuy, ForSale and ForStock are strings: an empty or whitespace-only value such as "  " is
    ''' saved as DBNull and loads back as String.Empty.
    ''' </summary>
    Private _ForBuy As String
    Private _ForSale As String
    Private _ForStock As String
    ''' <summary>
    ''' Unlike the other fields, ListNo is always sent as it is, so 0 is stored as 0 rather than as
    ''' null.
    ''' </summary>
    Private _ListNo As Integer
    ''' <summary>
    ''' Decides whether Save inserts or updates. The constructor sets it to False and Load leaves it
    ''' unchanged, so a caller creating a new row must set it to True before calling Save.
    ''' </summary>
    Private _IsNew As Boolean

    ''' <summary>
    ''' Shared by every instance. Each data method writes to it from its Catch block, using the
    ''' method name as the message.
    ''' </summary>
    Protected Shared ReadOnly log As ILog = LogManager.GetLogger(GetType(CMProductMultiUnitBase))

#End Region

#Region "Properties"

    Public Overloads Property MUID() As String
        Get
            Return _MUID
        End Get
        Set(ByVal MUID As String)
            _MUID = MUID
        End Set
    End Property

    Public Overloads Property ProductID() As String
        Get
            Return _ProductID
        End Get
        Set(ByVal ProductID As String)
            _ProductID = ProductID
        End Set
    End Property

    Public Overloads Property UnitID() As String
        Get
            Return _UnitID
        End Get
        Set(ByVal UnitID As String)
            _UnitID = UnitID
        End Set
    End Property

    Public Overloads Property UnitRate() As Decimal
        Get
            Return _UnitRate
        End Get
        Set(ByVal UnitRate As Decimal)
            _UnitRate = UnitRate
        End Set
    End Property

    Public Overloads Property BarCode() As String
        Get
            Return _BarCode
        End Get
        Set(ByVal BarCode As String)
            _BarCode = BarCode
        End Set
    End Property

    Public Overloads Property ForBuy() As String
        Get
            Return _ForBuy
        End Get
        Set(ByVal ForBuy As String)
            _ForBuy = ForBuy
        End Set
    End Property

    Public Overloads Property ForSale() As String
        Get
            Return _ForSale
        End Get
        Set(ByVal ForSale As String)
            _ForSale = ForSale
        End Set
    End Property

    Public Overloads Property ForStock() As String
        Get
            Return _ForStock
        End Get
        Set(ByVal ForStock As String)
            _ForStock = ForStock
        End Set
    End Property

    Public Overloads Property ListNo() As Integer
        Get
            Return _ListNo
        End Get
        Set(ByVal ListNo As Integer)
            _ListNo = ListNo
        End Set
    End Property

    Public Overloads Property IsNew() As Boolean
        Get
            Return _IsNew
        End Get
        Set(ByVal IsNew As Boolean)
            _IsNew = IsNew
        End Set
    End Property

#End Region

#Region "Constructors"

    ''' <summary>
    ''' These defaults equal what Load assigns for null columns, so a fresh object and one loaded
    ''' from an all-null row differ only in MUID.
    ''' </summary>
    Public Sub New()
        Me.MUID = String.Empty
        Me.ProductID = String.Empty
        Me.UnitID = String.Empty
        Me.UnitRate = Decimal.Zero
        Me.BarCode = String.Empty
        Me.ForBuy = String.Empty
        Me.ForSale = String.Empty
        Me.ForStock = String.Empty
        Me.ListNo = 0
        Me.IsNew = False
    End Sub

#End Region

#Region "Shared Functions"

    ''' <summary>
    ''' ExecuteScalar returns the first column of the first row, and a count above 0 means the row
    ''' exists. Any exception, such as a failed connection, also yields False, so False does not
    ''' tell "absent" apart from "failed".
    ''' </summary>
    Public Shared Function Existe(MUID As String) As Boolean
        Try
            Using cnn As New SqlConnection(DatabaseUtilities.ConnectionString)
                cnn.Open()
                Using sqlComm As New SqlCommand("CMExistsCMProductMultiUnit", cnn)
                    sqlComm.CommandType = CommandType.StoredProcedure
                    sqlComm.Parameters.AddWithValue("@MUID", MUID)
                    Return Convert.ToInt32(sqlComm.ExecuteScalar()) > 0
                End Using
            End Using
        Catch ex As Exception
            log.Error("Existe", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills a DataSet and returns its first table. The MUID primary key lets callers use
    ''' Rows.Find. If the MUID column holds duplicates or nulls, setting the key throws, and the
    ''' Catch returns Nothing, so callers must check for Nothing.
    ''' </summary>
    Public Shared Function GetAllCMProductMultiUnit() As DataTable
        Try
            Using cnn As New SqlConnection(DatabaseUtilities.ConnectionString)
                cnn.Open()
                Using sqlComm As New SqlCommand("CMGetAllCMProductMultiUnit", cnn)
                    sqlComm.CommandType = CommandType.StoredProcedure
                    Dim ds As New DataSet
                    Using sda As New SqlDataAdapter(sqlComm)
                        sda.Fill(ds)
                    End Using
                    Dim tb As DataTable = ds.Tables(0)
                    tb.PrimaryKey = New DataColumn() {tb.Columns("MUID")}
                    Return tb
                End Using
            End Using
        Catch ex As Exception
            log.Error("GetAllCMProductMultiUnit", ex)
            Return Nothing
        End Try
    End Function

#End Region

#Region "Methods"

    ''' <summary>
    ''' Overwrites the fields only when the procedure returns a row. If it returns no row, or an
    ''' exception is caught, the object keeps its previous values and the caller gets no signal.
    ''' </summary>
    Public Overridable Sub Load(MUID As String)
        Try
            Using cnn As New SqlConnection(DatabaseUtilities.ConnectionString)
                cnn.Open()
                Using sqlComm As New SqlCommand("CMGetCMProductMultiUnit", cnn)
                    sqlComm.CommandType = CommandType.StoredProcedure
                    sqlComm.Parameters.AddWithValue("@MUID", MUID)
                    Using dr As SqlDataReader = sqlComm.ExecuteReader()
                        ' Only the first row is read. Each nullable column is checked with
                        ' IsDBNull before the typed getter, because GetString and the other typed
                        ' getters throw on DBNull.
                        If dr.Read() Then
                            ' MUID is read with no null check: a null here throws, the Catch logs
                            ' it, and no field gets assigned.
                            Me.MUID = dr.GetString(dr.GetOrdinal("MUID"))
                            Me.ProductID = If(dr.IsDBNull(dr.GetOrdinal("ProductID")), String.Empty, dr.GetString(dr.GetOrdinal("ProductID")))
                            Me.UnitID = If(dr.IsDBNull(dr.GetOrdinal("UnitID")), String.Empty, dr.GetString(dr.GetOrdinal("UnitID")))
                            Me.UnitRate = If(dr.IsDBNull(dr.GetOrdinal("UnitRate")), Decimal.Zero, dr.GetDecimal(dr.GetOrdinal("UnitRate")))
                            Me.BarCode = If(dr.IsDBNull(dr.GetOrdinal("BarCode")), String.Empty, dr.GetString(dr.GetOrdinal("BarCode")))
                            Me.ForBuy = If(dr.IsDBNull(dr.GetOrdinal("ForBuy")), String.Empty, dr.GetString(dr.GetOrdinal("ForBuy")))
                            Me.ForSale = If(dr.IsDBNull(dr.GetOrdinal("ForSale")), String.Empty, dr.GetString(dr.GetOrdinal("ForSale")))
                            Me.ForStock = If(dr.IsDBNull(dr.GetOrdinal("ForStock")), String.Empty, dr.GetString(dr.GetOrdinal("ForStock")))
                            Me.ListNo = If(dr.IsDBNull(dr.GetOrdinal("ListNo")), 0, dr.GetInt32(dr.GetOrdinal("ListNo")))
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            log.Error("Load", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The only public entry that picks between insert and update. The result is whatever the
    ''' chosen method returns.
    ''' </summary>
    Public Function Save() As Boolean
        If Me.IsNew Then
            Return Insert()
        Else
            Return Update()
        End If
    End Function

    ''' <summary>
    ''' Returns True whenever the procedure runs without an exception. The number of affected rows
    ''' is not examined.
    ''' </summary>
    Private Function Insert() As Boolean
        Try
            Using cnn As New SqlConnection(DatabaseUtilities.ConnectionString)
                cnn.Open()
                Using sqlComm As New SqlCommand("CMAddCMProductMultiUnit", cnn)
                    sqlComm.CommandType = CommandType.StoredProcedure
                    ' MUID is passed as it is, never through SetNullValue, so an empty key is sent
                    ' as an empty string rather than as null.
                    sqlComm.Parameters.AddWithValue("@MUID", _MUID)
                    sqlComm.Parameters.AddWithValue("@ProductID", SetNullValue(String.IsNullOrWhiteSpace(_ProductID), _ProductID))
                    sqlComm.Parameters.AddWithValue("@UnitID", SetNullValue(String.IsNullOrWhiteSpace(_UnitID), _UnitID))
                    ' Worked case: a rate of 0 sends DBNull, while 2.5 sends 2.5 as a Decimal
                    ' parameter.
                    sqlComm.Parameters.AddWithValue("@UnitRate", SetNullValue(_UnitRate = Decimal.Zero, _UnitRate))
                    sqlComm.Parameters.AddWithValue("@BarCode", SetNullValue(String.IsNullOrWhiteSpace(_BarCode), _BarCode))
                    sqlComm.Parameters.AddWithValue("@ForBuy", SetNullValue(String.IsNullOrWhiteSpace(_ForBuy), _ForBuy))
                    sqlComm.Parameters.AddWithValue("@ForSale", SetNullValue(String.IsNullOrWhiteSpace(_ForSale), _ForSale))
                    sqlComm.Parameters.AddWithValue("@ForStock", SetNullValue(String.IsNullOrWhiteSpace(_ForStock), _ForStock))
                    sqlComm.Parameters.AddWithValue("@ListNo", _ListNo)
                    sqlComm.ExecuteNonQuery()
                End Using
            End Using
            Return True
        Catch ex As Exception
            log.Error("Insert", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends the same parameter list as Insert. When a column is added, both lists must change
    ''' together, or the two paths will store different data.
    ''' </summary>
    Public Function Update() As Boolean
        Try
            Using cnn As New SqlConnection(DatabaseUtilities.ConnectionString)
                cnn.Open()
                Using sqlComm As New SqlCommand("CMUpdateCMProductMultiUnit", cnn)
                    sqlComm.CommandType = CommandType.StoredProcedure
                    sqlComm.Parameters.AddWithValue("@MUID", _MUID)
                    sqlComm.Parameters.AddWithValue("@ProductID", SetNullValue(String.IsNullOrWhiteSpace(_ProductID), _ProductID))
                    sqlComm.Parameters.AddWithValue("@UnitID", SetNullValue(String.IsNullOrWhiteSpace(_UnitID), _UnitID))
                    sqlComm.Parameters.AddWithValue("@UnitRate", SetNullValue(_UnitRate = Decimal.Zero, _UnitRate))
                    sqlComm.Parameters.AddWithValue("@BarCode", SetNullValue(String.IsNullOrWhiteSpace(_BarCode), _BarCode))
                    sqlComm.Parameters.AddWithValue("@ForBuy", SetNullValue(String.IsNullOrWhiteSpace(_ForBuy), _ForBuy))
                    sqlComm.Parameters.AddWithValue("@ForSale", SetNullValue(String.IsNullOrWhiteSpace(_ForSale), _ForSale))
                    sqlComm.Parameters.AddWithValue("@ForStock", SetNullValue(String.IsNullOrWhiteSpace(_ForStock), _ForStock))
                    sqlComm.Parameters.AddWithValue("@ListNo", _ListNo)
                    sqlComm.ExecuteNonQuery()
                End Using
            End Using
            Return True
        Catch ex As Exception
            log.Error("Update", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Deletes by key. Failures are only logged, so the caller cannot tell whether the delete
    ''' happened.
    ''' </summary>
    Public Shared Sub Remove(MUID As String)
        Try
            Using cnn As New SqlConnection(DatabaseUtilities.ConnectionString)
                cnn.Open()
                Using sqlComm As New SqlCommand("CMDeleteCMProductMultiUnit", cnn)
                    sqlComm.CommandType = CommandType.StoredProcedure
                    sqlComm.Parameters.AddWithValue("@MUID", MUID)
                    sqlComm.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            log.Error("Remove", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The caller works out the null condition for each field. The value is taken as Object so that
    ''' one helper serves both strings and Decimal. Example: SetNullValue(True, "x") returns
    ''' DBNull.Value, and SetNullValue(False, "x") returns "x".
    ''' </summary>
    Private Function SetNullValue(isNullValue As Boolean, value As Object) As Object
        If isNullValue Then
            Return DBNull.Value
        End If
        Return value
    End Function

#End Region

End Class
