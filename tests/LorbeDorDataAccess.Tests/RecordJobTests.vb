''' <summary>
''' The record jobs of jobs.md, one per entity, driven through each class as a caller would:
''' save new (IsNew = True), load, update, exists, list all, remove. Then the three bulk removals
''' and the NULL rule. Every test uses fresh IDs, so it does not depend on the others' rows.
''' </summary>
<Collection("Database")>
Public Class RecordJobTests

    ''' <summary>
    ''' Used only for its ConnectionString, which restores the library setting after the failure
    ''' test.
    ''' </summary>
    Private ReadOnly _db As StandInFixture

    Sub New(db As StandInFixture)
        _db = db
    End Sub

    <Fact>
    Public Sub MemberRecordJob()
        ' Member, product and special-group IDs are GUID strings made here, while the other
        ' classes get their keys from NewID.
        Dim id As String = Guid.NewGuid().ToString()
        ' BirthDay holds only a date, while ReNewDate also has a time of day, so the load shows
        ' that the time part is kept where it was given.
        Dim member As New CMMember With {.MemberID = id, .MemberCode = "M-REC", .MemberName = "Somchai", .MemberImage = New Byte() {9, 8, 7, 6},
            .BirthDay = New Date(1980, 2, 3), .IssueDate = New Date(2024, 1, 10), .ExpireDate = New Date(2026, 1, 9), .ReNewDate = New Date(2025, 1, 10, 13, 14, 15), .IsNew = True}
        Assert.True(member.Save())
        ' Saving the same object again updates the row it has just inserted.
        Assert.True(member.Save())

        Dim loaded As New CMMember()
        ' Load fills every property from the row with this key, including the image bytes and all
        ' four dates.
        loaded.Load(id)
        Assert.Equal("Somchai", loaded.MemberName)
        Assert.Equal(New Byte() {9, 8, 7, 6}, loaded.MemberImage)
        Assert.Equal(New Date(1980, 2, 3), loaded.BirthDay)
        Assert.Equal(New Date(2024, 1, 10), loaded.IssueDate)
        Assert.Equal(New Date(2026, 1, 9), loaded.ExpireDate)
        Assert.Equal(New Date(2025, 1, 10, 13, 14, 15), loaded.ReNewDate)

        loaded.MemberName = "Somsak"
        ' Save on the loaded object updates the existing row, which the fresh load below confirms.
        Assert.True(loaded.Save())
        Dim again As New CMMember()
        again.Load(id)
        Assert.Equal("Somsak", again.MemberName)

        Assert.True(CMMember.Existe(id))
        ' GetAllCMMember returns a table keyed by MemberID, so Rows.Find reaches the new row
        ' directly.
        Assert.Equal("M-REC", CStr(CMMember.GetAllCMMember().Rows.Find(id)("MemberCode")))
        CMMember.Remove(id)
        Assert.False(CMMember.Existe(id))
    End Sub

    <Fact>
    Public Sub OccupationRecordJob()
        Dim occ As New CMOccupation With {.OccID = CMOccupation.NewID(), .OccCode = "O-REC", .OccName = "Teacher", .OccNameEng = "Teacher Eng",
            .CreateDate = New Date(2024, 3, 4, 5, 6, 7), .IsNew = True}
        Assert.True(occ.Save())
        ' As with the member above, a second Save on the object it has just inserted must also
        ' succeed.
        Assert.True(occ.Save())

        Dim loaded As New CMOccupation()
        loaded.Load(occ.OccID)
        Assert.Equal("Teacher", loaded.OccName)
        Assert.Equal("Teacher Eng", loaded.OccNameEng)
        Assert.Equal(New Date(2024, 3, 4, 5, 6, 7), loaded.CreateDate)

        loaded.OccName = "Nurse"
        Assert.True(loaded.Save())
        Dim again As New CMOccupation()
        again.Load(occ.OccID)
        Assert.Equal("Nurse", again.OccName)

        Assert.True(CMOccupation.Existe(occ.OccID))
        Assert.Equal("O-REC", CStr(CMOccupation.GetAllCMOccupation().Rows.Find(occ.OccID)("OccCode")))
        CMOccupation.Remove(occ.OccID)
        Assert.False(CMOccupation.Existe(occ.OccID))
    End Sub

    <Fact>
    Public Sub MemberAndOccupationFailuresReachTheCaller()
        ' Unlike the product-kind calls, which return neutral values when the server cannot be
        ' reached, these member and occupation calls let the SqlException reach the caller.
        DatabaseUtilities.ConnectionString = "Server=127.0.0.1,1;Database=LorbeDor;User ID=sa;Password=x;Encrypt=False;Connect Timeout=2"
        Try
            ' VB needs Call to start a statement with a New expression, and the Sub lambda gives
            ' Assert.Throws an action with no result.
            Assert.Throws(Of Microsoft.Data.SqlClient.SqlException)(Sub() Call New CMMember().Load("x"))
            Assert.Throws(Of Microsoft.Data.SqlClient.SqlException)(Sub() CMMember.Remove("x"))
            ' UsedOccID returns a value, so a Function lambda is used here.
            Assert.Throws(Of Microsoft.Data.SqlClient.SqlException)(Function() CMOccupation.UsedOccID("x"))
        Finally
            DatabaseUtilities.ConnectionString = _db.ConnectionString
        End Try
    End Sub

    <Fact>
    Public Sub ProductRecordJob()
        Dim id As String = Guid.NewGuid().ToString()
        ' A cost with four decimal places checks that this precision survives, and IsSell is left
        ' unset so the load shows what it defaults to.
        Dim product As New CMProduct With {.ProductID = id, .ProductCode = "P-REC", .ProductName = "Rice", .ProductImage = New Byte() {4, 5, 6},
            .StdCost = 12.3456D, .PriceSale = 99.5D, .PriceLevel9 = 7.25D, .IsBOM = "Y", .CreateDate = New Date(2024, 6, 7, 8, 9, 10), .IsNew = True}
        Assert.True(product.Save())

        Dim loaded As New CMProduct()
        loaded.Load(id)
        Assert.Equal("Rice", loaded.ProductName)
        Assert.Equal(New Byte() {4, 5, 6}, loaded.ProductImage)
        Assert.Equal(12.3456D, loaded.StdCost)
        Assert.Equal(99.5D, loaded.PriceSale)
        Assert.Equal(7.25D, loaded.PriceLevel9)
        Assert.Equal("Y", loaded.IsBOM)
        ' IsSell was never set, yet it comes back as "N".
        Assert.Equal("N", loaded.IsSell)
        Assert.Equal(New Date(2024, 6, 7, 8, 9, 10), loaded.CreateDate)

        loaded.PriceSale = 105D
        Assert.True(loaded.Save())
        Dim again As New CMProduct()
        again.Load(id)
        Assert.Equal(105D, again.PriceSale)

        Assert.True(CMProduct.Existe(id))
        Assert.Equal("P-REC", CStr(CMProduct.GetAllCMProduct().Rows.Find(id)("ProductCode")))
        CMProduct.Remove(id)
        Assert.False(CMProduct.Existe(id))
    End Sub

    <Fact>
    Public Sub ProductBOMRecordJob()
        ' The product and material IDs are plain strings with no matching product row, and the
        ' save still succeeds.
        Dim bom As New CMProductBOM With {.DTID = CMProductBOM.NewID(), .ProductID = "P-BOM", .MaterialID = "MAT-1", .UnitID = "KG",
            .AmtQty = 2.5D, .ListNo = 3, .IsNew = True}
        Assert.True(bom.Save())

        Dim loaded As New CMProductBOM()
        loaded.Load(bom.DTID)
        Assert.Equal("MAT-1", loaded.MaterialID)
        Assert.Equal(2.5D, loaded.AmtQty)
        Assert.Equal(3, loaded.ListNo)

        ' Moving from 2.5 to 4.75 checks that a fractional quantity is updated exactly.
        loaded.AmtQty = 4.75D
        Assert.True(loaded.Save())
        Dim again As New CMProductBOM()
        again.Load(bom.DTID)
        Assert.Equal(4.75D, again.AmtQty)

        Assert.True(CMProductBOM.Existe(bom.DTID))
        Assert.Equal("P-BOM", CStr(CMProductBOM.GetAllCMProductBOM().Rows.Find(bom.DTID)("ProductID")))
        CMProductBOM.Remove(bom.DTID)
        Assert.False(CMProductBOM.Existe(bom.DTID))
    End Sub

    <Fact>
    Public Sub ProductMultiUnitRecordJob()
        ' ForBuy and ForSale get different values, so if the two columns were swapped the load
        ' would show it.
        Dim unit As New CMProductMultiUnit With {.MUID = CMProductMultiUnit.NewID(), .ProductID = "P-MU", .UnitID = "BOX", .UnitRate = 12D,
            .BarCode = "885000111", .ForBuy = "Y", .ForSale = "N", .ListNo = 2, .IsNew = True}
        Assert.True(unit.Save())

        Dim loaded As New CMProductMultiUnit()
        loaded.Load(unit.MUID)
        Assert.Equal("885000111", loaded.BarCode)
        Assert.Equal("Y", loaded.ForBuy)
        Assert.Equal(12D, loaded.UnitRate)
        Assert.Equal(2, loaded.ListNo)

        loaded.UnitRate = 24.5D
        Assert.True(loaded.Save())
        Dim again As New CMProductMultiUnit()
        again.Load(unit.MUID)
        Assert.Equal(24.5D, again.UnitRate)

        Assert.True(CMProductMultiUnit.Existe(unit.MUID))
        Assert.Equal("BOX", CStr(CMProductMultiUnit.GetAllCMProductMultiUnit().Rows.Find(unit.MUID)("UnitID")))
        CMProductMultiUnit.Remove(unit.MUID)
        Assert.False(CMProductMultiUnit.Existe(unit.MUID))
    End Sub

    <Fact>
    Public Sub SpecialGroupRecordJob()
        Dim id As String = Guid.NewGuid().ToString()
        ' A remark and a timestamp with minutes are set, so the load shows both survive.
        Dim group As New CMSpecialGroup With {.GroupID = id, .GroupCode = "G-REC", .GroupName = "Gift set", .Remark = "seasonal",
            .CreateDate = New Date(2024, 12, 1, 9, 30, 0), .IsNew = True}
        Assert.True(group.Save())

        Dim loaded As New CMSpecialGroup()
        loaded.Load(id)
        Assert.Equal("Gift set", loaded.GroupName)
        Assert.Equal("seasonal", loaded.Remark)
        Assert.Equal(New Date(2024, 12, 1, 9, 30, 0), loaded.CreateDate)

        loaded.GroupName = "Hamper"
        Assert.True(loaded.Save())
        Dim again As New CMSpecialGroup()
        again.Load(id)
        Assert.Equal("Hamper", again.GroupName)

        Assert.True(CMSpecialGroup.Existe(id))
        Assert.Equal("G-REC", CStr(CMSpecialGroup.GetAllCMSpecialGroup().Rows.Find(id)("GroupCode")))
        CMSpecialGroup.Remove(id)
        Assert.False(CMSpecialGroup.Existe(id))
    End Sub

    <Fact>
    Public Sub SpecialGroupDTRecordJob()
        ' The amount and quantity are both fractional, so the load checks two decimal columns at
        ' once.
        Dim line As New CMSpecialGroupDT With {.DTID = CMSpecialGroupDT.NewID(), .GroupID = "G-DT", .Description = "Bottle", .Amount = 150.75D,
            .MaterialID = "MAT-2", .AmtQty = 1.5D, .ListNo = 1, .IsNew = True}
        Assert.True(line.Save())

        Dim loaded As New CMSpecialGroupDT()
        loaded.Load(line.DTID)
        Assert.Equal("Bottle", loaded.Description)
        Assert.Equal(150.75D, loaded.Amount)
        Assert.Equal(1.5D, loaded.AmtQty)
        Assert.Equal(1, loaded.ListNo)

        loaded.Description = "Jar"
        Assert.True(loaded.Save())
        Dim again As New CMSpecialGroupDT()
        again.Load(line.DTID)
        Assert.Equal("Jar", again.Description)

        Assert.True(CMSpecialGroupDT.Existe(line.DTID))
        Assert.Equal("G-DT", CStr(CMSpecialGroupDT.GetAllCMSpecialGroupDT().Rows.Find(line.DTID)("GroupID")))
        CMSpecialGroupDT.Remove(line.DTID)
        Assert.False(CMSpecialGroupDT.Existe(line.DTID))
    End Sub

    <Fact>
    Public Sub BulkRemovalsTakeOnlyTheGivenProductOrGroup()
        ' Rows under gone should be deleted and rows under kept must stay, so a removal that
        ' ignored its argument would fail the kept asserts.
        Dim gone As String = Guid.NewGuid().ToString(), kept As String = Guid.NewGuid().ToString()
        Dim bomGone As New CMProductBOM With {.DTID = CMProductBOM.NewID(), .ProductID = gone, .MaterialID = "M1", .IsNew = True}
        Dim bomKept As New CMProductBOM With {.DTID = CMProductBOM.NewID(), .ProductID = kept, .MaterialID = "M1", .IsNew = True}
        Dim unitGone As New CMProductMultiUnit With {.MUID = CMProductMultiUnit.NewID(), .ProductID = gone, .UnitID = "BOX", .IsNew = True}
        Dim unitKept As New CMProductMultiUnit With {.MUID = CMProductMultiUnit.NewID(), .ProductID = kept, .UnitID = "BOX", .IsNew = True}
        Dim lineGone As New CMSpecialGroupDT With {.DTID = CMSpecialGroupDT.NewID(), .GroupID = gone, .Description = "x", .IsNew = True}
        Dim lineKept As New CMSpecialGroupDT With {.DTID = CMSpecialGroupDT.NewID(), .GroupID = kept, .Description = "x", .IsNew = True}
        ' AndAlso stops at the first save that returns False, so a failure here means the saves
        ' after it were never tried.
        Assert.True(bomGone.Save() AndAlso bomKept.Save() AndAlso unitGone.Save() AndAlso unitKept.Save() AndAlso lineGone.Save() AndAlso lineKept.Save())

        ' The same GUID is the product ID for the BOM and unit rows and the group ID for the
        ' special-group lines.
        CMProductBOM.RemoveByProductID(gone)
        CMProductMultiUnit.RemoveByProductID(gone)
        CMSpecialGroupDT.RemoveByGroupID(gone)

        ' Each class is checked for both its gone row and its kept row, so a removal that went too
        ' far or did nothing shows up.
        Assert.False(CMProductBOM.Existe(bomGone.DTID))
        Assert.True(CMProductBOM.Existe(bomKept.DTID))
        Assert.False(CMProductMultiUnit.Existe(unitGone.MUID))
        Assert.True(CMProductMultiUnit.Existe(unitKept.MUID))
        Assert.False(CMSpecialGroupDT.Existe(lineGone.DTID))
        Assert.True(CMSpecialGroupDT.Existe(lineKept.DTID))
    End Sub

    <Fact>
    Public Sub ProductBlankValuesGoOutAsNullAndComeBackAsDefaults()
        Dim id As String = Guid.NewGuid().ToString()
        ' A name of only spaces, a zero cost, 1 January 1900 and an empty byte array are each
        ' treated as blank on save.
        Dim product As New CMProduct With {.ProductID = id, .ProductCode = "P-NULL", .ProductName = "   ", .StdCost = 0D,
            .CreateDate = New Date(1900, 1, 1), .ProductImage = New Byte() {}, .IsNew = True}
        Assert.True(product.Save())

        Dim row As DataRow = CMProduct.GetAllCMProduct().Rows.Find(id)
        ' The raw row is read instead of a loaded object, which shows these blanks were written as
        ' database NULL.
        Assert.True(row.IsNull("ProductName") AndAlso row.IsNull("StdCost") AndAlso row.IsNull("CreateDate") AndAlso row.IsNull("ProductImage"))

        ' The object starts with non-default values, so the load has to overwrite each one rather
        ' than skip the NULL columns.
        Dim loaded As New CMProduct With {.ProductName = "old", .StdCost = 5D, .CreateDate = Date.Today, .ProductImage = New Byte() {1}}
        loaded.Load(id)
        ' Coming back, each NULL becomes its blank default: an empty string, zero, 1 January 1900
        ' and an empty array.
        Assert.Equal("", loaded.ProductName)
        Assert.Equal(0D, loaded.StdCost)
        Assert.Equal(New Date(1900, 1, 1), loaded.CreateDate)
        Assert.Equal(New Byte() {}, loaded.ProductImage)
        ' Removes the row so this product does not stay in the shared database.
        CMProduct.Remove(id)
    End Sub

End Class
