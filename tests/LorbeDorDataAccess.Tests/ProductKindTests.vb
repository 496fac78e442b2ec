''' <summary>
''' Takes the product-kind record class through a full cycle against the shared database: save,
''' load, update, exists, list and remove. It also checks the lookup helpers, which follow the same
''' rule as the other lookup classes of ignoring the row's own ID. Finally it checks what each call
''' gives back when the server cannot be reached. That last test swaps the global
''' DatabaseUtilities.ConnectionString and must restore it in Finally, because every other database
''' test reads the same setting.
''' </summary>
<Collection("Database")>
Public Class ProductKindTests

    Private ReadOnly _db As StandInFixture

    Sub New(db As StandInFixture)
        _db = db
    End Sub

    <Fact>
    Public Sub KindRecordJob()
        ' An image, a ListNo and a timestamp with seconds are set, so the load below can show that
        ' each of these types survives the database.
        Dim kind As New CMProductKind With {.KindID = CMProductKind.NewID(), .KindCode = "K-REC", .KindName = "Bags",
            .KindNameEng = "Bags Eng", .KindImage = New Byte() {1, 2, 3}, .ListNo = 4, .CreateDate = New Date(2024, 5, 6, 7, 8, 9), .IsNew = True}
        Assert.True(kind.Save())

        Dim loaded As New CMProductKind()
        ' Load fills an empty instance from the row with this key.
        loaded.Load(kind.KindID)
        Assert.Equal("Bags", loaded.KindName)
        Assert.Equal(New Byte() {1, 2, 3}, loaded.KindImage)
        Assert.Equal(4, loaded.ListNo)
        Assert.Equal(New Date(2024, 5, 6, 7, 8, 9), loaded.CreateDate)

        loaded.KindName = "Sacks"
        ' Save on the loaded object writes the change back to the existing row, as the fresh load
        ' that follows shows.
        Assert.True(loaded.Save())
        Dim again As New CMProductKind()
        again.Load(kind.KindID)
        Assert.Equal("Sacks", again.KindName)

        Assert.True(CMProductKind.Existe(kind.KindID))
        Assert.Equal("K-REC", CStr(CMProductKind.GetAllCMProductKind().Rows.Find(kind.KindID)("KindCode")))
        ' Existe turns false after Remove, which shows the row itself was deleted.
        CMProductKind.Remove(kind.KindID)
        Assert.False(CMProductKind.Existe(kind.KindID))
    End Sub

    <Fact>
    Public Sub KindLookups()
        Dim before = CMProductKind.RowCount()
        Dim code = Guid.NewGuid().ToString()
        Dim a As New CMProductKind With {.KindID = CMProductKind.NewID(), .KindCode = code, .KindName = "Name " & code,
            .KindNameEng = "Eng " & code, .IsNew = True}
        Dim b As New CMProductKind With {.KindID = CMProductKind.NewID(), .KindCode = "B" & code, .IsNew = True}
        Assert.True(a.Save())
        Assert.True(b.Save())
        Assert.Equal(before + 2, CMProductKind.RowCount())

        Dim row = CMProductKind.GetAllCMProductKindSearch().Rows.Find(a.KindID)
        Assert.Equal(code, CStr(row("KindCode")))
        Assert.Equal(a.KindName, CStr(row("KindName")))
        Assert.Equal(a.KindNameEng, CStr(row("KindNameEng")))

        Assert.Equal(a.KindName, CMProductKind.GetKindNameByKindID(a.KindID))
        ' A freshly made ID matches no row, so the name lookup returns an empty string rather than
        ' Nothing or an error.
        Assert.Equal("", CMProductKind.GetKindNameByKindID(CMProductKind.NewID()))

        Assert.True(CMProductKind.ExisteByKindCode(b.KindID, code))
        Assert.False(CMProductKind.ExisteByKindCode(a.KindID, code))
        Assert.Equal(a.KindID, CMProductKind.ExisteByKindCodeOnly(code))
        Assert.Equal("", CMProductKind.ExisteByKindCodeOnly(Guid.NewGuid().ToString()))
        Assert.True(CMProductKind.ExisteByKindName(b.KindID, a.KindName))
        Assert.False(CMProductKind.ExisteByKindName(a.KindID, a.KindName))
        Assert.True(CMProductKind.ExisteByKindNameEng(b.KindID, a.KindNameEng))
        Assert.False(CMProductKind.ExisteByKindNameEng(a.KindID, a.KindNameEng))

        Assert.False(CMProductKind.UsedKindID(a.KindID))
        Assert.True(New CMProduct With {.ProductID = Guid.NewGuid().ToString(), .KindID = a.KindID, .IsNew = True}.Save())
        Assert.True(CMProductKind.UsedKindID(a.KindID))
    End Sub

    <Fact>
    Public Sub NoServerGivesNeutralValues()
        ' Points the library at a local address where the test expects no server, with a
        ' two-second connect timeout so that each failing call ends quickly.
        DatabaseUtilities.ConnectionString = "Server=127.0.0.1,1;Database=LorbeDor;User ID=sa;Password=x;Encrypt=False;Connect Timeout=2"
        Try
            Assert.False(CMProductKind.Existe("x"))
            ' With no connection, each call returns a neutral value instead of throwing: False,
            ' Nothing, zero, an empty string, or a failed Save.
            Assert.Null(CMProductKind.GetAllCMProductKind())
            Assert.Equal(0, CMProductKind.RowCount())
            Assert.Equal("", CMProductKind.GetKindNameByKindID("x"))
            Assert.False(New CMProductKind With {.KindID = "x", .IsNew = True}.Save())
            Dim kind As New CMProductKind With {.KindName = "Kept"}
            ' A failed Load leaves the object as it was, so the name set before the call is still
            ' there.
            kind.Load("x")
            Assert.Equal("Kept", kind.KindName)
        Finally
            ' Restores the fixture's connection so the tests that follow reach the database again.
            DatabaseUtilities.ConnectionString = _db.ConnectionString
        End Try
    End Sub

End Class
