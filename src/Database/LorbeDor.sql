-- LorbeDor.DataAccess schema: the tables and stored procedures the library calls.
-- Plain T-SQL for SQL Server, kept to the subset the SQLite-backed stand-in parses:
-- one object per batch, batches separated by GO, tables first, then procedures.
-- Column names and types follow the *Base.vb classes (Load, Insert, Update).
-- Strings are stored as NULL when blank; Load maps NULL back to empty/zero/1900-01-01.

CREATE TABLE CMMember (
    MemberID nvarchar(50) NOT NULL PRIMARY KEY,
    MemberCode nvarchar(50),
    MemberName nvarchar(200),
    MemberNameEng nvarchar(200),
    MemberShortName nvarchar(100),
    MemberAddr1 nvarchar(200),
    MemberAddr2 nvarchar(200),
    MemberAddr3 nvarchar(200),
    MemberAddr4 nvarchar(200),
    MemberTel nvarchar(50),
    MemberEmail nvarchar(100),
    MemberCardID nvarchar(50),
    MemberSex nvarchar(10),
    MemberImage image,
    OccID nvarchar(50),
    TypeID nvarchar(50),
    CardCode nvarchar(50),
    BirthDay datetime,
    IssueDate datetime,
    ExpireDate datetime,
    ReNewDate datetime,
    IsActive nvarchar(10),
    Remark nvarchar(500),
    CreateBy nvarchar(50),
    CreateDate datetime,
    ModifyBy nvarchar(50),
    ModifyDate datetime
)
GO

CREATE TABLE CMOccupation (
    OccID nvarchar(50) NOT NULL PRIMARY KEY,
    OccCode nvarchar(50),
    OccName nvarchar(200),
    OccNameEng nvarchar(200),
    Remark nvarchar(500),
    CreateBy nvarchar(50),
    CreateDate datetime,
    ModifyBy nvarchar(50),
    ModifyDate datetime
)
GO

CREATE TABLE CMProduct (
    ProductID nvarchar(50) NOT NULL PRIMARY KEY,
    ProductCode nvarchar(50),
    ProductName nvarchar(200),
    ProductNameEng nvarchar(200),
    ProductNamePOS nvarchar(200),
    ProductBarCode nvarchar(50),
    ProductImage image,
    CategoryID nvarchar(50),
    GroupID nvarchar(50),
    BrandID nvarchar(50),
    KindID nvarchar(50),
    SizeID nvarchar(50),
    UnitID nvarchar(50),
    SpecialGroupID nvarchar(50),
    StdCost decimal(18,4),
    PriceSale decimal(18,4),
    PriceLevel1 decimal(18,4),
    PriceLevel2 decimal(18,4),
    PriceLevel3 decimal(18,4),
    PriceLevel4 decimal(18,4),
    PriceLevel5 decimal(18,4),
    PriceLevel6 decimal(18,4),
    PriceLevel7 decimal(18,4),
    PriceLevel8 decimal(18,4),
    PriceLevel9 decimal(18,4),
    MinQty decimal(18,4),
    MaxQty decimal(18,4),
    MinOrder decimal(18,4),
    IsShowScreen nvarchar(10),
    IsCalStock nvarchar(10),
    IsCalVat nvarchar(10),
    IsSell nvarchar(10),
    IsCollectPoints nvarchar(10),
    IsInputPrice nvarchar(10),
    IsAllowDiscount nvarchar(10),
    IsBOM nvarchar(10),
    Remark nvarchar(500),
    CreateBy nvarchar(50),
    CreateDate datetime,
    ModifyBy nvarchar(50),
    ModifyDate datetime
)
GO

CREATE TABLE CMProductKind (
    KindID nvarchar(50) NOT NULL PRIMARY KEY,
    KindCode nvarchar(50),
    KindName nvarchar(200),
    KindNameEng nvarchar(200),
    KindImage image,
    IsShowScreen nvarchar(10),
    ListNo int,
    Remark nvarchar(500),
    CreateBy nvarchar(50),
    CreateDate datetime,
    ModifyBy nvarchar(50),
    ModifyDate datetime
)
GO

CREATE TABLE CMProductBOM (
    DTID nvarchar(50) NOT NULL PRIMARY KEY,
    ProductID nvarchar(50),
    MaterialID nvarchar(50),
    UnitID nvarchar(50),
    AmtQty decimal(18,4),
    ListNo int
)
GO

CREATE TABLE CMProductMultiUnit (
    MUID nvarchar(50) NOT NULL PRIMARY KEY,
    ProductID nvarchar(50),
    UnitID nvarchar(50),
    UnitRate decimal(18,4),
    BarCode nvarchar(50),
    ForBuy nvarchar(10),
    ForSale nvarchar(10),
    ForStock nvarchar(10),
    ListNo int
)
GO

CREATE TABLE CMSpecialGroup (
    GroupID nvarchar(50) NOT NULL PRIMARY KEY,
    GroupCode nvarchar(50),
    GroupName nvarchar(200),
    GroupNameEng nvarchar(200),
    Remark nvarchar(500),
    CreateBy nvarchar(50),
    CreateDate datetime,
    ModifyBy nvarchar(50),
    ModifyDate datetime
)
GO

