''' <summary>
''' Holds one product material line (its key, product, material, unit, quantity and list number) and
''' moves it to and from SQL Server through stored procedures, opening a fresh connection for each
''' call. Load fills the properties from the row chosen by DTID. Save sends them back, picking
''' Insert or Update by the IsNew flag, which the caller must set because neither the constructor
''' nor Load sets it to True. Shared helpers check whether a key exists, list all rows and delete by
''' key without needing an instance. Database errors are logged through the shared logger and turned
''' into a neutral result instead of being thrown.
''' </summary>
Public MustInherit Class CMProductBOMBase

#Region " Constructors "

    ''' <summary>
    ''' Every field starts at an empty value rather than Nothing, so saving an untouched instance
    ''' sends DBNull for the optional columns. IsNew starts False, so Save on a new object runs
    ''' Update unless the caller sets it to True.
    ''' </summary>
    Public Sub New()
        Me.DTID = String.Empty
        Me.ProductID = String.Empty
        Me.MaterialID = String.Empty
        Me.UnitID = String.Empty
        Me.AmtQty = Decimal.Zero
        Me.ListNo = 0
        Me.IsNew = False
    End Sub

#End Region

#Region " Properties "

    Private _DTID As String

    Public Property DTID() As String
        Get
            Return Me._DTID
        End Get
        Set(ByVal value As String)
            Me._DTID = value
        End Set
    End Property

    Private _ProductID As String

    Public Property ProductID() As String
        Get
            Return Me._ProductID
        End Get
        Set(ByVal value As String)
            Me._ProductID = value
        End Set
    End Property

    Private _MaterialID As String

    Public Property MaterialID() As String
        Get
            Return Me._MaterialID
        End Get
        Set(ByVal value As String)
            Me._MaterialID = value
        End Set
    End Property

    Private _UnitID As String

    Public Property UnitID() As String
        Get
            Return Me._UnitID
        End Get
        Set(ByVal value As String)
            Me._UnitID = value
        End Set
    End Property

    ''' <summary>
    ''' Zero means no quantity: Insert and Update store it as NULL, and Load turns a NULL back into
    ''' zero.
    ''' </summary>
    Private _AmtQty As Decimal

    Public Property AmtQty() As Decimal
        Get
            Return Me._AmtQty
        End Get
        Set(ByVal value As Decimal)
            Me._AmtQty = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other columns, ListNo is always written as its own value, so zero is stored as 0
    ''' and not as NULL.
    ''' </summary>
    Private _ListNo As Integer

    Public Property ListNo() As Integer
        Get
            Return Me._ListNo
        End Get
        Set(ByVal value As Integer)
            Me._ListNo = value
        End Set
    End Property

    ''' <summary>
    ''' This is not a database column; it only steers Save, with True running Insert and False
    ''' running Update.
    ''' </summary>
    Private _IsNew As Boolean

    Public Property IsNew() As Boolean
        Get
            Return Me._IsNew
        End Get
        Set(ByVal value As Boolean)
            Me._IsNew = value
        End Set
    End Property

#End Region

