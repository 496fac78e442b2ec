' Maps one product row between a SQL Server database and an in-memory object, using stored
' procedures to check existence, list, load, insert, update and delete. Each database method opens
' its own connection from DatabaseUtilities.ConnectionString, runs one stored procedure, and
' disposes the connection and command through Using blocks. Load copies a row into the private
' fields, putting empty strings, zero, an empty array or 1 January 1900 in place of nulls. Insert
' and Update go the other way, turning blank strings, zeros and empty images back into DBNull
' through SetNullValue. Save chooses between Insert and Update from IsNew, and every method
' catches its own exceptions, logs them and signals failure only through its return value or not
' at all.
Imports System
Imports System.Data
Imports Microsoft.Data.SqlClient
Imports log4net

''' <summary>
''' Declared MustInherit, so only a derived class can be created; Load is Overridable so a derived
''' class can extend how a row is read, while Save, Insert and Update are not overridable and always
''' send the same parameter set.
''' </summary>
Public MustInherit Class CMProductBase

#Region "CMProductBase Properties"

    ''' <summary>
    ''' Key passed to every procedure that targets a single product; Insert and Update send it as
    ''' is, without the blank-to-null conversion the other strings get.
    ''' </summary>
    Private _ProductID As String
    Private _ProductCode As String
    Private _ProductName As String
    Private _ProductNameEng As String
    Private _ProductNamePOS As String
    Private _ProductBarCode As String
    ''' <summary>
    ''' Raw image bytes; an empty array, not Nothing, is the usual "no image" value, and Insert and
    ''' Update send either one as DBNull.
    ''' </summary>
    Private _ProductImage As Byte()
    Private _CategoryID As String
    Private _GroupID As String
    Private _BrandID As String
    Private _KindID As String
    Private _SizeID As String
    Private _UnitID As String
    Private _SpecialGroupID As String
    ''' <summary>
    ''' The cost, price, quantity and order decimals share one rule: zero is stored as DBNull and a
    ''' DBNull read back becomes zero, so zero and "not set" cannot be told apart after a round
    ''' trip.
    ''' </summary>
    Private _StdCost As Decimal
    Private _PriceSale As Decimal
    Private _PriceLevel1 As Decimal
    Private _PriceLevel2 As Decimal
    Private _PriceLevel3 As Decimal
    Private _PriceLevel4 As Decimal
    Private _PriceLevel5 As Decimal
    Private _PriceLevel6 As Decimal
    Private _PriceLevel7 As Decimal
    Private _PriceLevel8 As Decimal
    Private _PriceLevel9 As Decimal
    Private _MinQty As Decimal
    Private _MaxQty As Decimal
    Private _MinOrder As Decimal
    ''' <summary>
    ''' The Is* flags are kept as strings rather than Boolean; the constructor sets them to "N",
    ''' while Load turns a database null into an empty string instead.
    ''' </summary>
    Private _IsShowScreen As String
    Private _IsCalStock As String
    Private _IsCalVat As String
    Private _IsSell As String
    Private _IsCollectPoints As String
    Private _IsInputPrice As String
    Private _IsAllowDiscount As String
    Private _IsBOM As String
    Private _Remark As String
    Private _CreateBy As String
    ''' <summary>
    ''' Both dates use 1 January 1900 as the "no date" value, set by the constructor and by Load
    ''' when the column is null.
    ''' </summary>
    Private _CreateDate As DateTime
    Private _ModifyBy As String
    Private _ModifyDate As DateTime
    ''' <summary>
    ''' Decides whether Save inserts or updates; it is not stored in the database and is never set
    ''' to True by this class.
    ''' </summary>
    Private _IsNew As Boolean

    ''' <summary>
    ''' One logger shared by every instance and by the shared methods; each catch block logs under
    ''' the name of the method that failed.
    ''' </summary>
    Protected Shared ReadOnly log As ILog = LogManager.GetLogger(GetType(CMProductBase))

#End Region 'End CMProductBase Properties