CREATE TABLE CMSpecialGroupDT (
    DTID nvarchar(50) NOT NULL PRIMARY KEY,
    GroupID nvarchar(50),
    Description nvarchar(500),
    Amount decimal(18,4),
    MaterialID nvarchar(50),
    UnitID nvarchar(50),
    AmtQty decimal(18,4),
    ListNo int
)
GO

CREATE TABLE CMProductBrand (
    BrandID nvarchar(50) NOT NULL PRIMARY KEY,
    BrandCode nvarchar(50),
    BrandName nvarchar(200),
    BrandNameEng nvarchar(200)
)
GO

CREATE TABLE CMProductSize (
    SizeID nvarchar(50) NOT NULL PRIMARY KEY,
    SizeCode nvarchar(50),
    SizeName nvarchar(200),
    SizeNameEng nvarchar(200)
)
GO

CREATE TABLE CMOption (
    OptionID nvarchar(50) NOT NULL PRIMARY KEY
)
GO

-- CMMember: count of rows with this MemberID (Existe).
CREATE PROCEDURE CMExistsCMMember
    @MemberID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMMember WHERE MemberID = @MemberID;
END
GO

CREATE PROCEDURE CMGetAllCMMember
AS
BEGIN
    SET NOCOUNT ON;
    SELECT MemberID, MemberCode, MemberName, MemberNameEng, MemberShortName, MemberAddr1, MemberAddr2, MemberAddr3, MemberAddr4, MemberTel, MemberEmail, MemberCardID, MemberSex, MemberImage, OccID, TypeID, CardCode, BirthDay, IssueDate, ExpireDate, ReNewDate, IsActive, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate FROM CMMember;
END
GO

CREATE PROCEDURE CMGetCMMember
    @MemberID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT MemberID, MemberCode, MemberName, MemberNameEng, MemberShortName, MemberAddr1, MemberAddr2, MemberAddr3, MemberAddr4, MemberTel, MemberEmail, MemberCardID, MemberSex, MemberImage, OccID, TypeID, CardCode, BirthDay, IssueDate, ExpireDate, ReNewDate, IsActive, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate FROM CMMember WHERE MemberID = @MemberID;
END
GO

CREATE PROCEDURE CMAddCMMember
    @MemberID nvarchar(50),
    @MemberCode nvarchar(50),
    @MemberName nvarchar(200),
    @MemberNameEng nvarchar(200),
    @MemberShortName nvarchar(100),
    @MemberAddr1 nvarchar(200),
    @MemberAddr2 nvarchar(200),
    @MemberAddr3 nvarchar(200),
    @MemberAddr4 nvarchar(200),
    @MemberTel nvarchar(50),
    @MemberEmail nvarchar(100),
    @MemberCardID nvarchar(50),
    @MemberSex nvarchar(10),
    @MemberImage image,
    @OccID nvarchar(50),
    @TypeID nvarchar(50),
    @CardCode nvarchar(50),
    @BirthDay datetime,
    @IssueDate datetime,
    @ExpireDate datetime,
    @ReNewDate datetime,
    @IsActive nvarchar(10),
    @Remark nvarchar(500),
    @CreateBy nvarchar(50),
    @CreateDate datetime,
    @ModifyBy nvarchar(50),
    @ModifyDate datetime
AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO CMMember (MemberID, MemberCode, MemberName, MemberNameEng, MemberShortName, MemberAddr1, MemberAddr2, MemberAddr3, MemberAddr4, MemberTel, MemberEmail, MemberCardID, MemberSex, MemberImage, OccID, TypeID, CardCode, BirthDay, IssueDate, ExpireDate, ReNewDate, IsActive, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate) VALUES (@MemberID, @MemberCode, @MemberName, @MemberNameEng, @MemberShortName, @MemberAddr1, @MemberAddr2, @MemberAddr3, @MemberAddr4, @MemberTel, @MemberEmail, @MemberCardID, @MemberSex, @MemberImage, @OccID, @TypeID, @CardCode, @BirthDay, @IssueDate, @ExpireDate, @ReNewDate, @IsActive, @Remark, @CreateBy, @CreateDate, @ModifyBy, @ModifyDate);
END
GO

CREATE PROCEDURE CMUpdateCMMember
    @MemberID nvarchar(50),
    @MemberCode nvarchar(50),
    @MemberName nvarchar(200),
    @MemberNameEng nvarchar(200),
    @MemberShortName nvarchar(100),
    @MemberAddr1 nvarchar(200),
    @MemberAddr2 nvarchar(200),
    @MemberAddr3 nvarchar(200),
    @MemberAddr4 nvarchar(200),
    @MemberTel nvarchar(50),
    @MemberEmail nvarchar(100),
    @MemberCardID nvarchar(50),
    @MemberSex nvarchar(10),
    @MemberImage image,
    @OccID nvarchar(50),
    @TypeID nvarchar(50),
    @CardCode nvarchar(50),
    @BirthDay datetime,
    @IssueDate datetime,
    @ExpireDate datetime,
    @ReNewDate datetime,
    @IsActive nvarchar(10),
    @Remark nvarchar(500),
    @CreateBy nvarchar(50),
    @CreateDate datetime,
    @ModifyBy nvarchar(50),
    @ModifyDate datetime
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE CMMember SET MemberCode = @MemberCode, MemberName = @MemberName, MemberNameEng = @MemberNameEng, MemberShortName = @MemberShortName, MemberAddr1 = @MemberAddr1, MemberAddr2 = @MemberAddr2, MemberAddr3 = @MemberAddr3, MemberAddr4 = @MemberAddr4, MemberTel = @MemberTel, MemberEmail = @MemberEmail, MemberCardID = @MemberCardID, MemberSex = @MemberSex, MemberImage = @MemberImage, OccID = @OccID, TypeID = @TypeID, CardCode = @CardCode, BirthDay = @BirthDay, IssueDate = @IssueDate, ExpireDate = @ExpireDate, ReNewDate = @ReNewDate, IsActive = @IsActive, Remark = @Remark, CreateBy = @CreateBy, CreateDate = @CreateDate, ModifyBy = @ModifyBy, ModifyDate = @ModifyDate WHERE MemberID = @MemberID;
END
GO