#Region " Public Shared Methods "

    ''' <summary>
    ''' Counts the rows for the key. ExecuteScalar returning Nothing converts to 0 and so gives
    ''' False. Any error, including a DBNull result that Convert.ToInt32 cannot cast, is logged and
    ''' also gives False, so False does not prove the row is absent.
    ''' </summary>
    Public Shared Function Existe(ByVal DTID As String) As Boolean
        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMExistsCMProductBOM", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure
                    mySqlCommand.Parameters.AddWithValue("@DTID", DTID)
                    Return Convert.ToInt32(mySqlCommand.ExecuteScalar()) > 0
                End Using
            End Using
        Catch ex As Exception
            log.Error("Existe", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the first result table with DTID set as its primary key, so callers can use
    ''' Rows.Find. On any error the result is Nothing, which callers must check before using it.
    ''' </summary>
    Public Shared Function GetAllCMProductBOM() As DataTable
        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMGetAllCMProductBOM", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure
                    Dim myDataSet As New DataSet
                    Using myDataAdapter As New Microsoft.Data.SqlClient.SqlDataAdapter(mySqlCommand)
                        myDataAdapter.Fill(myDataSet)
                    End Using
                    Dim myDataTable As DataTable = myDataSet.Tables(0)
                    myDataTable.PrimaryKey = New DataColumn() {myDataTable.Columns("DTID")}
                    Return myDataTable
                End Using
            End Using
        Catch ex As Exception
            log.Error("GetAllCMProductBOM", ex)
            Return Nothing
        End Try
    End Function

#End Region

#Region " Public Methods "

    ''' <summary>
    ''' Reads only the first returned row. If no row comes back, or an error is logged, the instance
    ''' keeps its previous values and the caller is not told. DTID must be non-NULL in the row,
    ''' while a NULL in any other column becomes an empty string or zero. IsNew is left as it was.
    ''' </summary>
    Public Overridable Sub Load(ByVal DTID As String)
        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMGetCMProductBOM", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure
                    mySqlCommand.Parameters.AddWithValue("@DTID", DTID)
                    Using myDataReader As Microsoft.Data.SqlClient.SqlDataReader = mySqlCommand.ExecuteReader
                        If myDataReader.Read Then
                            Me.DTID = myDataReader.GetString(myDataReader.GetOrdinal("DTID"))
                            Me.ProductID = If(myDataReader.IsDBNull(myDataReader.GetOrdinal("ProductID")), String.Empty, myDataReader.GetString(myDataReader.GetOrdinal("ProductID")))
                            Me.MaterialID = If(myDataReader.IsDBNull(myDataReader.GetOrdinal("MaterialID")), String.Empty, myDataReader.GetString(myDataReader.GetOrdinal("MaterialID")))
                            Me.UnitID = If(myDataReader.IsDBNull(myDataReader.GetOrdinal("UnitID")), String.Empty, myDataReader.GetString(myDataReader.GetOrdinal("UnitID")))
                            Me.AmtQty = If(myDataReader.IsDBNull(myDataReader.GetOrdinal("AmtQty")), Decimal.Zero, myDataReader.GetDecimal(myDataReader.GetOrdinal("AmtQty")))
                            Me.ListNo = If(myDataReader.IsDBNull(myDataReader.GetOrdinal("ListNo")), 0, myDataReader.GetInt32(myDataReader.GetOrdinal("ListNo")))
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            log.Error("Load", ex)
        End Try
    End Sub

    ''' <summary>
    ''' False means the chosen statement raised an error. True only means that no exception
    ''' occurred, not that a row was written.
    ''' </summary>
    Public Function Save() As Boolean
        If Me.IsNew Then
            Return Me.Insert
        Else
            Return Me.Update
        End If
    End Function

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Empty or whitespace IDs and a zero AmtQty are sent as DBNull: a ProductID of "  " becomes
    ''' NULL, and an AmtQty of 2.5 is sent as 2.5. DTID is sent unchanged, so the caller must assign
    ''' it first, for example from CMProductBOM.NewID.
    ''' </summary>
    Private Function Insert() As Boolean
        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMAddCMProductBOM", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure
                    mySqlCommand.Parameters.AddWithValue("@DTID", Me._DTID)
                    mySqlCommand.Parameters.AddWithValue("@ProductID", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._ProductID), Me._ProductID))
                    mySqlCommand.Parameters.AddWithValue("@MaterialID", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._MaterialID), Me._MaterialID))
                    mySqlCommand.Parameters.AddWithValue("@UnitID", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._UnitID), Me._UnitID))
                    mySqlCommand.Parameters.AddWithValue("@AmtQty", Me.SetNullValue(Me._AmtQty = Decimal.Zero, Me._AmtQty))
                    mySqlCommand.Parameters.AddWithValue("@ListNo", Me._ListNo)
                    mySqlCommand.ExecuteNonQuery()
                End Using
            End Using
            Return True
        Catch ex As Exception
            log.Error("Insert", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Uses the same parameter mapping as Insert, with DTID picking the row to change. What happens
    ''' when no row has that key is decided by the stored procedure.
    ''' </summary>
    Function Update() As Boolean
        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMUpdateCMProductBOM", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure
                    mySqlCommand.Parameters.AddWithValue("@DTID", Me._DTID)
                    mySqlCommand.Parameters.AddWithValue("@ProductID", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._ProductID), Me._ProductID))
                    mySqlCommand.Parameters.AddWithValue("@MaterialID", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._MaterialID), Me._MaterialID))
                    mySqlCommand.Parameters.AddWithValue("@UnitID", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._UnitID), Me._UnitID))
                    mySqlCommand.Parameters.AddWithValue("@AmtQty", Me.SetNullValue(Me._AmtQty = Decimal.Zero, Me._AmtQty))
                    mySqlCommand.Parameters.AddWithValue("@ListNo", Me._ListNo)
                    mySqlCommand.ExecuteNonQuery()
                End Using
            End Using
            Return True
        Catch ex As Exception
            log.Error("Update", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Deletes one row by its key; as with the other calls, a failure is only logged.
    ''' </summary>
    Public Shared Sub Remove(ByVal DTID As String)
        Try
            Using myConnection As New Microsoft.Data.SqlClient.SqlConnection(DatabaseUtilities.ConnectionString)
                myConnection.Open()
                Using mySqlCommand As New Microsoft.Data.SqlClient.SqlCommand("CMDeleteCMProductBOM", myConnection)
                    mySqlCommand.CommandType = CommandType.StoredProcedure
                    mySqlCommand.Parameters.AddWithValue("@DTID", DTID)
                    mySqlCommand.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            log.Error("Remove", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns DBNull when the caller's test says the value is empty, so the stored procedures
    ''' receive SQL NULL instead of an empty string or zero.
    ''' </summary>
    Private Function SetNullValue(ByVal isNullValue As Boolean, ByVal value As Object) As Object
        If isNullValue Then
            Return DBNull.Value
        Else
            Return value
        End If
    End Function

#End Region

#Region " Protected Shared Members "

    ''' <summary>
    ''' One logger serves the whole class hierarchy and is named after the base type; CMProductBOM
    ''' writes through it as well.
    ''' </summary>
    Protected Shared ReadOnly log As log4net.ILog = log4net.LogManager.GetLogger(GetType(CMProductBOMBase))

#End Region

End Class
