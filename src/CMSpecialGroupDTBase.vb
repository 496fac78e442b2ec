' Maps one detail row, linked to a group through GroupID, between a table reached through stored
' procedures and an object whose properties mirror its columns. Shared methods check existence by
' DTID, list all rows and delete one row. Load fills the object, and Save sends it to the insert
' or update procedure depending on IsNew. Each call opens its own connection, and every database
' method logs and swallows its exceptions, signalling failure only as False, Nothing or unchanged
' properties. Blank strings and zero decimals are written as NULL and read back as String.Empty
' and 0D.
Imports System
Imports System.Data
Imports Microsoft.Data.SqlClient


''' <summary>
''' MustInherit base for CMSpecialGroupDT. Its Protected log field is the logger the derived class
''' also writes to.
''' </summary>
Public MustInherit Class CMSpecialGroupDTBase

#Region "Variables"
    Protected Shared ReadOnly log As log4net.ILog = log4net.LogManager.GetLogger(GetType(CMSpecialGroupDTBase))
    Private _DTID As String
    Private _GroupID As String
    Private _Description As String
    Private _Amount As Decimal
    Private _MaterialID As String
    Private _UnitID As String
    Private _AmtQty As Decimal
    Private _ListNo As Integer
    ''' <summary>
    ''' Selects the procedure Save runs: True sends an insert, False an update.
    ''' </summary>
    Private _IsNew As Boolean
#End Region

#Region "Constructors"
    ''' <summary>
    ''' Defaults match the fallbacks Load applies to NULL columns: empty strings, 0D for both
    ''' decimals and 0 for ListNo.
    ''' </summary>
    Public Sub New()
        DTID = String.Empty
        GroupID = String.Empty
        Description = String.Empty
        Amount = 0D
        MaterialID = String.Empty
        UnitID = String.Empty
        AmtQty = 0D
        ListNo = 0
        ' Nothing in this class sets IsNew to True. A caller adding a row must set it, usually
        ' together with a DTID from CMSpecialGroupDT.NewID.
        IsNew = False
    End Sub
#End Region

#Region "Public Static Methods"
    ''' <summary>
    ''' An empty result converts to 0 and gives False. A logged failure also gives False, so a
    ''' missing row and an error look the same.
    ''' </summary>
    Public Shared Function Existe(ByVal DTID As String) As Boolean
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMExistsCMSpecialGroupDT", conn)
                    cmd.CommandType = CommandType.StoredProcedure

                    cmd.Parameters.AddWithValue("@DTID", DTID)

                    Return (Convert.ToInt32(cmd.ExecuteScalar()) > 0)
                End Using
            End Using
        Catch ex As Exception
            log.Error("Existe", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns Nothing after logging any error, so callers must check before use.
    ''' </summary>
    Public Shared Function GetAllCMSpecialGroupDT() As DataTable
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMGetAllCMSpecialGroupDT", conn)
                    cmd.CommandType = CommandType.StoredProcedure

                    Dim ds As New DataSet
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(ds)
                    End Using

                    ' The DTID key enables Rows.Find. Duplicate DTID values make setting the key
                    ' throw, which leads to a logged Nothing.
                    With ds.Tables(0)
                        .PrimaryKey = New DataColumn() {.Columns("DTID")}
                    End With

                    Return ds.Tables(0)
                End Using
            End Using
        Catch ex As Exception
            log.Error("GetAllCMSpecialGroupDT", ex)
            Return Nothing
        End Try
    End Function
#End Region