#Region "CMProductBase Public Properties"

    Public Property ProductID() As String
        Get
            Return _ProductID
        End Get
        Set(ByVal value As String)
            _ProductID = value
        End Set
    End Property

    Public Property ProductCode() As String
        Get
            Return _ProductCode
        End Get
        Set(ByVal value As String)
            _ProductCode = value
        End Set
    End Property

    Public Property ProductName() As String
        Get
            Return _ProductName
        End Get
        Set(ByVal value As String)
            _ProductName = value
        End Set
    End Property

    Public Property ProductNameEng() As String
        Get
            Return _ProductNameEng
        End Get
        Set(ByVal value As String)
            _ProductNameEng = value
        End Set
    End Property

    Public Property ProductNamePOS() As String
        Get
            Return _ProductNamePOS
        End Get
        Set(ByVal value As String)
            _ProductNamePOS = value
        End Set
    End Property

    Public Property ProductBarCode() As String
        Get
            Return _ProductBarCode
        End Get
        Set(ByVal value As String)
            _ProductBarCode = value
        End Set
    End Property

    ''' <summary>
    ''' Getter and setter hand over the array reference itself, so changing the returned array's
    ''' contents changes this object's image too.
    ''' </summary>
    Public Property ProductImage() As Byte()
        Get
            Return _ProductImage
        End Get
        Set(ByVal value As Byte())
            _ProductImage = value
        End Set
    End Property

    Public Property CategoryID() As String
        Get
            Return _CategoryID
        End Get
        Set(ByVal value As String)
            _CategoryID = value
        End Set
    End Property

    Public Property GroupID() As String
        Get
            Return _GroupID
        End Get
        Set(ByVal value As String)
            _GroupID = value
        End Set
    End Property

    Public Property BrandID() As String
        Get
            Return _BrandID
        End Get
        Set(ByVal value As String)
            _BrandID = value
        End Set
    End Property

    Public Property KindID() As String
        Get
            Return _KindID
        End Get
        Set(ByVal value As String)
            _KindID = value
        End Set
    End Property

    Public Property SizeID() As String
        Get
            Return _SizeID
        End Get
        Set(ByVal value As String)
            _SizeID = value
        End Set
    End Property

    Public Property UnitID() As String
        Get
            Return _UnitID
        End Get
        Set(ByVal value As String)
            _UnitID = value
        End Set
    End Property

    Public Property SpecialGroupID() As String
        Get
            Return _SpecialGroupID
        End Get
        Set(ByVal value As String)
            _SpecialGroupID = value
        End Set
    End Property

    Public Property StdCost() As Decimal
        Get
            Return _StdCost
        End Get
        Set(ByVal value As Decimal)
            _StdCost = value
        End Set
    End Property

    Public Property PriceSale() As Decimal
        Get
            Return _PriceSale
        End Get
        Set(ByVal value As Decimal)
            _PriceSale = value
        End Set
    End Property

    Public Property PriceLevel1() As Decimal
        Get
            Return _PriceLevel1
        End Get
        Set(ByVal value As Decimal)
            _PriceLevel1 = value
        End Set
    End Property

    Public Property PriceLevel2() As Decimal
        Get
            Return _PriceLevel2
        End Get
        Set(ByVal value As Decimal)
            _PriceLevel2 = value
        End Set
    End Property

    Public Property PriceLevel3() As Decimal
        Get
            Return _PriceLevel3
        End Get
        Set(ByVal value As Decimal)
            _PriceLevel3 = value
        End Set
    End Property

    Public Property PriceLevel4() As Decimal
        Get
            Return _PriceLevel4
        End Get
        Set(ByVal value As Decimal)
            _PriceLevel4 = value
        End Set
    End Property

    Public Property PriceLevel5() As Decimal
        Get
            Return _PriceLevel5
        End Get
        Set(ByVal value As Decimal)
            _PriceLevel5 = value
        End Set
    End Property

    Public Property PriceLevel6() As Decimal
        Get
            Return _PriceLevel6
        End Get
        Set(ByVal value As Decimal)
            _PriceLevel6 = value
        End Set
    End Property

    Public Property PriceLevel7() As Decimal
        Get
            Return _PriceLevel7
        End Get
        Set(ByVal value As Decimal)
            _PriceLevel7 = value
        End Set
    End Property

    Public Property PriceLevel8() As Decimal
        Get
            Return _PriceLevel8
        End Get
        Set(ByVal value As Decimal)
            _PriceLevel8 = value
        End Set
    End Property

    Public Property PriceLevel9() As Decimal
        Get
            Return _PriceLevel9
        End Get
        Set(ByVal value As Decimal)
            _PriceLevel9 = value
        End Set
    End Property

    Public Property MinQty() As Decimal
        Get
            Return _MinQty
        End Get
        Set(ByVal value As Decimal)
            _MinQty = value
        End Set
    End Property

    Public Property MaxQty() As Decimal
        Get
            Return _MaxQty
        End Get
        Set(ByVal value As Decimal)
            _MaxQty = value
        End Set
    End Property

    Public Property MinOrder() As Decimal
        Get
            Return _MinOrder
        End Get
        Set(ByVal value As Decimal)
            _MinOrder = value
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

    Public Property IsCalStock() As String
        Get
            Return _IsCalStock
        End Get
        Set(ByVal value As String)
            _IsCalStock = value
        End Set
    End Property

    Public Property IsCalVat() As String
        Get
            Return _IsCalVat
        End Get
        Set(ByVal value As String)
            _IsCalVat = value
        End Set
    End Property

    Public Property IsSell() As String
        Get
            Return _IsSell
        End Get
        Set(ByVal value As String)
            _IsSell = value
        End Set
    End Property

    Public Property IsCollectPoints() As String
        Get
            Return _IsCollectPoints
        End Get
        Set(ByVal value As String)
            _IsCollectPoints = value
        End Set
    End Property

    Public Property IsInputPrice() As String
        Get
            Return _IsInputPrice
        End Get
        Set(ByVal value As String)
            _IsInputPrice = value
        End Set
    End Property

    Public Property IsAllowDiscount() As String
        Get
            Return _IsAllowDiscount
        End Get
        Set(ByVal value As String)
            _IsAllowDiscount = value
        End Set
    End Property

    Public Property IsBOM() As String
        Get
            Return _IsBOM
        End Get
        Set(ByVal value As String)
            _IsBOM = value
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

    ''' <summary>
    ''' Must be set to True by the caller before Save for an object that has no row yet, because
    ''' otherwise Save runs Update.
    ''' </summary>
    Public Property IsNew() As Boolean
        Get
            Return _IsNew
        End Get
        Set(ByVal value As Boolean)
            _IsNew = value
        End Set
    End Property

