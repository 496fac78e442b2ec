' Keeps one occupation row in memory and moves it to and from SQL Server through stored
' procedures, opening a new connection from DatabaseUtilities.ConnectionString for every call.
' Load copies the first row returned for an id into the properties. Save then writes every
' property back, using the add procedure when IsNew is True and the update procedure otherwise.
' Strings that are Nothing, empty or whitespace, and dates that
' DatabaseUtilities.DateIsNullOrEmpty flags, go to the database as nulls, while Load turns nulls
' back into empty strings and 1 January 1900. The shared members need only an id and no loaded
' instance.
Imports System
Imports System.Data
Imports Microsoft.Data.SqlClient

Imports Microsoft.VisualBasic


''' <summary>
''' Base for an occupation record. Each instance holds one row, and the shared members run the
''' stored procedures. Every database error is logged. Save and Update return False and
''' GetAllCMOccupation returns Nothing for it; Existe, Load and Remove pass it on to the caller.
''' </summary>
Public MustInherit Class CMOccupationBase


#Region "Constructor"

       ''' <summary>
	''' This contructor will initialize the class
	''' </summary>
	Public Sub New()
		' These defaults match what Load gives for null columns. Because IsNew starts False, Save
		' on a fresh object runs the update procedure, so a caller adding a row must set IsNew to
		' True first.
		Me.OccID = String.Empty
		Me.OccCode = String.Empty
		Me.OccName = String.Empty
		Me.OccNameEng = String.Empty
		Me.Remark = String.Empty
		Me.CreateBy = String.Empty
		Me.CreateDate = New DateTime(1900, 1, 1)
		Me.ModifyBy = String.Empty
		Me.ModifyDate = New DateTime(1900, 1, 1)
		Me.IsNew = False
	End Sub

#End Region

#Region "Private Variable"

       ''' <summary>
       ''' The properties store values without checks, so a field can hold Nothing; Insert and
       ''' Update read these fields directly and send Nothing the same way as an empty string.
       ''' </summary>
       Private _OccID As String
	Private _OccCode As String
	Private _OccName As String
	Private _OccNameEng As String
	Private _Remark As String
	Private _CreateBy As String
	Private _CreateDate As DateTime
	Private _ModifyBy As String
	Private _ModifyDate As DateTime
	Private _IsNew As Boolean
       ''' <summary>
       ''' One shared logger serves this class and its subclasses, which write to it from their own
       ''' catch blocks.
       ''' </summary>
       Protected Shared ReadOnly log As log4net.ILog = _
       log4net.LogManager.GetLogger(GetType(CMOccupationBase))

#End Region

#Region "Public Properties"

       ''' <summary>
       ''' Get'Set OccID property
       ''' </summary>
       Public Property OccID() As String
		Get
			Return _OccID
		End Get
		Set(value As String)
			_OccID = value
		End Set
	End Property

       ''' <summary>
       ''' Get'Set OccCode property
       ''' </summary>
       Public Property OccCode() As String
		Get
			Return _OccCode
		End Get
		Set(value As String)
			_OccCode = value
		End Set
	End Property

       ''' <summary>
       ''' Get'Set OccName property
       ''' </summary>
       Public Property OccName() As String
		Get
			Return _OccName
		End Get
		Set(value As String)
			_OccName = value
		End Set
	End Property

       ''' <summary>
       ''' Get'Set OccNameEng property
       ''' </summary>
       Public Property OccNameEng() As String
		Get
			Return _OccNameEng
		End Get
		Set(value As String)
			_OccNameEng = value
		End Set
	End Property

       ''' <summary>
       ''' Get'Set Remark property
       ''' </summary>
       Public Property Remark() As String
		Get
			Return _Remark
		End Get
		Set(value As String)
			_Remark = value
		End Set
	End Property

       ''' <summary>
       ''' Get'Set CreateBy property
       ''' </summary>
       Public Property CreateBy() As String
		Get
			Return _CreateBy
		End Get
		Set(value As String)
			_CreateBy = value
		End Set
	End Property

       ''' <summary>
       ''' Get'Set CreateDate property
       ''' </summary>
       Public Property CreateDate() As DateTime
		Get
			Return _CreateDate
		End Get
		Set(value As DateTime)
			_CreateDate = value
		End Set
	End Property

       ''' <summary>
       ''' Get'Set ModifyBy property
       ''' </summary>
       Public Property ModifyBy() As String
		Get
			Return _ModifyBy
		End Get
		Set(value As String)
			_ModifyBy = value
		End Set
	End Property

       ''' <summary>
       ''' Get'Set ModifyDate property
       ''' </summary>
       Public Property ModifyDate() As DateTime
		Get
			Return _ModifyDate
		End Get
		Set(value As DateTime)
			_ModifyDate = value
		End Set
	End Property

       ''' <summary>
       ''' Get'Set IsNew property
       ''' </summary>
       Public Property IsNew() As Boolean
		Get
			Return _IsNew
		End Get
		Set(value As Boolean)
			_IsNew = value
		End Set
	End Property