CREATE PROCEDURE CMDeleteCMMember
    @MemberID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM CMMember WHERE MemberID = @MemberID;
END
GO

-- CMOccupation: count of rows with this OccID (Existe).
CREATE PROCEDURE CMExistsCMOccupation
    @OccID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMOccupation WHERE OccID = @OccID;
END
GO

CREATE PROCEDURE CMGetAllCMOccupation
AS
BEGIN
    SET NOCOUNT ON;
    SELECT OccID, OccCode, OccName, OccNameEng, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate FROM CMOccupation;
END
GO

CREATE PROCEDURE CMGetCMOccupation
    @OccID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT OccID, OccCode, OccName, OccNameEng, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate FROM CMOccupation WHERE OccID = @OccID;
END
GO

CREATE PROCEDURE CMAddCMOccupation
    @OccID nvarchar(50),
    @OccCode nvarchar(50),
    @OccName nvarchar(200),
    @OccNameEng nvarchar(200),
    @Remark nvarchar(500),
    @CreateBy nvarchar(50),
    @CreateDate datetime,
    @ModifyBy nvarchar(50),
    @ModifyDate datetime
AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO CMOccupation (OccID, OccCode, OccName, OccNameEng, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate) VALUES (@OccID, @OccCode, @OccName, @OccNameEng, @Remark, @CreateBy, @CreateDate, @ModifyBy, @ModifyDate);
END
GO

CREATE PROCEDURE CMUpdateCMOccupation
    @OccID nvarchar(50),
    @OccCode nvarchar(50),
    @OccName nvarchar(200),
    @OccNameEng nvarchar(200),
    @Remark nvarchar(500),
    @CreateBy nvarchar(50),
    @CreateDate datetime,
    @ModifyBy nvarchar(50),
    @ModifyDate datetime
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE CMOccupation SET OccCode = @OccCode, OccName = @OccName, OccNameEng = @OccNameEng, Remark = @Remark, CreateBy = @CreateBy, CreateDate = @CreateDate, ModifyBy = @ModifyBy, ModifyDate = @ModifyDate WHERE OccID = @OccID;
END
GO

CREATE PROCEDURE CMDeleteCMOccupation
    @OccID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM CMOccupation WHERE OccID = @OccID;
END
GO

-- CMProduct: count of rows with this ProductID (Existe).
CREATE PROCEDURE CMExistsCMProduct
    @ProductID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProduct WHERE ProductID = @ProductID;
END
GO

CREATE PROCEDURE CMGetAllCMProduct
AS
BEGIN
    SET NOCOUNT ON;
    SELECT ProductID, ProductCode, ProductName, ProductNameEng, ProductNamePOS, ProductBarCode, ProductImage, CategoryID, GroupID, BrandID, KindID, SizeID, UnitID, SpecialGroupID, StdCost, PriceSale, PriceLevel1, PriceLevel2, PriceLevel3, PriceLevel4, PriceLevel5, PriceLevel6, PriceLevel7, PriceLevel8, PriceLevel9, MinQty, MaxQty, MinOrder, IsShowScreen, IsCalStock, IsCalVat, IsSell, IsCollectPoints, IsInputPrice, IsAllowDiscount, IsBOM, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate FROM CMProduct;
END
GO

CREATE PROCEDURE CMGetCMProduct
    @ProductID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT ProductID, ProductCode, ProductName, ProductNameEng, ProductNamePOS, ProductBarCode, ProductImage, CategoryID, GroupID, BrandID, KindID, SizeID, UnitID, SpecialGroupID, StdCost, PriceSale, PriceLevel1, PriceLevel2, PriceLevel3, PriceLevel4, PriceLevel5, PriceLevel6, PriceLevel7, PriceLevel8, PriceLevel9, MinQty, MaxQty, MinOrder, IsShowScreen, IsCalStock, IsCalVat, IsSell, IsCollectPoints, IsInputPrice, IsAllowDiscount, IsBOM, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate FROM CMProduct WHERE ProductID = @ProductID;
END
GO

