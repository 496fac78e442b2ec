' The in-memory jobs: each typed DataSet is filled through its typed Add...Row methods,
' read back through its typed properties, copied, and written to and read from XML.
Public Class DataSetTests

    ' Writes ds as XML with its schema and reads it into a new instance of the same type.
    Private Shared Function RoundTrip(Of T As {DataSet, New})(ds As T) As T
        ' WriteSchema puts the XSD in the text ahead of the rows, and ReadXml reads both into a
        ' fresh instance made through the New constraint, so each test compares values that have
        ' been through XML text rather than the original object.
        Dim sw As New StringWriter()
        ds.WriteXml(sw, XmlWriteMode.WriteSchema)
        Dim result As New T()
        result.ReadXml(New StringReader(sw.ToString()))
        Return result
    End Function

    <Fact>
    Public Sub ApplicationHomeSaleSurvivesXml()
        Dim ds As New tdsApplication()
        Dim day As New Date(2024, 3, 15)
        ' Arguments go in the table's column order, and the money figures agree with each other:
        ' 100 less a 5 discount is 95, 7% VAT on 95 is 6.65, and 95 + 6.65 gives 101.65 for both
        ' total columns.
        Dim h = ds.HomeSaleHeader.AddHomeSaleHeaderRow("D1", "HS", "HS-0001", day,
            "P1", "POS1", "Front till", "N1", "M1", "MEM1", "Somchai", "M", "T1", "TC1", "Retail",
            "O1", "OC1", "Farmer", "S1", "SC1", "Seller", "IN", 100D, "5%", 5D, 95D, 7D, 6.65D,
            101.65D, 0D, 101.65D, 0D, 0D, 0D, 12, 0.35D, "note")
        ds.HomeSaleDetail.AddHomeSaleDetailRow("HS", "HS-0001", day, "PR1", "PC1", "Rice",
            "Rice Eng", "Rice POS", "885000", New Byte() {1, 2, 3}, "C1", "CC1", "Food", "G1", "GC1",
            "Grain", "B1", "BC1", "Brand", "K1", "KC1", "Bag", "Z1", "ZC1", "5 kg", 2D, 50D, 5D,
            "10%", 95D)
        ' SetRemarkNull stores DBNull, and reading h.Remark would then throw, so the null is
        ' checked through IsRemarkNull here and again after the round trip.
        h.SetRemarkNull()
        Assert.True(h.IsRemarkNull())
        Assert.Equal("Somchai", h.MemberName)
        Assert.Equal(12, h.Points)
        ' DataSet.Copy returns the base type, so the cast is needed to reach the typed
        ' HomeSaleDetail table of the copy.
        Assert.Equal("Food", CType(ds.Copy(), tdsApplication).HomeSaleDetail(0).CategoryName)

        Dim back = RoundTrip(ds)
        ' FindByDocID only exists because DocID is the table's primary key, so this lookup also
        ' checks that the key came back from the XML schema.
        Dim h2 = back.HomeSaleHeader.FindByDocID("D1")
        Assert.Equal("HS-0001", h2.DocCode)
        Assert.Equal(day, h2.DocDate)
        Assert.Equal("Farmer", h2.MemberOccName)
        Assert.Equal(6.65D, h2.VatAmt)
        Assert.Equal(101.65D, h2.GrandTotal)
        Assert.Equal(12, h2.Points)
        Assert.True(h2.IsRemarkNull())
        Dim d2 = back.HomeSaleDetail(0)
        Assert.Equal("Rice POS", d2.ProductNamePOS)
        ' Assert.Equal compares the byte arrays element by element, so the image must come back
        ' with the same bytes in the same order.
        Assert.Equal(New Byte() {1, 2, 3}, d2.ProductImage)
        Assert.Equal("5 kg", d2.SizeName)
        Assert.Equal(50D, d2.AmtPrice)
        Assert.Equal("10%", d2.DiscFormula)
        Assert.Equal(95D, d2.AmtTotal)
    End Sub

    <Fact>
    Public Sub VATSystemSurvivesXml()
        Dim ds As New tdsVATSystem()
        ' The date is a leap day, which checks that 29 February reads back unchanged.
        Dim day As New Date(2024, 2, 29)
        ' No GrandTotal is passed here, yet the row reports 214 = 200 + 14, so the table works
        ' that column out from VatBase and VatAmt.
        Dim r = ds.VATSystem.AddVATSystemRow("T1", 2024, 2, "S", "INV-7", day, "N", 0, 200D, 7D,
            14D, "N", "first", "C1", "CUST1", "Company", "Acme", "Acme Eng", "AC", "1 Road",
            "District", "City", "10110", "02-1", "02-2", "acme.example", "a@acme.example",
            "0105", "3100", "HQ", "00000", "good")
        r.SetCustFaxNull()
        Assert.True(r.IsCustFaxNull())
        Assert.Equal(214D, r.GrandTotal)
        Assert.Equal("Acme", CType(ds.Copy(), tdsVATSystem).VATSystem(0).CustName)

        Dim r2 = RoundTrip(ds).VATSystem(0)
        Assert.Equal("T1", r2.TaxID)
        ' TaxYear and TaxMonth are Short, so the expected values are cast with CShort to compare
        ' like types.
        Assert.Equal(CShort(2024), r2.TaxYear)
        Assert.Equal(CShort(2), r2.TaxMonth)
        Assert.Equal(day, r2.TaxDate)
        Assert.Equal(200D, r2.VatBase)
        Assert.Equal(14D, r2.VatAmt)
        Assert.Equal(214D, r2.GrandTotal)
        Assert.Equal("Acme", r2.CustName)
        Assert.Equal("HQ", r2.CustEstablishment)
        Assert.Equal("good", r2.CustRemark)
        Assert.True(r2.IsCustFaxNull())
    End Sub

    <Fact>
    Public Sub CMProductMultiUnitSurvivesXml()
        Dim ds As New tdsCMProductMultiUnit()
        ds.CMProductMultiUnit.AddCMProductMultiUnitRow("MU1", "P1", "BOX", 12D, "885001", "Y", "N", "Y", 1)
        Dim r = ds.CMProductMultiUnit.AddCMProductMultiUnitRow("MU2", "P1", "PCS", 1D, "885002", "N", "Y", "N", 2)
        ' Only MU2's barcode is nulled, so after the round trip MU1 must still have its barcode
        ' while MU2 reports null.
        r.SetBarCodeNull()
        Assert.True(r.IsBarCodeNull())
        Assert.Equal("PCS", r.UnitID)
        Assert.Equal(2, CType(ds.Copy(), tdsCMProductMultiUnit).CMProductMultiUnit.Count)

        Dim back = RoundTrip(ds).CMProductMultiUnit
        ' FindByMUID works on the key column, so each unit is found by ID instead of depending on
        ' row order.
        Dim a = back.FindByMUID("MU1")
        Assert.Equal("BOX", a.UnitID)
        Assert.Equal(12D, a.UnitRate)
        Assert.Equal("885001", a.BarCode)
        Assert.Equal("Y", a.ForBuy)
        Assert.Equal("N", a.ForSale)
        Assert.Equal(1, a.ListNo)
        Dim b = back.FindByMUID("MU2")
        Assert.True(b.IsBarCodeNull())
        Assert.Equal("Y", b.ForSale)
        Assert.Equal("N", b.ForStock)
        Assert.Equal(2, b.ListNo)
    End Sub

End Class