#End Region 'End CMProductBase Public Properties

#Region "CMProductBase Constructors"

    ''' <summary>
    ''' Gives every field a non-null starting value, so Insert or Update on a fresh object never
    ''' passes Nothing for these fields; the empty strings, zeros and empty image are then sent as
    ''' DBNull, while the "N" flags are sent as "N".
    ''' </summary>
    Public Sub New()
        'Initial value of business properties
        'Initial value of foreign properties
        'Begin Initialize Properties
        ProductID = String.Empty
        ProductCode = String.Empty
        ProductName = String.Empty
        ProductNameEng = String.Empty
        ProductNamePOS = String.Empty
        ProductBarCode = String.Empty
        ' New Byte(-1) {} declares an upper bound of -1, which makes a zero-length array rather
        ' than Nothing.
        ProductImage = New Byte(-1) {}
        CategoryID = String.Empty
        GroupID = String.Empty
        BrandID = String.Empty
        KindID = String.Empty
        SizeID = String.Empty
        UnitID = String.Empty
        SpecialGroupID = String.Empty
        StdCost = 0
        PriceSale = 0
        PriceLevel1 = 0
        PriceLevel2 = 0
        PriceLevel3 = 0
        PriceLevel4 = 0
        PriceLevel5 = 0
        PriceLevel6 = 0
        PriceLevel7 = 0
        PriceLevel8 = 0
        PriceLevel9 = 0
        MinQty = 0
        MaxQty = 0
        MinOrder = 0
        ' The flags start as "N" here, but Load sets a null flag column to String.Empty, so an
        ' object's flags can hold either value depending on how it was filled.
        IsShowScreen = "N"
        IsCalStock = "N"
        IsCalVat = "N"
        IsSell = "N"
        IsCollectPoints = "N"
        IsInputPrice = "N"
        IsAllowDiscount = "N"
        IsBOM = "N"
        Remark = String.Empty
        CreateBy = String.Empty
        ' Matches the default Load uses for a null CreateDate or ModifyDate.
        CreateDate = New DateTime(1900, 1, 1)
        ModifyBy = String.Empty
        ModifyDate = New DateTime(1900, 1, 1)
        ' A new object therefore goes down the Update path of Save unless the caller switches this
        ' to True.
        IsNew = False
        'End Initialize Properties
    End Sub

#End Region 'CMProductBase Constructors

#Region "CMProductBase Shared Methods"

    ''' <summary>
    ''' Check CMProduct is exists
    ''' </summary>
    Public Shared Function Existe(ByVal ProductID As String) As Boolean
        ' Answers whether the stored procedure reports any matching row; a failed connection or
        ' query is logged and also answers False, so "not found" and "error" give the same result.
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                ' The Using blocks close the connection and dispose the command even when Return
                ' leaves from inside them.
                conn.Open()
                Using comm As New SqlCommand("CMExistsCMProduct", conn)
                    comm.CommandType = CommandType.StoredProcedure
                    comm.Parameters.AddWithValue("@ProductID", ProductID)
                    ' Convert.ToInt32 of Nothing gives 0, so a procedure that returns no rows
                    ' counts as "does not exist"; a count of 3 gives True, 0 gives False, and a
                    ' DBNull scalar throws and ends in the catch below.
                    Return (Convert.ToInt32(comm.ExecuteScalar()) > 0)
                End Using
            End Using
        Catch ex As Exception
            log.Error("Existe", ex)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Return DataTable of CMProduct
    ''' </summary>
    Public Shared Function GetAllCMProduct() As DataTable
        ' Returns every product as one DataTable, or Nothing on any error, so callers must check
        ' for Nothing before use.
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using comm As New SqlCommand("CMGetAllCMProduct", conn)
                    comm.CommandType = CommandType.StoredProcedure
                    Dim ds As New DataSet
                    Using da As New SqlDataAdapter(comm)
                        ' Fill opens no connection of its own here because conn is already open,
                        ' and the adapter leaves it open for the outer Using to close.
                        da.Fill(ds)
                    End Using
                    ' Only the first result set is used; if the procedure returns none, Tables(0)
                    ' throws and the method returns Nothing.
                    Dim dt As DataTable = ds.Tables(0)
                    ' Setting ProductID as the primary key lets callers use Rows.Find by
                    ' ProductID, and it requires that column's values to be unique and non-null or
                    ' the assignment throws and the method returns Nothing.
                    dt.PrimaryKey = New DataColumn() {dt.Columns("ProductID")}
                    Return dt
                End Using
            End Using
        Catch ex As Exception
            log.Error("GetAllCMProduct", ex)
            Return Nothing
        End Try
    End Function

#End Region 'End CMProductBase Shared Methods

#Region "CMProductBase Methods"

    ''' <summary>
    ''' Load CMProduct
    ''' </summary>
    Public Overridable Sub Load(ByVal ProductID As String)
        ' Fills this object from the first row the procedure returns; with no row the object keeps
        ' every value it had, and nothing tells the caller whether a row was found.
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using comm As New SqlCommand("CMGetCMProduct", conn)
                    comm.CommandType = CommandType.StoredProcedure
                    comm.Parameters.AddWithValue("@ProductID", ProductID)

                    Using reader As SqlDataReader = comm.ExecuteReader
                        ' Only one row is read; any further rows in the result are ignored.
                        If reader.Read Then
                            ' ProductID is read without a DBNull check and goes through the
                            ' property, while every other column is written to its field directly;
                            ' a null here throws before any field changes.
                            Me.ProductID = reader.GetString(reader.GetOrdinal("ProductID"))
                            ' Each column is looked up by name, so a missing column throws
                            ' IndexOutOfRangeException, and because fields are assigned one at a
                            ' time, a failure partway leaves earlier fields already overwritten.
                            _ProductCode = If(reader.IsDBNull(reader.GetOrdinal("ProductCode")), String.Empty, reader.GetString(reader.GetOrdinal("ProductCode")))
                            _ProductName = If(reader.IsDBNull(reader.GetOrdinal("ProductName")), String.Empty, reader.GetString(reader.GetOrdinal("ProductName")))
                            _ProductNameEng = If(reader.IsDBNull(reader.GetOrdinal("ProductNameEng")), String.Empty, reader.GetString(reader.GetOrdinal("ProductNameEng")))
                            _ProductNamePOS = If(reader.IsDBNull(reader.GetOrdinal("ProductNamePOS")), String.Empty, reader.GetString(reader.GetOrdinal("ProductNamePOS")))
                            _ProductBarCode = If(reader.IsDBNull(reader.GetOrdinal("ProductBarCode")), String.Empty, reader.GetString(reader.GetOrdinal("ProductBarCode")))
                            ' A null image becomes an empty array, which Insert and Update will
                            ' send back as DBNull; TryCast yields Nothing instead of throwing if
                            ' the column is not returned as a byte array.
                            _ProductImage = If(reader.IsDBNull(reader.GetOrdinal("ProductImage")), New Byte(-1) {}, TryCast(reader.Item("ProductImage"), Byte()))
                            _CategoryID = If(reader.IsDBNull(reader.GetOrdinal("CategoryID")), String.Empty, reader.GetString(reader.GetOrdinal("CategoryID")))
                            _GroupID = If(reader.IsDBNull(reader.GetOrdinal("GroupID")), String.Empty, reader.GetString(reader.GetOrdinal("GroupID")))
                            _BrandID = If(reader.IsDBNull(reader.GetOrdinal("BrandID")), String.Empty, reader.GetString(reader.GetOrdinal("BrandID")))
                            _KindID = If(reader.IsDBNull(reader.GetOrdinal("KindID")), String.Empty, reader.GetString(reader.GetOrdinal("KindID")))
                            _SizeID = If(reader.IsDBNull(reader.GetOrdinal("SizeID")), String.Empty, reader.GetString(reader.GetOrdinal("SizeID")))
                            _UnitID = If(reader.IsDBNull(reader.GetOrdinal("UnitID")), String.Empty, reader.GetString(reader.GetOrdinal("UnitID")))
                            _SpecialGroupID = If(reader.IsDBNull(reader.GetOrdinal("SpecialGroupID")), String.Empty, reader.GetString(reader.GetOrdinal("SpecialGroupID")))
                            ' A null StdCost becomes 0, and a StdCost of 0 is sent as DBNull by
                            ' Insert and Update, so null survives a load-and-save unchanged; the
                            ' same holds for each price, quantity and order column below.
                            _StdCost = If(reader.IsDBNull(reader.GetOrdinal("StdCost")), 0, reader.GetDecimal(reader.GetOrdinal("StdCost")))
                            _PriceSale = If(reader.IsDBNull(reader.GetOrdinal("PriceSale")), 0, reader.GetDecimal(reader.GetOrdinal("PriceSale")))
                            _PriceLevel1 = If(reader.IsDBNull(reader.GetOrdinal("PriceLevel1")), 0, reader.GetDecimal(reader.GetOrdinal("PriceLevel1")))
                            _PriceLevel2 = If(reader.IsDBNull(reader.GetOrdinal("PriceLevel2")), 0, reader.GetDecimal(reader.GetOrdinal("PriceLevel2")))
                            _PriceLevel3 = If(reader.IsDBNull(reader.GetOrdinal("PriceLevel3")), 0, reader.GetDecimal(reader.GetOrdinal("PriceLevel3")))
                            _PriceLevel4 = If(reader.IsDBNull(reader.GetOrdinal("PriceLevel4")), 0, reader.GetDecimal(reader.GetOrdinal("PriceLevel4")))
                            _PriceLevel5 = If(reader.IsDBNull(reader.GetOrdinal("PriceLevel5")), 0, reader.GetDecimal(reader.GetOrdinal("PriceLevel5")))
                            _PriceLevel6 = If(reader.IsDBNull(reader.GetOrdinal("PriceLevel6")), 0, reader.GetDecimal(reader.GetOrdinal("PriceLevel6")))
                            _PriceLevel7 = If(reader.IsDBNull(reader.GetOrdinal("PriceLevel7")), 0, reader.GetDecimal(reader.GetOrdinal("PriceLevel7")))
                            _PriceLevel8 = If(reader.IsDBNull(reader.GetOrdinal("PriceLevel8")), 0, reader.GetDecimal(reader.GetOrdinal("PriceLevel8")))
                            _PriceLevel9 = If(reader.IsDBNull(reader.GetOrdinal("PriceLevel9")), 0, reader.GetDecimal(reader.GetOrdinal("PriceLevel9")))
                            _MinQty = If(reader.IsDBNull(reader.GetOrdinal("MinQty")), 0, reader.GetDecimal(reader.GetOrdinal("MinQty")))
                            _MaxQty = If(reader.IsDBNull(reader.GetOrdinal("MaxQty")), 0, reader.GetDecimal(reader.GetOrdinal("MaxQty")))
                            _MinOrder = If(reader.IsDBNull(reader.GetOrdinal("MinOrder")), 0, reader.GetDecimal(reader.GetOrdinal("MinOrder")))
                            ' Flag columns fall back to String.Empty, not the constructor's "N";
                            ' Insert and Update send an empty flag as DBNull.
                            _IsShowScreen = If(reader.IsDBNull(reader.GetOrdinal("IsShowScreen")), String.Empty, reader.GetString(reader.GetOrdinal("IsShowScreen")))
                            _IsCalStock = If(reader.IsDBNull(reader.GetOrdinal("IsCalStock")), String.Empty, reader.GetString(reader.GetOrdinal("IsCalStock")))
                            _IsCalVat = If(reader.IsDBNull(reader.GetOrdinal("IsCalVat")), String.Empty, reader.GetString(reader.GetOrdinal("IsCalVat")))
                            _IsSell = If(reader.IsDBNull(reader.GetOrdinal("IsSell")), String.Empty, reader.GetString(reader.GetOrdinal("IsSell")))
                            _IsCollectPoints = If(reader.IsDBNull(reader.GetOrdinal("IsCollectPoints")), String.Empty, reader.GetString(reader.GetOrdinal("IsCollectPoints")))
                            _IsInputPrice = If(reader.IsDBNull(reader.GetOrdinal("IsInputPrice")), String.Empty, reader.GetString(reader.GetOrdinal("IsInputPrice")))
                            _IsAllowDiscount = If(reader.IsDBNull(reader.GetOrdinal("IsAllowDiscount")), String.Empty, reader.GetString(reader.GetOrdinal("IsAllowDiscount")))
                            _IsBOM = If(reader.IsDBNull(reader.GetOrdinal("IsBOM")), String.Empty, reader.GetString(reader.GetOrdinal("IsBOM")))
                            _Remark = If(reader.IsDBNull(reader.GetOrdinal("Remark")), String.Empty, reader.GetString(reader.GetOrdinal("Remark")))
                            _CreateBy = If(reader.IsDBNull(reader.GetOrdinal("CreateBy")), String.Empty, reader.GetString(reader.GetOrdinal("CreateBy")))
                            ' "01/01/1900" parses to 1 January 1900 whether the current culture
                            ' reads day or month first, since both parts are 01.
                            _CreateDate = If(reader.IsDBNull(reader.GetOrdinal("CreateDate")), DateTime.Parse("01/01/1900"), reader.GetDateTime(reader.GetOrdinal("CreateDate")))
                            _ModifyBy = If(reader.IsDBNull(reader.GetOrdinal("ModifyBy")), String.Empty, reader.GetString(reader.GetOrdinal("ModifyBy")))
                            _ModifyDate = If(reader.IsDBNull(reader.GetOrdinal("ModifyDate")), DateTime.Parse("01/01/1900"), reader.GetDateTime(reader.GetOrdinal("ModifyDate")))
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The exception is only logged; the caller sees a normal return and cannot tell a
            ' failed load from a missing row.
            log.Error("Load", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Save CMProduct
    ''' </summary>
    Public Function Save() As Boolean
        ' Chooses the procedure from IsNew alone; neither branch changes IsNew afterward, so a
        ' second Save after a successful insert inserts again.
        If IsNew = True Then
            Return Insert()
        Else
            Return Update()
        End If
    End Function

    ''' <summary>
    ''' Insert CMProduct
    ''' </summary>
    Private Function Insert() As Boolean
        ' Reachable only through Save; returns True once the procedure runs without throwing and
        ' False after logging any exception.
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using comm As New SqlCommand("CMAddCMProduct", conn)
                    comm.CommandType = CommandType.StoredProcedure
                    ' The key is sent unconverted, unlike the fields below, so a blank ProductID
                    ' reaches the procedure as a blank string.
                    comm.Parameters.AddWithValue("@ProductID", _ProductID)
                    ' Empty or whitespace-only strings go in as DBNull; for example "  " becomes
                    ' DBNull while "A01" is sent as "A01".
                    comm.Parameters.AddWithValue("@ProductCode", SetNullValue(String.IsNullOrWhiteSpace(_ProductCode), _ProductCode))
                    comm.Parameters.AddWithValue("@ProductName", SetNullValue(String.IsNullOrWhiteSpace(_ProductName), _ProductName))
                    comm.Parameters.AddWithValue("@ProductNameEng", SetNullValue(String.IsNullOrWhiteSpace(_ProductNameEng), _ProductNameEng))
                    comm.Parameters.AddWithValue("@ProductNamePOS", SetNullValue(String.IsNullOrWhiteSpace(_ProductNamePOS), _ProductNamePOS))
                    comm.Parameters.AddWithValue("@ProductBarCode", SetNullValue(String.IsNullOrWhiteSpace(_ProductBarCode), _ProductBarCode))
                    ' The image parameter is declared with SqlDbType.Image so that a DBNull value
                    ' is still sent as a binary parameter; Nothing and a zero-length array both
                    ' become DBNull.
                    comm.Parameters.Add("@ProductImage", SqlDbType.Image).Value = If(_ProductImage Is Nothing OrElse _ProductImage.Length = 0, DBNull.Value, CType(_ProductImage, Object))
                    comm.Parameters.AddWithValue("@CategoryID", SetNullValue(String.IsNullOrWhiteSpace(_CategoryID), _CategoryID))
                    comm.Parameters.AddWithValue("@GroupID", SetNullValue(String.IsNullOrWhiteSpace(_GroupID), _GroupID))
                    comm.Parameters.AddWithValue("@BrandID", SetNullValue(String.IsNullOrWhiteSpace(_BrandID), _BrandID))
                    comm.Parameters.AddWithValue("@KindID", SetNullValue(String.IsNullOrWhiteSpace(_KindID), _KindID))
                    comm.Parameters.AddWithValue("@SizeID", SetNullValue(String.IsNullOrWhiteSpace(_SizeID), _SizeID))
                    comm.Parameters.AddWithValue("@UnitID", SetNullValue(String.IsNullOrWhiteSpace(_UnitID), _UnitID))
                    comm.Parameters.AddWithValue("@SpecialGroupID", SetNullValue(String.IsNullOrWhiteSpace(_SpecialGroupID), _SpecialGroupID))
                    ' Zero is sent as DBNull, so a StdCost of 0 is stored as null and a StdCost of
                    ' 12.5 as 12.5; the same rule applies to each price, quantity and order value
                    ' below.
                    comm.Parameters.AddWithValue("@StdCost", SetNullValue(_StdCost = 0, _StdCost))
                    comm.Parameters.AddWithValue("@PriceSale", SetNullValue(_PriceSale = 0, _PriceSale))
                    comm.Parameters.AddWithValue("@PriceLevel1", SetNullValue(_PriceLevel1 = 0, _PriceLevel1))
                    comm.Parameters.AddWithValue("@PriceLevel2", SetNullValue(_PriceLevel2 = 0, _PriceLevel2))
                    comm.Parameters.AddWithValue("@PriceLevel3", SetNullValue(_PriceLevel3 = 0, _PriceLevel3))
                    comm.Parameters.AddWithValue("@PriceLevel4", SetNullValue(_PriceLevel4 = 0, _PriceLevel4))
                    comm.Parameters.AddWithValue("@PriceLevel5", SetNullValue(_PriceLevel5 = 0, _PriceLevel5))
                    comm.Parameters.AddWithValue("@PriceLevel6", SetNullValue(_PriceLevel6 = 0, _PriceLevel6))
                    comm.Parameters.AddWithValue("@PriceLevel7", SetNullValue(_PriceLevel7 = 0, _PriceLevel7))
                    comm.Parameters.AddWithValue("@PriceLevel8", SetNullValue(_PriceLevel8 = 0, _PriceLevel8))
                    comm.Parameters.AddWithValue("@PriceLevel9", SetNullValue(_PriceLevel9 = 0, _PriceLevel9))
                    comm.Parameters.AddWithValue("@MinQty", SetNullValue(_MinQty = 0, _MinQty))
                    comm.Parameters.AddWithValue("@MaxQty", SetNullValue(_MaxQty = 0, _MaxQty))
                    comm.Parameters.AddWithValue("@MinOrder", SetNullValue(_MinOrder = 0, _MinOrder))
                    ' A flag of "N" or "Y" is sent as written; only an empty or whitespace flag
                    ' becomes DBNull.
                    comm.Parameters.AddWithValue("@IsShowScreen", SetNullValue(String.IsNullOrWhiteSpace(_IsShowScreen), _IsShowScreen))
                    comm.Parameters.AddWithValue("@IsCalStock", SetNullValue(String.IsNullOrWhiteSpace(_IsCalStock), _IsCalStock))
                    comm.Parameters.AddWithValue("@IsCalVat", SetNullValue(String.IsNullOrWhiteSpace(_IsCalVat), _IsCalVat))
                    comm.Parameters.AddWithValue("@IsSell", SetNullValue(String.IsNullOrWhiteSpace(_IsSell), _IsSell))
                    comm.Parameters.AddWithValue("@IsCollectPoints", SetNullValue(String.IsNullOrWhiteSpace(_IsCollectPoints), _IsCollectPoints))
                    comm.Parameters.AddWithValue("@IsInputPrice", SetNullValue(String.IsNullOrWhiteSpace(_IsInputPrice), _IsInputPrice))
                    comm.Parameters.AddWithValue("@IsAllowDiscount", SetNullValue(String.IsNullOrWhiteSpace(_IsAllowDiscount), _IsAllowDiscount))
                    comm.Parameters.AddWithValue("@IsBOM", SetNullValue(String.IsNullOrWhiteSpace(_IsBOM), _IsBOM))
                    comm.Parameters.AddWithValue("@Remark", SetNullValue(String.IsNullOrWhiteSpace(_Remark), _Remark))
                    comm.Parameters.AddWithValue("@CreateBy", SetNullValue(String.IsNullOrWhiteSpace(_CreateBy), _CreateBy))
                    ' DBNull is sent whenever DatabaseUtilities.DateIsNullOrEmpty answers True for
                    ' the date; otherwise the DateTime value goes in unchanged.
                    comm.Parameters.AddWithValue("@CreateDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(_CreateDate), _CreateDate))
                    comm.Parameters.AddWithValue("@ModifyBy", SetNullValue(String.IsNullOrWhiteSpace(_ModifyBy), _ModifyBy))
                    comm.Parameters.AddWithValue("@ModifyDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(_ModifyDate), _ModifyDate))
                    ' The affected-row count is not checked, so the method's result depends only
                    ' on whether an exception was thrown.
                    comm.ExecuteNonQuery()
                End Using
            End Using
            ' Reached only after ExecuteNonQuery returns; the Using blocks have already closed the
            ' connection.
            Return True
        Catch ex As Exception
            log.Error("Insert", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Update CMProduct
    ''' </summary>
    Public Function Update() As Boolean
        ' Public, unlike Insert, so callers can run it directly regardless of IsNew; it sends the
        ' same parameter set and conversions as Insert.
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using comm As New SqlCommand("CMUpdateCMProduct", conn)
                    comm.CommandType = CommandType.StoredProcedure
                    ' The procedure receives the key alongside every other field, so a changed
                    ' ProductID is passed as the key rather than as a new value for an existing
                    ' row.
                    comm.Parameters.AddWithValue("@ProductID", _ProductID)
                    comm.Parameters.AddWithValue("@ProductCode", SetNullValue(String.IsNullOrWhiteSpace(_ProductCode), _ProductCode))
                    comm.Parameters.AddWithValue("@ProductName", SetNullValue(String.IsNullOrWhiteSpace(_ProductName), _ProductName))
                    comm.Parameters.AddWithValue("@ProductNameEng", SetNullValue(String.IsNullOrWhiteSpace(_ProductNameEng), _ProductNameEng))
                    comm.Parameters.AddWithValue("@ProductNamePOS", SetNullValue(String.IsNullOrWhiteSpace(_ProductNamePOS), _ProductNamePOS))
                    comm.Parameters.AddWithValue("@ProductBarCode", SetNullValue(String.IsNullOrWhiteSpace(_ProductBarCode), _ProductBarCode))
                    comm.Parameters.Add("@ProductImage", SqlDbType.Image).Value = If(_ProductImage Is Nothing OrElse _ProductImage.Length = 0, DBNull.Value, CType(_ProductImage, Object))
                    comm.Parameters.AddWithValue("@CategoryID", SetNullValue(String.IsNullOrWhiteSpace(_CategoryID), _CategoryID))
                    comm.Parameters.AddWithValue("@GroupID", SetNullValue(String.IsNullOrWhiteSpace(_GroupID), _GroupID))
                    comm.Parameters.AddWithValue("@BrandID", SetNullValue(String.IsNullOrWhiteSpace(_BrandID), _BrandID))
                    comm.Parameters.AddWithValue("@KindID", SetNullValue(String.IsNullOrWhiteSpace(_KindID), _KindID))
                    comm.Parameters.AddWithValue("@SizeID", SetNullValue(String.IsNullOrWhiteSpace(_SizeID), _SizeID))
                    comm.Parameters.AddWithValue("@UnitID", SetNullValue(String.IsNullOrWhiteSpace(_UnitID), _UnitID))
                    comm.Parameters.AddWithValue("@SpecialGroupID", SetNullValue(String.IsNullOrWhiteSpace(_SpecialGroupID), _SpecialGroupID))
                    comm.Parameters.AddWithValue("@StdCost", SetNullValue(_StdCost = 0, _StdCost))
                    comm.Parameters.AddWithValue("@PriceSale", SetNullValue(_PriceSale = 0, _PriceSale))
                    comm.Parameters.AddWithValue("@PriceLevel1", SetNullValue(_PriceLevel1 = 0, _PriceLevel1))
                    comm.Parameters.AddWithValue("@PriceLevel2", SetNullValue(_PriceLevel2 = 0, _PriceLevel2))
                    comm.Parameters.AddWithValue("@PriceLevel3", SetNullValue(_PriceLevel3 = 0, _PriceLevel3))
                    comm.Parameters.AddWithValue("@PriceLevel4", SetNullValue(_PriceLevel4 = 0, _PriceLevel4))
                    comm.Parameters.AddWithValue("@PriceLevel5", SetNullValue(_PriceLevel5 = 0, _PriceLevel5))
                    comm.Parameters.AddWithValue("@PriceLevel6", SetNullValue(_PriceLevel6 = 0, _PriceLevel6))
                    comm.Parameters.AddWithValue("@PriceLevel7", SetNullValue(_PriceLevel7 = 0, _PriceLevel7))
                    comm.Parameters.AddWithValue("@PriceLevel8", SetNullValue(_PriceLevel8 = 0, _PriceLevel8))
                    comm.Parameters.AddWithValue("@PriceLevel9", SetNullValue(_PriceLevel9 = 0, _PriceLevel9))
                    comm.Parameters.AddWithValue("@MinQty", SetNullValue(_MinQty = 0, _MinQty))
                    comm.Parameters.AddWithValue("@MaxQty", SetNullValue(_MaxQty = 0, _MaxQty))
                    comm.Parameters.AddWithValue("@MinOrder", SetNullValue(_MinOrder = 0, _MinOrder))
                    comm.Parameters.AddWithValue("@IsShowScreen", SetNullValue(String.IsNullOrWhiteSpace(_IsShowScreen), _IsShowScreen))
                    comm.Parameters.AddWithValue("@IsCalStock", SetNullValue(String.IsNullOrWhiteSpace(_IsCalStock), _IsCalStock))
                    comm.Parameters.AddWithValue("@IsCalVat", SetNullValue(String.IsNullOrWhiteSpace(_IsCalVat), _IsCalVat))
                    comm.Parameters.AddWithValue("@IsSell", SetNullValue(String.IsNullOrWhiteSpace(_IsSell), _IsSell))
                    comm.Parameters.AddWithValue("@IsCollectPoints", SetNullValue(String.IsNullOrWhiteSpace(_IsCollectPoints), _IsCollectPoints))
                    comm.Parameters.AddWithValue("@IsInputPrice", SetNullValue(String.IsNullOrWhiteSpace(_IsInputPrice), _IsInputPrice))
                    comm.Parameters.AddWithValue("@IsAllowDiscount", SetNullValue(String.IsNullOrWhiteSpace(_IsAllowDiscount), _IsAllowDiscount))
                    comm.Parameters.AddWithValue("@IsBOM", SetNullValue(String.IsNullOrWhiteSpace(_IsBOM), _IsBOM))
                    comm.Parameters.AddWithValue("@Remark", SetNullValue(String.IsNullOrWhiteSpace(_Remark), _Remark))
                    comm.Parameters.AddWithValue("@CreateBy", SetNullValue(String.IsNullOrWhiteSpace(_CreateBy), _CreateBy))
                    comm.Parameters.AddWithValue("@CreateDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(_CreateDate), _CreateDate))
                    comm.Parameters.AddWithValue("@ModifyBy", SetNullValue(String.IsNullOrWhiteSpace(_ModifyBy), _ModifyBy))
                    comm.Parameters.AddWithValue("@ModifyDate", SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(_ModifyDate), _ModifyDate))
                    ' A ProductID that matches no row still returns True here because the
                    ' affected-row count is ignored.
                    comm.ExecuteNonQuery()
                End Using
            End Using
            Return True
        Catch ex As Exception
            log.Error("Update", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Remove CMProduct
    ''' </summary>
    Public Shared Sub Remove(ByVal ProductID As String)
        ' Deletes by key without loading an object first; any exception is logged and swallowed,
        ' and a key that matches nothing gives no sign either way.
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()
                Using comm As New SqlCommand("CMDeleteCMProduct", conn)
                    comm.CommandType = CommandType.StoredProcedure
                    comm.Parameters.AddWithValue("@ProductID", ProductID)
                    comm.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            log.Error("Remove", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SetNullValue CMProduct
    ''' </summary>
    Private Function SetNullValue(ByVal isNullValue As Boolean, ByVal value As Object) As Object
        ' Returns DBNull when the flag is True and the value unchanged otherwise; for example
        ' SetNullValue(True, 5D) gives DBNull and SetNullValue(False, 5D) gives 5.
        Return If(isNullValue = True, DBNull.Value, value)
    End Function

#End Region 'End CMProductBase Methods

End Class
