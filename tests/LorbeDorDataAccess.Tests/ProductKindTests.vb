<Collection("Database")>
Public Class ProductKindTests

    Private ReadOnly _db As StandInFixture

    Sub New(db As StandInFixture)
        _db = db
    End Sub

    <Fact>
    Public Sub KindRecordJob()
        Dim kind As New CMProductKind With {.KindID = CMProductKind.NewID(), .KindCode = "K-REC", .KindName = "Bags",
            .KindNameEng = "Bags Eng", .KindImage = New Byte() {1, 2, 3}, .ListNo = 4, .CreateDate = New Date(2024, 5, 6, 7, 8, 9), .IsNew = True}
        Assert.True(kind.Save())

        Dim loaded As New CMProductKind()
        loaded.Load(kind.KindID)
        Assert.Equal("Bags", loaded.KindName)
        Assert.Equal(New Byte() {1, 2, 3}, loaded.KindImage)
        Assert.Equal(4, loaded.ListNo)
        Assert.Equal(New Date(2024, 5, 6, 7, 8, 9), loaded.CreateDate)

        loaded.KindName = "Sacks"
        Assert.True(loaded.Save())
        Dim again As New CMProductKind()
        again.Load(kind.KindID)
        Assert.Equal("Sacks", again.KindName)

        Assert.True(CMProductKind.Existe(kind.KindID))
        Assert.Equal("K-REC", CStr(CMProductKind.GetAllCMProductKind().Rows.Find(kind.KindID)("KindCode")))
        CMProductKind.Remove(kind.KindID)
        Assert.False(CMProductKind.Existe(kind.KindID))
    End Sub

End Class
