-- E-invoice database (MyConnectString_HoaDonDT): whether the buyer has signed each invoice (HOADON_DOANHNGHIEP),
-- set by DorbeRix after it signs and uploads an invoice. Plain T-SQL for SQL Server; the stand-in stubs/SqlServer runs
-- it as well.
CREATE LOGIN hoadon WITH PASSWORD = N'HoaDon@2026';
GO
CREATE DATABASE hoadon_dientu;
GO
USE hoadon_dientu;
GO
CREATE USER hoadon FOR LOGIN hoadon;
GRANT SELECT, EXECUTE TO hoadon;
GO
-- One row per invoice issued (seller, form, symbol, number) to buyer MST_NHAN_HD; TRANGTHAI_KY 1 once the buyer signed.
CREATE TABLE HOADON_DOANHNGHIEP (
    MST_TAO_HD nvarchar(20) NOT NULL,
    MST_NHAN_HD nvarchar(20) NOT NULL,
    MAU_HOADON nvarchar(20) NOT NULL,
    KYHIEU_HOADON nvarchar(20) NOT NULL,
    SO_HOADON nvarchar(20) NOT NULL,
    TRANGTHAI_KY int NOT NULL DEFAULT 0,
    PRIMARY KEY (MST_TAO_HD, MAU_HOADON, KYHIEU_HOADON, SO_HOADON)
);
GO
-- select @Field from @Tbl where @Where order by @Order (DAO CData_HoadonDT.Get_Table_All).
CREATE PROCEDURE Select_All_Table @Field nvarchar(4000), @Where nvarchar(4000), @Order nvarchar(4000), @Tbl nvarchar(128)
AS
EXEC('SELECT ' + @Field + ' FROM ' + @Tbl + ' WHERE ' + @Where + ' ORDER BY ' + @Order);
GO
-- Sets the signing status of one invoice of buyer @MST_NHAN_HD.
CREATE PROCEDURE UPDATE_KY_HOADON_DOANHNGHIEP @MST_TAO_HD nvarchar(20), @MST_NHAN_HD nvarchar(20), @MAU_HOADON nvarchar(20), @KYHIEU_HOADON nvarchar(20), @SO_HOADON nvarchar(20), @TRANGTHAI_KY int
AS
UPDATE HOADON_DOANHNGHIEP SET TRANGTHAI_KY = @TRANGTHAI_KY
WHERE MST_TAO_HD = @MST_TAO_HD AND MST_NHAN_HD = @MST_NHAN_HD AND MAU_HOADON = @MAU_HOADON AND KYHIEU_HOADON = @KYHIEU_HOADON AND SO_HOADON = @SO_HOADON;
GO