CREATE PROCEDURE CMAddCMProduct
    @ProductID nvarchar(50),
    @ProductCode nvarchar(50),
    @ProductName nvarchar(200),
    @ProductNameEng nvarchar(200),
    @ProductNamePOS nvarchar(200),
    @ProductBarCode nvarchar(50),
    @ProductImage image,
    @CategoryID nvarchar(50),
    @GroupID nvarchar(50),
    @BrandID nvarchar(50),
    @KindID nvarchar(50),
    @SizeID nvarchar(50),
    @UnitID nvarchar(50),
    @SpecialGroupID nvarchar(50),
    @StdCost decimal(18,4),
    @PriceSale decimal(18,4),
    @PriceLevel1 decimal(18,4),
    @PriceLevel2 decimal(18,4),
    @PriceLevel3 decimal(18,4),
    @PriceLevel4 decimal(18,4),
    @PriceLevel5 decimal(18,4),
    @PriceLevel6 decimal(18,4),
    @PriceLevel7 decimal(18,4),
    @PriceLevel8 decimal(18,4),
    @PriceLevel9 decimal(18,4),
    @MinQty decimal(18,4),
    @MaxQty decimal(18,4),
    @MinOrder decimal(18,4),
    @IsShowScreen nvarchar(10),
    @IsCalStock nvarchar(10),
    @IsCalVat nvarchar(10),
    @IsSell nvarchar(10),
    @IsCollectPoints nvarchar(10),
    @IsInputPrice nvarchar(10),
    @IsAllowDiscount nvarchar(10),
    @IsBOM nvarchar(10),
    @Remark nvarchar(500),
    @CreateBy nvarchar(50),
    @CreateDate datetime,
    @ModifyBy nvarchar(50),
    @ModifyDate datetime
AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO CMProduct (ProductID, ProductCode, ProductName, ProductNameEng, ProductNamePOS, ProductBarCode, ProductImage, CategoryID, GroupID, BrandID, KindID, SizeID, UnitID, SpecialGroupID, StdCost, PriceSale, PriceLevel1, PriceLevel2, PriceLevel3, PriceLevel4, PriceLevel5, PriceLevel6, PriceLevel7, PriceLevel8, PriceLevel9, MinQty, MaxQty, MinOrder, IsShowScreen, IsCalStock, IsCalVat, IsSell, IsCollectPoints, IsInputPrice, IsAllowDiscount, IsBOM, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate) VALUES (@ProductID, @ProductCode, @ProductName, @ProductNameEng, @ProductNamePOS, @ProductBarCode, @ProductImage, @CategoryID, @GroupID, @BrandID, @KindID, @SizeID, @UnitID, @SpecialGroupID, @StdCost, @PriceSale, @PriceLevel1, @PriceLevel2, @PriceLevel3, @PriceLevel4, @PriceLevel5, @PriceLevel6, @PriceLevel7, @PriceLevel8, @PriceLevel9, @MinQty, @MaxQty, @MinOrder, @IsShowScreen, @IsCalStock, @IsCalVat, @IsSell, @IsCollectPoints, @IsInputPrice, @IsAllowDiscount, @IsBOM, @Remark, @CreateBy, @CreateDate, @ModifyBy, @ModifyDate);
END
GO

CREATE PROCEDURE CMUpdateCMProduct
    @ProductID nvarchar(50),
    @ProductCode nvarchar(50),
    @ProductName nvarchar(200),
    @ProductNameEng nvarchar(200),
    @ProductNamePOS nvarchar(200),
    @ProductBarCode nvarchar(50),
    @ProductImage image,
    @CategoryID nvarchar(50),
    @GroupID nvarchar(50),
    @BrandID nvarchar(50),
    @KindID nvarchar(50),
    @SizeID nvarchar(50),
    @UnitID nvarchar(50),
    @SpecialGroupID nvarchar(50),
    @StdCost decimal(18,4),
    @PriceSale decimal(18,4),
    @PriceLevel1 decimal(18,4),
    @PriceLevel2 decimal(18,4),
    @PriceLevel3 decimal(18,4),
    @PriceLevel4 decimal(18,4),
    @PriceLevel5 decimal(18,4),
    @PriceLevel6 decimal(18,4),
    @PriceLevel7 decimal(18,4),
    @PriceLevel8 decimal(18,4),
    @PriceLevel9 decimal(18,4),
    @MinQty decimal(18,4),
    @MaxQty decimal(18,4),
    @MinOrder decimal(18,4),
    @IsShowScreen nvarchar(10),
    @IsCalStock nvarchar(10),
    @IsCalVat nvarchar(10),
    @IsSell nvarchar(10),
    @IsCollectPoints nvarchar(10),
    @IsInputPrice nvarchar(10),
    @IsAllowDiscount nvarchar(10),
    @IsBOM nvarchar(10),
    @Remark nvarchar(500),
    @CreateBy nvarchar(50),
    @CreateDate datetime,
    @ModifyBy nvarchar(50),
    @ModifyDate datetime
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE CMProduct SET ProductCode = @ProductCode, ProductName = @ProductName, ProductNameEng = @ProductNameEng, ProductNamePOS = @ProductNamePOS, ProductBarCode = @ProductBarCode, ProductImage = @ProductImage, CategoryID = @CategoryID, GroupID = @GroupID, BrandID = @BrandID, KindID = @KindID, SizeID = @SizeID, UnitID = @UnitID, SpecialGroupID = @SpecialGroupID, StdCost = @StdCost, PriceSale = @PriceSale, PriceLevel1 = @PriceLevel1, PriceLevel2 = @PriceLevel2, PriceLevel3 = @PriceLevel3, PriceLevel4 = @PriceLevel4, PriceLevel5 = @PriceLevel5, PriceLevel6 = @PriceLevel6, PriceLevel7 = @PriceLevel7, PriceLevel8 = @PriceLevel8, PriceLevel9 = @PriceLevel9, MinQty = @MinQty, MaxQty = @MaxQty, MinOrder = @MinOrder, IsShowScreen = @IsShowScreen, IsCalStock = @IsCalStock, IsCalVat = @IsCalVat, IsSell = @IsSell, IsCollectPoints = @IsCollectPoints, IsInputPrice = @IsInputPrice, IsAllowDiscount = @IsAllowDiscount, IsBOM = @IsBOM, Remark = @Remark, CreateBy = @CreateBy, CreateDate = @CreateDate, ModifyBy = @ModifyBy, ModifyDate = @ModifyDate WHERE ProductID = @ProductID;
END
GO