#Region "Public Instance Methods"
    ''' <summary>
    ''' Fills the properties from the first returned row. With no row the object is unchanged, and
    ''' IsNew is never touched. An error partway through leaves the fields read before it changed.
    ''' </summary>
    Public Overridable Sub Load(ByVal DTID As String)
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMGetCMSpecialGroupDT", conn)
                    cmd.CommandType = CommandType.StoredProcedure

                    cmd.Parameters.AddWithValue("@DTID", DTID)
                    Using dr As SqlDataReader = cmd.ExecuteReader()
                        If dr.Read Then
                            ' DTID has no DBNull check, so the procedure must return a non-null
                            ' key.
                            Me.DTID = dr.GetString(dr.GetOrdinal("DTID"))
                            Me.GroupID = If(dr.IsDBNull(dr.GetOrdinal("GroupID")), String.Empty, dr.GetString(dr.GetOrdinal("GroupID")))
                            Me.Description = If(dr.IsDBNull(dr.GetOrdinal("Description")), String.Empty, dr.GetString(dr.GetOrdinal("Description")))
                            Me.Amount = If(dr.IsDBNull(dr.GetOrdinal("Amount")), 0D, dr.GetDecimal(dr.GetOrdinal("Amount")))
                            Me.MaterialID = If(dr.IsDBNull(dr.GetOrdinal("MaterialID")), String.Empty, dr.GetString(dr.GetOrdinal("MaterialID")))
                            Me.UnitID = If(dr.IsDBNull(dr.GetOrdinal("UnitID")), String.Empty, dr.GetString(dr.GetOrdinal("UnitID")))
                            Me.AmtQty = If(dr.IsDBNull(dr.GetOrdinal("AmtQty")), 0D, dr.GetDecimal(dr.GetOrdinal("AmtQty")))
                            ' ListNo falls back to 0, the constructor's default. GetInt32 does no
                            ' conversion, so a non-int column throws, and the error is logged.
                            Me.ListNo = If(dr.IsDBNull(dr.GetOrdinal("ListNo")), 0, dr.GetInt32(dr.GetOrdinal("ListNo")))
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            log.Error("Load", ex)
        End Try
    End Sub

    Public Function Save() As Boolean
        If Me.IsNew Then
            Return Me.Insert()
        Else
            Return Me.Update()
        End If
    End Function

    ''' <summary>
    ''' Sends every field to the add procedure. DTID goes as it is, and blank strings become DBNull.
    ''' Amount and AmtQty equal to 0D also become DBNull: an Amount of 0 is stored as NULL and Load
    ''' later reads it back as 0D, while 12.5 is sent as 12.5. ListNo is always sent as its value, 0
    ''' included.
    ''' </summary>
    Private Function Insert() As Boolean
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMAddCMSpecialGroupDT", conn)
                    cmd.CommandType = CommandType.StoredProcedure

                    cmd.Parameters.AddWithValue("@DTID", Me._DTID)
                    cmd.Parameters.AddWithValue("@GroupID", SetNullValue(String.IsNullOrWhiteSpace(Me._GroupID), Me._GroupID))
                    cmd.Parameters.AddWithValue("@Description", SetNullValue(String.IsNullOrWhiteSpace(Me._Description), Me._Description))
                    cmd.Parameters.AddWithValue("@Amount", SetNullValue((Me._Amount = 0D), Me._Amount))
                    cmd.Parameters.AddWithValue("@MaterialID", SetNullValue(String.IsNullOrWhiteSpace(Me._MaterialID), Me._MaterialID))
                    cmd.Parameters.AddWithValue("@UnitID", SetNullValue(String.IsNullOrWhiteSpace(Me._UnitID), Me._UnitID))
                    cmd.Parameters.AddWithValue("@AmtQty", SetNullValue((Me._AmtQty = 0D), Me._AmtQty))
                    cmd.Parameters.AddWithValue("@ListNo", Me._ListNo)

                    cmd.ExecuteNonQuery()
                End Using
            End Using

            ' Reached only when ExecuteNonQuery did not throw; its row count is discarded.
            Return True
        Catch ex As Exception
            log.Error("Insert", ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same mapping as Insert, through the update procedure. Being Public, it can be called
    ''' directly without the IsNew check in Save.
    ''' </summary>
    Public Function Update() As Boolean
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMUpdateCMSpecialGroupDT", conn)
                    cmd.CommandType = CommandType.StoredProcedure

                    cmd.Parameters.AddWithValue("@DTID", Me._DTID)
                    cmd.Parameters.AddWithValue("@GroupID", SetNullValue(String.IsNullOrWhiteSpace(Me._GroupID), Me._GroupID))
                    cmd.Parameters.AddWithValue("@Description", SetNullValue(String.IsNullOrWhiteSpace(Me._Description), Me._Description))
                    cmd.Parameters.AddWithValue("@Amount", SetNullValue((Me._Amount = 0D), Me._Amount))
                    cmd.Parameters.AddWithValue("@MaterialID", SetNullValue(String.IsNullOrWhiteSpace(Me._MaterialID), Me._MaterialID))
                    cmd.Parameters.AddWithValue("@UnitID", SetNullValue(String.IsNullOrWhiteSpace(Me._UnitID), Me._UnitID))
                    cmd.Parameters.AddWithValue("@AmtQty", SetNullValue((Me._AmtQty = 0D), Me._AmtQty))
                    cmd.Parameters.AddWithValue("@ListNo", Me._ListNo)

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
    ''' Deletes one row by DTID. Failures are logged and not reported to the caller.
    ''' </summary>
    Public Shared Sub Remove(ByVal DTID As String)
        Try
            Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
                conn.Open()

                Using cmd As New SqlCommand("CMDeleteCMSpecialGroupDT", conn)
                    cmd.CommandType = CommandType.StoredProcedure

                    cmd.Parameters.AddWithValue("@DTID", DTID)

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
    ''' Returns DBNull.Value when the flag is True, otherwise the value as Object. For example, an
    ''' Amount of 0D makes (Me._Amount = 0D) True and yields DBNull.Value.
    ''' </summary>
    Private Function SetNullValue(ByVal isNullValue As Boolean, ByVal value As Object) As Object
        Return If(isNullValue, DBNull.Value, value)
    End Function
#End Region

#Region "Properties"
    ''' <summary>
    ''' Plain pass-through properties with no validation. NULL mapping happens only when Insert or
    ''' Update builds its parameters.
    ''' </summary>
    Public Property DTID() As String
        Get
            Return _DTID
        End Get
        Set(ByVal value As String)
            _DTID = value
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

    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            _Description = value
        End Set
    End Property

    Public Property Amount() As Decimal
        Get
            Return _Amount
        End Get
        Set(ByVal value As Decimal)
            _Amount = value
        End Set
    End Property

    Public Property MaterialID() As String
        Get
            Return _MaterialID
        End Get
        Set(ByVal value As String)
            _MaterialID = value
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

    Public Property AmtQty() As Decimal
        Get
            Return _AmtQty
        End Get
        Set(ByVal value As Decimal)
            _AmtQty = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike every other field except DTID, ListNo is never turned into NULL when saved.
    ''' </summary>
    Public Property ListNo() As Integer
        Get
            Return _ListNo
        End Get
        Set(ByVal value As Integer)
            _ListNo = value
        End Set
    End Property

    ''' <summary>
    ''' Set to True before Save for a row not yet in the table.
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
