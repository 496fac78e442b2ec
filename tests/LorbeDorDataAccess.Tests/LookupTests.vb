''' <summary>
''' Checks the static lookup helpers for occupations, brands, sizes and options against the shared
''' database: row counts, search tables, name lookups, duplicate checks that ignore the row's own
''' ID, code-to-ID lookups and whether another record refers to a row. Occupations are written
''' through their own Save, while brands, sizes and options go in through raw INSERTs using the
''' fixture's Execute. Each test builds its codes from a new GUID, so its rows do not collide with
''' rows left by other tests in the collection.
''' </summary>
<Collection("Database")>
Public Class LookupTests

    ''' <summary>
    ''' Used for Execute; xUnit hands the single fixture of the Database collection to every test
    ''' class in that collection.
    ''' </summary>
    Private ReadOnly _db As StandInFixture

    Sub New(db As StandInFixture)
        _db = db
    End Sub

    <Fact>
    Public Sub OccupationLookups()
        ' RowCount is read before the inserts and compared after them, so the check holds whatever
        ' rows other tests have already left.
        Dim before = CMOccupation.RowCount()
        ' b's code is "B" plus the same GUID, so it differs from a's code while staying unique to
        ' this run.
        Dim code = Guid.NewGuid().ToString()
        Dim a As New CMOccupation With {.OccID = CMOccupation.NewID(), .OccCode = code, .OccName = "Name " & code, .OccNameEng = "Eng " & code, .IsNew = True}
        ' b carries only a code; it serves as the other row in the duplicate checks below.
        Dim b As New CMOccupation With {.OccID = CMOccupation.NewID(), .OccCode = "B" & code, .IsNew = True}
        Assert.True(a.Save())
        Assert.True(b.Save())
        Assert.Equal(before + 2, CMOccupation.RowCount())
        ' Rows.Find needs a primary key on the returned table, so this also checks that the search
        ' table is keyed by OccID.
        Assert.Equal(a.OccNameEng, CStr(CMOccupation.GetAllCMOccupationSearch().Rows.Find(a.OccID)("OccNameEng")))
        Assert.Equal(a.OccName, CMOccupation.GetOccNameByOccID(a.OccID))
        ' Each duplicate check takes the ID of the row being edited plus a value: seen from b's
        ' ID, a's code is taken, while from a's own ID the same code is not a clash.
        Assert.True(CMOccupation.ExisteByOccCode(b.OccID, code))
        Assert.False(CMOccupation.ExisteByOccCode(a.OccID, code))
        Assert.True(CMOccupation.ExisteByOccName(b.OccID, a.OccName))
        Assert.False(CMOccupation.ExisteByOccName(a.OccID, a.OccName))
        Assert.True(CMOccupation.ExisteByOccNameEng(b.OccID, a.OccNameEng))
        Assert.False(CMOccupation.ExisteByOccNameEng(a.OccID, a.OccNameEng))
        ' A known code returns the ID of the row that owns it, and an unknown code returns an
        ' empty string rather than Nothing.
        Assert.Equal(a.OccID, CMOccupation.ExisteByOccCodeOnly(code))
        Assert.Equal("", CMOccupation.ExisteByOccCodeOnly(Guid.NewGuid().ToString()))
        ' UsedOccID only turns true once a member row points at the occupation, so it is checked
        ' before and after that member is saved.
        Assert.False(CMOccupation.UsedOccID(a.OccID))
        Assert.True(New CMMember With {.MemberID = Guid.NewGuid().ToString(), .OccID = a.OccID, .IsNew = True}.Save())
        Assert.True(CMOccupation.UsedOccID(a.OccID))
    End Sub

    <Fact>
    Public Sub BrandLookups()
        Dim before = CMProductBrand.RowCount()
        Dim code = Guid.NewGuid().ToString()
        Dim a = CMProductBrand.NewID(), b = CMProductBrand.NewID()
        ' Execute binds @p0 to @p3 by position from its value list, so the values must follow the
        ' order of the columns.
        _db.Execute("INSERT INTO CMProductBrand (BrandID, BrandCode, BrandName, BrandNameEng) VALUES (@p0, @p1, @p2, @p3)", a, code, "Name " & code, "Eng " & code)
        _db.Execute("INSERT INTO CMProductBrand (BrandID, BrandCode, BrandName, BrandNameEng) VALUES (@p0, @p1, @p2, @p3)", b, "B" & code, "B", "B")
        Assert.Equal(before + 2, CMProductBrand.RowCount())
        Assert.Equal("Eng " & code, CStr(CMProductBrand.GetAllCMProductBrandSearch().Rows.Find(a)("BrandNameEng")))
        Assert.Equal("Name " & code, CMProductBrand.GetBrandNameByBrandID(a))
        Assert.True(CMProductBrand.ExisteByBrandCode(b, code))
        Assert.False(CMProductBrand.ExisteByBrandCode(a, code))
        Assert.True(CMProductBrand.ExisteByBrandName(b, "Name " & code))
        Assert.False(CMProductBrand.ExisteByBrandName(a, "Name " & code))
        Assert.True(CMProductBrand.ExisteByBrandNameEng(b, "Eng " & code))
        Assert.False(CMProductBrand.ExisteByBrandNameEng(a, "Eng " & code))
        Assert.Equal(a, CMProductBrand.ExisteByBrandCodeOnly(code))
        Assert.Equal("", CMProductBrand.ExisteByBrandCodeOnly(Guid.NewGuid().ToString()))
        Assert.False(CMProductBrand.UsedBrandID(a))
        ' A product that refers to the brand is what makes UsedBrandID true.
        Assert.True(New CMProduct With {.ProductID = Guid.NewGuid().ToString(), .BrandID = a, .IsNew = True}.Save())
        Assert.True(CMProductBrand.UsedBrandID(a))
    End Sub

    <Fact>
    Public Sub SizeLookups()
        Dim before = CMProductSize.RowCount()
        Dim code = Guid.NewGuid().ToString()
        Dim a = CMProductSize.NewID(), b = CMProductSize.NewID()
        ' Same pattern as the brands: a holds the searched code and names, and b is the other row.
        _db.Execute("INSERT INTO CMProductSize (SizeID, SizeCode, SizeName, SizeNameEng) VALUES (@p0, @p1, @p2, @p3)", a, code, "Name " & code, "Eng " & code)
        _db.Execute("INSERT INTO CMProductSize (SizeID, SizeCode, SizeName, SizeNameEng) VALUES (@p0, @p1, @p2, @p3)", b, "B" & code, "B", "B")
        Assert.Equal(before + 2, CMProductSize.RowCount())
        Assert.Equal("Eng " & code, CStr(CMProductSize.GetAllCMProductSizeSearch().Rows.Find(a)("SizeNameEng")))
        Assert.Equal("Name " & code, CMProductSize.GetSizeNameBySizeID(a))
        Assert.True(CMProductSize.ExisteBySizeCode(b, code))
        Assert.False(CMProductSize.ExisteBySizeCode(a, code))
        Assert.True(CMProductSize.ExisteBySizeName(b, "Name " & code))
        Assert.False(CMProductSize.ExisteBySizeName(a, "Name " & code))
        Assert.True(CMProductSize.ExisteBySizeNameEng(b, "Eng " & code))
        Assert.False(CMProductSize.ExisteBySizeNameEng(a, "Eng " & code))
        Assert.Equal(a, CMProductSize.ExisteBySizeCodeOnly(code))
        Assert.Equal("", CMProductSize.ExisteBySizeCodeOnly(Guid.NewGuid().ToString()))
        Assert.False(CMProductSize.UsedSizeID(a))
        ' A product that refers to the size is what makes UsedSizeID true.
        Assert.True(New CMProduct With {.ProductID = Guid.NewGuid().ToString(), .SizeID = a, .IsNew = True}.Save())
        Assert.True(CMProductSize.UsedSizeID(a))
    End Sub

    <Fact>
    Public Sub OptionRowCount()
        Dim before = CMOption.RowCount()
        ' Only the key column is filled; the count rising by exactly one shows that RowCount sees
        ' the new row.
        _db.Execute("INSERT INTO CMOption (OptionID) VALUES (@p0)", CMOption.NewID())
        Assert.Equal(before + 1, CMOption.RowCount())
    End Sub

End Class