CREATE PROCEDURE CMDeleteCMProduct
    @ProductID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM CMProduct WHERE ProductID = @ProductID;
END
GO

-- CMProductKind: count of rows with this KindID (Existe).
CREATE PROCEDURE CMExistsCMProductKind
    @KindID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductKind WHERE KindID = @KindID;
END
GO

CREATE PROCEDURE CMGetAllCMProductKind
AS
BEGIN
    SET NOCOUNT ON;
    SELECT KindID, KindCode, KindName, KindNameEng, KindImage, IsShowScreen, ListNo, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate FROM CMProductKind;
END
GO

CREATE PROCEDURE CMGetCMProductKind
    @KindID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT KindID, KindCode, KindName, KindNameEng, KindImage, IsShowScreen, ListNo, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate FROM CMProductKind WHERE KindID = @KindID;
END
GO

CREATE PROCEDURE CMAddCMProductKind
    @KindID nvarchar(50),
    @KindCode nvarchar(50),
    @KindName nvarchar(200),
    @KindNameEng nvarchar(200),
    @KindImage image,
    @IsShowScreen nvarchar(10),
    @ListNo int,
    @Remark nvarchar(500),
    @CreateBy nvarchar(50),
    @CreateDate datetime,
    @ModifyBy nvarchar(50),
    @ModifyDate datetime
AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO CMProductKind (KindID, KindCode, KindName, KindNameEng, KindImage, IsShowScreen, ListNo, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate) VALUES (@KindID, @KindCode, @KindName, @KindNameEng, @KindImage, @IsShowScreen, @ListNo, @Remark, @CreateBy, @CreateDate, @ModifyBy, @ModifyDate);
END
GO

CREATE PROCEDURE CMUpdateCMProductKind
    @KindID nvarchar(50),
    @KindCode nvarchar(50),
    @KindName nvarchar(200),
    @KindNameEng nvarchar(200),
    @KindImage image,
    @IsShowScreen nvarchar(10),
    @ListNo int,
    @Remark nvarchar(500),
    @CreateBy nvarchar(50),
    @CreateDate datetime,
    @ModifyBy nvarchar(50),
    @ModifyDate datetime
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE CMProductKind SET KindCode = @KindCode, KindName = @KindName, KindNameEng = @KindNameEng, KindImage = @KindImage, IsShowScreen = @IsShowScreen, ListNo = @ListNo, Remark = @Remark, CreateBy = @CreateBy, CreateDate = @CreateDate, ModifyBy = @ModifyBy, ModifyDate = @ModifyDate WHERE KindID = @KindID;
END
GO

CREATE PROCEDURE CMDeleteCMProductKind
    @KindID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM CMProductKind WHERE KindID = @KindID;
END
GO

-- CMProductBOM: count of rows with this DTID (Existe).
CREATE PROCEDURE CMExistsCMProductBOM
    @DTID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductBOM WHERE DTID = @DTID;
END
GO

CREATE PROCEDURE CMGetAllCMProductBOM
AS
BEGIN
    SET NOCOUNT ON;
    SELECT DTID, ProductID, MaterialID, UnitID, AmtQty, ListNo FROM CMProductBOM;
END
GO

CREATE PROCEDURE CMGetCMProductBOM
    @DTID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT DTID, ProductID, MaterialID, UnitID, AmtQty, ListNo FROM CMProductBOM WHERE DTID = @DTID;
END
GO

CREATE PROCEDURE CMAddCMProductBOM
    @DTID nvarchar(50),
    @ProductID nvarchar(50),
    @MaterialID nvarchar(50),
    @UnitID nvarchar(50),
    @AmtQty decimal(18,4),
    @ListNo int
AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO CMProductBOM (DTID, ProductID, MaterialID, UnitID, AmtQty, ListNo) VALUES (@DTID, @ProductID, @MaterialID, @UnitID, @AmtQty, @ListNo);
END
GO

CREATE PROCEDURE CMUpdateCMProductBOM
    @DTID nvarchar(50),
    @ProductID nvarchar(50),
    @MaterialID nvarchar(50),
    @UnitID nvarchar(50),
    @AmtQty decimal(18,4),
    @ListNo int
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE CMProductBOM SET ProductID = @ProductID, MaterialID = @MaterialID, UnitID = @UnitID, AmtQty = @AmtQty, ListNo = @ListNo WHERE DTID = @DTID;
END
GO

CREATE PROCEDURE CMDeleteCMProductBOM
    @DTID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM CMProductBOM WHERE DTID = @DTID;
END
GO

-- CMProductMultiUnit: count of rows with this MUID (Existe).
CREATE PROCEDURE CMExistsCMProductMultiUnit
    @MUID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductMultiUnit WHERE MUID = @MUID;
