' Stand-in for SQL Server: this part reads and writes TDS TYPE_INFO and values (MS-TDS 2.2.5),
' for the types Microsoft.Data.SqlClient sends and the library reads.

''' <summary>One TDS data type with its length, precision, scale and collation.</summary>
Public Class TdsType
    Public Code As Byte
    Public Length As Integer
    Public Precision As Byte
    Public Scale As Byte
    Public Collation As Byte() = DefaultCollation

    Public Shared ReadOnly DefaultCollation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly BaseDate As New Date(1900, 1, 1)
    ' Fixed-length types and their sizes.
    Private Shared ReadOnly FixedLengths As New Dictionary(Of Byte, Integer) From {
        {&H1F, 0}, {&H30, 1}, {&H32, 1}, {&H34, 2}, {&H38, 4}, {&H7F, 8}, {&H3B, 4}, {&H3E, 8}, {&H3A, 4}, {&H3D, 8}}

    Private ReadOnly Property IsPlp As Boolean
        Get
            Return Length = &HFFFF AndAlso (IsText OrElse IsBinary)
        End Get
    End Property

    Private ReadOnly Property IsText As Boolean
        Get
            Return Code = &HE7 OrElse Code = &HEF OrElse Code = &HA7 OrElse Code = &HAF
        End Get
    End Property

    Private ReadOnly Property IsBinary As Boolean
        Get
            Return Code = &HA5 OrElse Code = &HAD
        End Get
    End Property

    Private ReadOnly Property TextEncoding As Encoding
        Get
            Return If(Code = &HE7 OrElse Code = &HEF, Encoding.Unicode, Encoding.Latin1)
        End Get
    End Property

    ''' <summary>The type sent for a result column, from its declared SQL type or else its values.</summary>
    Public Shared Function ForColumn(declared As String, values As List(Of Object)) As TdsType
        Dim decl As String = declared.ToLowerInvariant()
        Dim sample As Object = values.FirstOrDefault()
        If decl = "" OrElse (sample IsNot Nothing AndAlso {"integer", "real", "text", "blob"}.Contains(decl)) Then
            decl = If(TypeOf sample Is Long, "int", If(TypeOf sample Is Double, "float", If(TypeOf sample Is Byte(), "varbinary", "nvarchar")))
        End If
        If decl.Contains("int") Then
            ' tinyint and smallint also contain "int", so they go out as 4-byte INTN, whereas SQL
            ' Server sends them at 1 and 2 bytes.
            Dim big As Boolean = decl.Contains("bigint") OrElse values.Any(Function(v) Convert.ToInt64(v) > Integer.MaxValue OrElse Convert.ToInt64(v) < Integer.MinValue)
            Return New TdsType With {.Code = &H26, .Length = If(big, 8, 4)}
        ElseIf decl.StartsWith("bit") Then
            Return New TdsType With {.Code = &H68, .Length = 1}
        ElseIf decl.StartsWith("decimal") OrElse decl.StartsWith("numeric") OrElse decl.Contains("money") Then
            Dim ps As Match = Regex.Match(decl, "\((\d+)\s*(?:,\s*(\d+))?\)")
            Dim precision As Byte = If(ps.Success, CByte(ps.Groups(1).Value), CByte(18))
            Dim scale As Byte = If(ps.Groups(2).Success, CByte(ps.Groups(2).Value), If(decl.Contains("money"), CByte(4), CByte(0)))
            ' money and smallmoney go out as decimal with scale 4, not as the MONEYN type SQL
            ' Server uses.
            Return New TdsType With {.Code = &H6A, .Length = 17, .Precision = precision, .Scale = scale}
        ElseIf decl.Contains("date") OrElse decl.Contains("time") Then
            ' date, time, datetime2 and datetimeoffset all go out as 8-byte datetime here, whereas
            ' SQL Server sends each as its own type.
            Return New TdsType With {.Code = &H6F, .Length = 8}
        ElseIf decl.StartsWith("float") OrElse decl.StartsWith("real") OrElse decl.StartsWith("double") Then
            Return New TdsType With {.Code = &H6D, .Length = 8}
        ElseIf decl.StartsWith("image") Then
            Return New TdsType With {.Code = &H22, .Length = &H7FFFFFFF}
        ElseIf decl.Contains("binary") OrElse decl.Contains("blob") Then
            Return New TdsType With {.Code = &HA5, .Length = &HFFFF}
        End If
        Dim longest As Integer = values.Select(Function(v) Convert.ToString(v, CultureInfo.InvariantCulture).Length).DefaultIfEmpty(0).Max()
        ' Every other column, varchar and char included, goes out as nvarchar. Its length is 8000
        ' or max, picked from the longest value, not the declared length and type that SQL Server
        ' would send.
        Return New TdsType With {.Code = &HE7, .Length = If(longest > 4000, &HFFFF, 8000)}
    End Function

    ''' <summary>Reads a TYPE_INFO as sent in an RPC parameter.</summary>
    Public Shared Function Read(r As BinaryReader) As TdsType
        Dim t As New TdsType With {.Code = r.ReadByte()}
        If FixedLengths.ContainsKey(t.Code) Then
            t.Length = FixedLengths(t.Code)
        ElseIf t.Code = &H22 Then
            t.Length = r.ReadInt32()
        ElseIf t.IsText OrElse t.IsBinary Then
            t.Length = r.ReadUInt16()
            If t.IsText Then t.Collation = r.ReadBytes(5)
        Else
            t.Length = r.ReadByte()
            If t.Code = &H6A OrElse t.Code = &H6C Then
                t.Precision = r.ReadByte()
                t.Scale = r.ReadByte()
            End If
        End If
        Return t
    End Function

    ''' <summary>Writes the TYPE_INFO; a column of image type also carries an empty table name.</summary>
    Public Sub WriteInfo(w As BinaryWriter, inColumn As Boolean)
        w.Write(Code)
        If Code = &H22 Then
            w.Write(Length)
            If inColumn Then w.Write(CByte(0))
        ElseIf IsText OrElse IsBinary Then
            w.Write(CUShort(Length))
            If IsText Then w.Write(Collation)
        ElseIf Not FixedLengths.ContainsKey(Code) Then
            w.Write(CByte(Length))
            If Code = &H6A OrElse Code = &H6C Then
                w.Write(Precision)
                w.Write(Scale)
            End If
        End If
    End Sub

    ''' <summary>Reads a value of this type; NULL gives DBNull.</summary>
    Public Function ReadValue(r As BinaryReader) As Object
        Dim data As Byte()
        If FixedLengths.ContainsKey(Code) Then
            data = r.ReadBytes(Length)
        ElseIf Code = &H22 Then
            Dim n As Integer = r.ReadInt32()
            If n = -1 Then Return DBNull.Value
            Return r.ReadBytes(n)
        ElseIf IsPlp Then
            If r.ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
            Dim buffer As New MemoryStream
            Do
                Dim chunk As Integer = r.ReadInt32()
                If chunk = 0 Then Exit Do
                buffer.Write(r.ReadBytes(chunk))
            Loop
            data = buffer.ToArray()
        ElseIf IsText OrElse IsBinary Then
            Dim n As UShort = r.ReadUInt16()
            If n = &HFFFF Then Return DBNull.Value
            data = r.ReadBytes(n)
        Else
            Dim n As Byte = r.ReadByte()
            If n = 0 Then Return DBNull.Value
            data = r.ReadBytes(n)
        End If
        If IsText Then Return TextEncoding.GetString(data)
        If IsBinary Then Return data
        Select Case Code
            Case &H26, &H30, &H34, &H38, &H7F
                Select Case data.Length
                    Case 1 : Return CLng(data(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(data))
                    Case 4 : Return CLng(BitConverter.ToInt32(data))
                    Case Else : Return BitConverter.ToInt64(data)
                End Select
            Case &H68, &H32
                Return data(0) <> 0
            Case &H6D, &H3B, &H3E
                Return If(data.Length = 4, CDbl(BitConverter.ToSingle(data)), BitConverter.ToDouble(data))
            Case &H6A, &H6C
                Dim magnitude(15) As Byte
                Array.Copy(data, 1, magnitude, 0, data.Length - 1)
                Dim ints As Integer() = Enumerable.Range(0, 4).Select(Function(i) BitConverter.ToInt32(magnitude, 4 * i)).ToArray()
                Return New SqlDecimal(Precision, Scale, data(0) = 1, ints).Value
            Case &H6F, &H3D, &H3A
                If data.Length = 4 Then Return BaseDate.AddDays(BitConverter.ToUInt16(data, 0)).AddMinutes(BitConverter.ToUInt16(data, 2))
                Return BaseDate.AddDays(BitConverter.ToInt32(data, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(data, 4) * 10 / 3.0))
        End Select
        ' Parameter types not handled above, such as uniqueidentifier, are refused with error
        ' 8016, while SQL Server accepts them.
        Throw New StandInException(8016, "The stand-in does not take parameters of TDS type 0x" & Code.ToString("X2") & ".")
    End Function

    ''' <summary>Writes a value of this type, converting what SQLite holds (text, integer, real, blob).</summary>
    Public Sub WriteValue(w As BinaryWriter, value As Object)
        Dim isNull As Boolean = value Is Nothing OrElse value Is DBNull.Value
        If IsText OrElse IsBinary Then
            Dim data As Byte() = Nothing
            If Not isNull Then data = If(TypeOf value Is Byte(), DirectCast(value, Byte()), TextEncoding.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture)))
            If IsPlp Then
                If isNull Then
                    w.Write(ULong.MaxValue)
                Else
                    w.Write(CULng(data.Length))
                    If data.Length > 0 Then
                        w.Write(data.Length)
                        w.Write(data)
                    End If
                    w.Write(0)
                End If
            ElseIf isNull Then
                w.Write(UShort.MaxValue)
            Else
                w.Write(CUShort(data.Length))
                w.Write(data)
            End If
        ElseIf isNull Then
            w.Write(CByte(0))
        ElseIf Code = &H22 Then
            Dim data As Byte() = DirectCast(value, Byte())
            w.Write(CByte(16))
            w.Write(New Byte(15) {})
            w.Write(New Byte(7) {})
            w.Write(data.Length)
            w.Write(data)
        Else
            w.Write(CByte(Length))
            Select Case Code
                Case &H26
                    w.Write(BitConverter.GetBytes(Convert.ToInt64(value)), 0, Length)
                Case &H68
                    w.Write(Convert.ToBoolean(value))
                Case &H6D
                    w.Write(Convert.ToDouble(value, CultureInfo.InvariantCulture))
                Case &H6A, &H6C
                    Dim number As Decimal = Convert.ToDecimal(value, CultureInfo.InvariantCulture)
                    Dim sd As SqlDecimal = SqlDecimal.ConvertToPrecScale(New SqlDecimal(Math.Round(number, Scale)), Precision, Scale)
                    w.Write(If(sd.IsPositive, CByte(1), CByte(0)))
                    For Each part In sd.Data
                        w.Write(part)
                    Next
                Case &H6F
                    Dim d As Date = If(TypeOf value Is Date, CDate(value), Date.Parse(CStr(value), CultureInfo.InvariantCulture))
                    Dim ticks As Long = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                    w.Write((d.Date - BaseDate).Days)
                    w.Write(CUInt(ticks))
            End Select
        End If
    End Sub

End Class