#End Region

#Region "public static methods"

	Public Shared Function Existe(OccID As String) As Boolean
		Try
			Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
				conn.Open()

				Using cmd As SqlCommand = New SqlCommand("CMExistsCMOccupation", conn)

					cmd.CommandType = CommandType.StoredProcedure
					cmd.Parameters.AddWithValue("@OccID", OccID)

					' ExecuteScalar reads the first column of the first row; when the procedure
					' returns no rows it gives Nothing, which Convert.ToInt32 turns into 0, so the
					' answer is False.
					Return Convert.ToInt32(cmd.ExecuteScalar()) > 0
				End Using
			End Using
		Catch ex As Exception
			log.Error("Existe", ex)
			' An error is passed on, so "not found" and "lookup failed" do not look the same.
			Throw
		End Try
	End Function

	Public Shared Function GetAllCMOccupation() As DataTable
		Try
			Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
				conn.Open()

				Using cmd As SqlCommand = New SqlCommand("CMGetAllCMOccupation", conn)
					cmd.CommandType = CommandType.StoredProcedure
					Dim dataSet As DataSet = New DataSet()

					Using adapter As SqlDataAdapter = New SqlDataAdapter(cmd)
						adapter.Fill(dataSet)
					End Using

					' Only the first result set of the procedure is used; if the procedure returns
					' none, Tables(0) throws and the method returns Nothing.
					Dim table As DataTable = dataSet.Tables(0)
					' The key lets callers look up rows by OccID with Rows.Find; setting it throws
					' if an OccID repeats or is null, and the method then returns Nothing instead
					' of the table.
					table.PrimaryKey = {table.Columns("OccID")}
					Return table
				End Using
			End Using
		Catch ex As Exception
			log.Error("GetAllCMOccupation", ex)
			Return Nothing
		End Try
	End Function

	Public Overridable Sub Load(OccID As String)
		Try
			Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
				conn.Open()

				Using cmd As SqlCommand = New SqlCommand("CMGetCMOccupation", conn)
					cmd.CommandType = CommandType.StoredProcedure
					cmd.Parameters.AddWithValue("@OccID", OccID)

					Using reader As SqlDataReader = cmd.ExecuteReader()
						' Only the first row is read. If there is none, no property changes and no
						' error is raised, so the object keeps its earlier values; IsNew is never
						' touched here.
						If reader.Read() Then
							Me.OccID = reader.GetString(reader.GetOrdinal("OccID"))
							Me.OccCode = If(reader.IsDBNull(reader.GetOrdinal("OccCode")), String.Empty, reader.GetString(reader.GetOrdinal("OccCode")))
							Me.OccName = If(reader.IsDBNull(reader.GetOrdinal("OccName")), String.Empty, reader.GetString(reader.GetOrdinal("OccName")))
							Me.OccNameEng = If(reader.IsDBNull(reader.GetOrdinal("OccNameEng")), String.Empty, reader.GetString(reader.GetOrdinal("OccNameEng")))
							Me.Remark = If(reader.IsDBNull(reader.GetOrdinal("Remark")), String.Empty, reader.GetString(reader.GetOrdinal("Remark")))
							Me.CreateBy = If(reader.IsDBNull(reader.GetOrdinal("CreateBy")), String.Empty, reader.GetString(reader.GetOrdinal("CreateBy")))
							' The text 01/01/1900 parses to 1 January 1900 whether the culture
							' puts the day or the month first, matching the constructor's default.
							Me.CreateDate = If(reader.IsDBNull(reader.GetOrdinal("CreateDate")), DateTime.Parse("01/01/1900"), reader.GetDateTime(reader.GetOrdinal("CreateDate")))
							Me.ModifyBy = If(reader.IsDBNull(reader.GetOrdinal("ModifyBy")), String.Empty, reader.GetString(reader.GetOrdinal("ModifyBy")))
							Me.ModifyDate = If(reader.IsDBNull(reader.GetOrdinal("ModifyDate")), DateTime.Parse("01/01/1900"), reader.GetDateTime(reader.GetOrdinal("ModifyDate")))
						End If
					End Using
				End Using
			End Using
		Catch ex As Exception
			' A failure midway leaves the object partly filled, because the columns are copied
			' one at a time, so the error is passed on to the caller.
			log.Error("Load", ex)
			Throw
		End Try
	End Sub


	Public Function Save() As Boolean
		' A successful insert clears IsNew, so calling Save again on the same object updates.
		If Me.IsNew Then
			Return Me.Insert()
		Else
			Return Me.Update()
		End If
	End Function


	Private Function Insert() As Boolean
		Try
			Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
				conn.Open()

				Using cmd As SqlCommand = New SqlCommand("CMAddCMOccupation", conn)
					cmd.CommandType = CommandType.StoredProcedure
					cmd.Parameters.AddWithValue("@OccID", Me._OccID)
					' Whitespace-only values are sent as null, for example "  " becomes DBNull,
					' but other values are sent untrimmed, so " Nurse " is stored with its spaces.
					cmd.Parameters.AddWithValue("@OccCode", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._OccCode), Me._OccCode))
					cmd.Parameters.AddWithValue("@OccName", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._OccName), Me._OccName))
					cmd.Parameters.AddWithValue("@OccNameEng", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._OccNameEng), Me._OccNameEng))
					cmd.Parameters.AddWithValue("@Remark", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._Remark), Me._Remark))
					cmd.Parameters.AddWithValue("@CreateBy", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._CreateBy), Me._CreateBy))
					' A date goes as null only when DatabaseUtilities.DateIsNullOrEmpty returns
					' True for it; otherwise the DateTime is sent as it is.
					cmd.Parameters.AddWithValue("@CreateDate", Me.SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._CreateDate), Me._CreateDate))
					cmd.Parameters.AddWithValue("@ModifyBy", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._ModifyBy), Me._ModifyBy))
					cmd.Parameters.AddWithValue("@ModifyDate", Me.SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._ModifyDate), Me._ModifyDate))
					' The affected-row count is ignored, so True means only that no exception was
					' raised.
					cmd.ExecuteNonQuery()
				End Using
			End Using

			' IsNew is cleared only after the insert succeeds; after an exception it stays True,
			' and a later Save tries the insert again.
			Me.IsNew = False
			Return True
		Catch ex As Exception
			log.Error("Insert", ex)
			Return False
		End Try
	End Function


	''' <summary>
	''' Update is public and can be called without Save. Every column is sent, CreateBy and
	''' CreateDate included, so an object not filled by Load first sends its empty defaults as nulls
	''' for the row with this OccID.
	''' </summary>
	Public Function Update() As Boolean
		Try
			Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
				conn.Open()

				Using cmd As SqlCommand = New SqlCommand("CMUpdateCMOccupation", conn)
					cmd.CommandType = CommandType.StoredProcedure
					cmd.Parameters.AddWithValue("@OccID", Me._OccID)
					cmd.Parameters.AddWithValue("@OccCode", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._OccCode), Me._OccCode))
					cmd.Parameters.AddWithValue("@OccName", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._OccName), Me._OccName))
					cmd.Parameters.AddWithValue("@OccNameEng", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._OccNameEng), Me._OccNameEng))
					cmd.Parameters.AddWithValue("@Remark", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._Remark), Me._Remark))
					cmd.Parameters.AddWithValue("@CreateBy", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._CreateBy), Me._CreateBy))
					cmd.Parameters.AddWithValue("@CreateDate", Me.SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._CreateDate), Me._CreateDate))
					cmd.Parameters.AddWithValue("@ModifyBy", Me.SetNullValue(String.IsNullOrWhiteSpace(Me._ModifyBy), Me._ModifyBy))
					cmd.Parameters.AddWithValue("@ModifyDate", Me.SetNullValue(DatabaseUtilities.DateIsNullOrEmpty(Me._ModifyDate), Me._ModifyDate))
					cmd.ExecuteNonQuery()
				End Using
			End Using

			' As with Insert, the row count is not checked, so an OccID with no stored row still
			' gives True.
			Return True
		Catch ex As Exception
			log.Error("Update", ex)
			Return False
		End Try
	End Function


	Public Shared Sub Remove(OccID As String)
		Try
			Using conn As New SqlConnection(DatabaseUtilities.ConnectionString)
				conn.Open()

				Using cmd As SqlCommand = New SqlCommand("CMDeleteCMOccupation", conn)
					cmd.CommandType = CommandType.StoredProcedure
					cmd.Parameters.AddWithValue("@OccID", OccID)
					' The result of ExecuteNonQuery is not checked, so an id with no row completes
					' without an error.
					cmd.ExecuteNonQuery()
				End Using
			End Using
		Catch ex As Exception
			' Failures are logged and passed on, so the caller knows that nothing was deleted.
			log.Error("Remove", ex)
			Throw
		End Try
	End Sub


	''' <summary>
	''' Picks the value to bind: SetNullValue(True, "x") gives DBNull.Value and SetNullValue(False,
	''' "x") gives "x". The Object type lets strings and dates share one helper, and AddWithValue
	''' infers the parameter type from the value.
	''' </summary>
	Private Function SetNullValue(isNullValue As Boolean, value As Object) As Object
		Return If(isNullValue, DBNull.Value, value)
	End Function
#End Region

End Class