END
GO

CREATE PROCEDURE CMGetAllCMProductMultiUnit
AS
BEGIN
    SET NOCOUNT ON;
    SELECT MUID, ProductID, UnitID, UnitRate, BarCode, ForBuy, ForSale, ForStock, ListNo FROM CMProductMultiUnit;
END
GO

CREATE PROCEDURE CMGetCMProductMultiUnit
    @MUID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT MUID, ProductID, UnitID, UnitRate, BarCode, ForBuy, ForSale, ForStock, ListNo FROM CMProductMultiUnit WHERE MUID = @MUID;
END
GO

CREATE PROCEDURE CMAddCMProductMultiUnit
    @MUID nvarchar(50),
    @ProductID nvarchar(50),
    @UnitID nvarchar(50),
    @UnitRate decimal(18,4),
    @BarCode nvarchar(50),
    @ForBuy nvarchar(10),
    @ForSale nvarchar(10),
    @ForStock nvarchar(10),
    @ListNo int
AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO CMProductMultiUnit (MUID, ProductID, UnitID, UnitRate, BarCode, ForBuy, ForSale, ForStock, ListNo) VALUES (@MUID, @ProductID, @UnitID, @UnitRate, @BarCode, @ForBuy, @ForSale, @ForStock, @ListNo);
END
GO

CREATE PROCEDURE CMUpdateCMProductMultiUnit
    @MUID nvarchar(50),
    @ProductID nvarchar(50),
    @UnitID nvarchar(50),
    @UnitRate decimal(18,4),
    @BarCode nvarchar(50),
    @ForBuy nvarchar(10),
    @ForSale nvarchar(10),
    @ForStock nvarchar(10),
    @ListNo int
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE CMProductMultiUnit SET ProductID = @ProductID, UnitID = @UnitID, UnitRate = @UnitRate, BarCode = @BarCode, ForBuy = @ForBuy, ForSale = @ForSale, ForStock = @ForStock, ListNo = @ListNo WHERE MUID = @MUID;
END
GO

CREATE PROCEDURE CMDeleteCMProductMultiUnit
    @MUID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM CMProductMultiUnit WHERE MUID = @MUID;
END
GO

-- CMSpecialGroup: count of rows with this GroupID (Existe).
CREATE PROCEDURE CMExistsCMSpecialGroup
    @GroupID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMSpecialGroup WHERE GroupID = @GroupID;
END
GO

CREATE PROCEDURE CMGetAllCMSpecialGroup
AS
BEGIN
    SET NOCOUNT ON;
    SELECT GroupID, GroupCode, GroupName, GroupNameEng, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate FROM CMSpecialGroup;
END
GO

CREATE PROCEDURE CMGetCMSpecialGroup
    @GroupID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT GroupID, GroupCode, GroupName, GroupNameEng, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate FROM CMSpecialGroup WHERE GroupID = @GroupID;
END
GO

CREATE PROCEDURE CMAddCMSpecialGroup
    @GroupID nvarchar(50),
    @GroupCode nvarchar(50),
    @GroupName nvarchar(200),
    @GroupNameEng nvarchar(200),
    @Remark nvarchar(500),
    @CreateBy nvarchar(50),
    @CreateDate datetime,
    @ModifyBy nvarchar(50),
    @ModifyDate datetime
AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO CMSpecialGroup (GroupID, GroupCode, GroupName, GroupNameEng, Remark, CreateBy, CreateDate, ModifyBy, ModifyDate) VALUES (@GroupID, @GroupCode, @GroupName, @GroupNameEng, @Remark, @CreateBy, @CreateDate, @ModifyBy, @ModifyDate);
END
GO

CREATE PROCEDURE CMUpdateCMSpecialGroup
    @GroupID nvarchar(50),
    @GroupCode nvarchar(50),
    @GroupName nvarchar(200),
    @GroupNameEng nvarchar(200),
    @Remark nvarchar(500),
    @CreateBy nvarchar(50),
    @CreateDate datetime,
    @ModifyBy nvarchar(50),
    @ModifyDate datetime
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE CMSpecialGroup SET GroupCode = @GroupCode, GroupName = @GroupName, GroupNameEng = @GroupNameEng, Remark = @Remark, CreateBy = @CreateBy, CreateDate = @CreateDate, ModifyBy = @ModifyBy, ModifyDate = @ModifyDate WHERE GroupID = @GroupID;
END
GO

CREATE PROCEDURE CMDeleteCMSpecialGroup
    @GroupID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM CMSpecialGroup WHERE GroupID = @GroupID;
END
GO

-- CMSpecialGroupDT: count of rows with this DTID (Existe).
CREATE PROCEDURE CMExistsCMSpecialGroupDT
    @DTID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMSpecialGroupDT WHERE DTID = @DTID;
END
GO

CREATE PROCEDURE CMGetAllCMSpecialGroupDT
AS
BEGIN
    SET NOCOUNT ON;
    SELECT DTID, GroupID, Description, Amount, MaterialID, UnitID, AmtQty, ListNo FROM CMSpecialGroupDT;
END
GO

CREATE PROCEDURE CMGetCMSpecialGroupDT
    @DTID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT DTID, GroupID, Description, Amount, MaterialID, UnitID, AmtQty, ListNo FROM CMSpecialGroupDT WHERE DTID = @DTID;
END
GO

CREATE PROCEDURE CMAddCMSpecialGroupDT
    @DTID nvarchar(50),
    @GroupID nvarchar(50),
    @Description nvarchar(500),
    @Amount decimal(18,4),
    @MaterialID nvarchar(50),
    @UnitID nvarchar(50),
    @AmtQty decimal(18,4),
    @ListNo int
AS
BEGIN
    SET NOCOUNT ON;
    INSERT INTO CMSpecialGroupDT (DTID, GroupID, Description, Amount, MaterialID, UnitID, AmtQty, ListNo) VALUES (@DTID, @GroupID, @Description, @Amount, @MaterialID, @UnitID, @AmtQty, @ListNo);
END
GO

CREATE PROCEDURE CMUpdateCMSpecialGroupDT
    @DTID nvarchar(50),
    @GroupID nvarchar(50),
    @Description nvarchar(500),
    @Amount decimal(18,4),
    @MaterialID nvarchar(50),
    @UnitID nvarchar(50),
    @AmtQty decimal(18,4),
    @ListNo int
AS
BEGIN
    SET NOCOUNT ON;
    UPDATE CMSpecialGroupDT SET GroupID = @GroupID, Description = @Description, Amount = @Amount, MaterialID = @MaterialID, UnitID = @UnitID, AmtQty = @AmtQty, ListNo = @ListNo WHERE DTID = @DTID;
END
GO

CREATE PROCEDURE CMDeleteCMSpecialGroupDT
    @DTID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM CMSpecialGroupDT WHERE DTID = @DTID;
END
GO

-- Bulk removal: CMProductBOM.RemoveByProductID.
CREATE PROCEDURE CMDeleteCMProductBOM_ByProductID
    @ProductID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM CMProductBOM WHERE ProductID = @ProductID;
END
GO

-- Bulk removal: CMProductMultiUnit.RemoveByProductID.
CREATE PROCEDURE CMDeleteCMProductMultiUnit_ByProductID
    @ProductID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM CMProductMultiUnit WHERE ProductID = @ProductID;
END
GO

-- Bulk removal: CMSpecialGroupDT.RemoveByGroupID.
CREATE PROCEDURE CMDeleteCMSpecialGroupDT_ByGroupID
    @GroupID nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    DELETE FROM CMSpecialGroupDT WHERE GroupID = @GroupID;
END
GO

-- Lookups for CMOccupation (CMOccupation.vb).
CREATE PROCEDURE CMRowCountCMOccupation
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMOccupation;
END
GO

CREATE PROCEDURE CMGetAllCMOccupationSearch
AS
BEGIN
    SET NOCOUNT ON;
    SELECT OccID, OccCode, OccName, OccNameEng FROM CMOccupation;
END
GO

CREATE PROCEDURE CMGetNameCMOccupation_ByOccID
    @OccID nvarchar(50),
    @OccName nvarchar(200) OUTPUT
AS
BEGIN
    SET NOCOUNT ON;
    SELECT @OccName = OccName FROM CMOccupation WHERE OccID = @OccID;
END
GO

CREATE PROCEDURE CMExistsCMOccupation_ByOccCode
    @OccID nvarchar(50),
    @OccCode nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMOccupation WHERE OccCode = @OccCode AND OccID <> @OccID;
END
GO

CREATE PROCEDURE CMExistsCMOccupation_ByOccCodeOnly
    @OccID varchar(50) OUTPUT,
    @OccCode nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT @OccID = OccID FROM CMOccupation WHERE OccCode = @OccCode;
END
GO

CREATE PROCEDURE CMExistsCMOccupation_ByOccName
    @OccID nvarchar(50),
    @OccName nvarchar(200)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMOccupation WHERE OccName = @OccName AND OccID <> @OccID;
END
GO

CREATE PROCEDURE CMExistsCMOccupation_ByOccNameEng
    @OccID nvarchar(50),
    @OccNameEng nvarchar(200)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMOccupation WHERE OccNameEng = @OccNameEng AND OccID <> @OccID;
END
GO

CREATE PROCEDURE CMUsedCMOccupation
    @OccID nvarchar(50),
    @HaveUsed bigint OUTPUT
AS
BEGIN
    SET NOCOUNT ON;
    SELECT @HaveUsed = COUNT(*) FROM CMMember WHERE OccID = @OccID;
END
GO

-- Lookups for CMProductBrand (CMProductBrand.vb).
CREATE PROCEDURE CMRowCountCMProductBrand
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductBrand;
END
GO

CREATE PROCEDURE CMGetAllCMProductBrandSearch
AS
BEGIN
    SET NOCOUNT ON;
    SELECT BrandID, BrandCode, BrandName, BrandNameEng FROM CMProductBrand;
END
GO

CREATE PROCEDURE CMGetNameCMProductBrand_ByBrandID
    @BrandID nvarchar(50),
    @BrandName nvarchar(200) OUTPUT
AS
BEGIN
    SET NOCOUNT ON;
    SELECT @BrandName = BrandName FROM CMProductBrand WHERE BrandID = @BrandID;
END
GO

CREATE PROCEDURE CMExistsCMProductBrand_ByBrandCode
    @BrandID nvarchar(50),
    @BrandCode nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductBrand WHERE BrandCode = @BrandCode AND BrandID <> @BrandID;
END
GO

CREATE PROCEDURE CMExistsCMProductBrand_ByBrandCodeOnly
    @BrandID varchar(50) OUTPUT,
    @BrandCode nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT @BrandID = BrandID FROM CMProductBrand WHERE BrandCode = @BrandCode;
END
GO

CREATE PROCEDURE CMExistsCMProductBrand_ByBrandName
    @BrandID nvarchar(50),
    @BrandName nvarchar(200)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductBrand WHERE BrandName = @BrandName AND BrandID <> @BrandID;
END
GO

CREATE PROCEDURE CMExistsCMProductBrand_ByBrandNameEng
    @BrandID nvarchar(50),
    @BrandNameEng nvarchar(200)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductBrand WHERE BrandNameEng = @BrandNameEng AND BrandID <> @BrandID;
END
GO

CREATE PROCEDURE CMUsedCMProductBrand
    @BrandID nvarchar(50),
    @HaveUsed bigint OUTPUT
AS
BEGIN
    SET NOCOUNT ON;
    SELECT @HaveUsed = COUNT(*) FROM CMProduct WHERE BrandID = @BrandID;
END
GO

-- Lookups for CMProductKind (CMProductKind.vb).
CREATE PROCEDURE CMRowCountCMProductKind
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductKind;
END
GO

CREATE PROCEDURE CMGetAllCMProductKindSearch
AS
BEGIN
    SET NOCOUNT ON;
    SELECT KindID, KindCode, KindName, KindNameEng FROM CMProductKind;
END
GO

CREATE PROCEDURE CMGetNameCMProductKind_ByKindID
    @KindID nvarchar(50),
    @KindName nvarchar(200) OUTPUT
AS
BEGIN
    SET NOCOUNT ON;
    SELECT @KindName = KindName FROM CMProductKind WHERE KindID = @KindID;
END
GO

CREATE PROCEDURE CMExistsCMProductKind_ByKindCode
    @KindID nvarchar(50),
    @KindCode nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductKind WHERE KindCode = @KindCode AND KindID <> @KindID;
END
GO

CREATE PROCEDURE CMExistsCMProductKind_ByKindCodeOnly
    @KindID varchar(50) OUTPUT,
    @KindCode nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT @KindID = KindID FROM CMProductKind WHERE KindCode = @KindCode;
END
GO

CREATE PROCEDURE CMExistsCMProductKind_ByKindName
    @KindID nvarchar(50),
    @KindName nvarchar(200)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductKind WHERE KindName = @KindName AND KindID <> @KindID;
END
GO

CREATE PROCEDURE CMExistsCMProductKind_ByKindNameEng
    @KindID nvarchar(50),
    @KindNameEng nvarchar(200)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductKind WHERE KindNameEng = @KindNameEng AND KindID <> @KindID;
END
GO

CREATE PROCEDURE CMUsedCMProductKind
    @KindID nvarchar(50),
    @HaveUsed bigint OUTPUT
AS
BEGIN
    SET NOCOUNT ON;
    SELECT @HaveUsed = COUNT(*) FROM CMProduct WHERE KindID = @KindID;
END
GO

-- Lookups for CMProductSize (CMProductSize.vb).
CREATE PROCEDURE CMRowCountCMProductSize
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductSize;
END
GO

CREATE PROCEDURE CMGetAllCMProductSizeSearch
AS
BEGIN
    SET NOCOUNT ON;
    SELECT SizeID, SizeCode, SizeName, SizeNameEng FROM CMProductSize;
END
GO

CREATE PROCEDURE CMGetNameCMProductSize_BySizeID
    @SizeID nvarchar(50),
    @SizeName nvarchar(200) OUTPUT
AS
BEGIN
    SET NOCOUNT ON;
    SELECT @SizeName = SizeName FROM CMProductSize WHERE SizeID = @SizeID;
END
GO

CREATE PROCEDURE CMExistsCMProductSize_BySizeCode
    @SizeID nvarchar(50),
    @SizeCode nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductSize WHERE SizeCode = @SizeCode AND SizeID <> @SizeID;
END
GO

CREATE PROCEDURE CMExistsCMProductSize_BySizeCodeOnly
    @SizeID varchar(50) OUTPUT,
    @SizeCode nvarchar(50)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT @SizeID = SizeID FROM CMProductSize WHERE SizeCode = @SizeCode;
END
GO

CREATE PROCEDURE CMExistsCMProductSize_BySizeName
    @SizeID nvarchar(50),
    @SizeName nvarchar(200)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductSize WHERE SizeName = @SizeName AND SizeID <> @SizeID;
END
GO

CREATE PROCEDURE CMExistsCMProductSize_BySizeNameEng
    @SizeID nvarchar(50),
    @SizeNameEng nvarchar(200)
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMProductSize WHERE SizeNameEng = @SizeNameEng AND SizeID <> @SizeID;
END
GO

CREATE PROCEDURE CMUsedCMProductSize
    @SizeID nvarchar(50),
    @HaveUsed bigint OUTPUT
AS
BEGIN
    SET NOCOUNT ON;
    SELECT @HaveUsed = COUNT(*) FROM CMProduct WHERE SizeID = @SizeID;
END
GO

-- CMOption.RowCount.
CREATE PROCEDURE CMRowCountCMOption
AS
BEGIN
    SET NOCOUNT ON;
    SELECT COUNT(*) FROM CMOption;
END
GO
