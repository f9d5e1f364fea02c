-- A seller's e-contract database (each seller has one, listed in qlkh_banquyen's HOPDONG_DIENTU_SERVER; this file
-- makes one named hopdong_dientu): the contracts that ZalveLia lists for the customer that logs in. Plain T-SQL for
-- SQL Server; the stand-in stubs/SqlServer runs it as well.
CREATE LOGIN hopdong WITH PASSWORD = N'HopDong@2026';
GO
CREATE DATABASE hopdong_dientu;
GO
USE hopdong_dientu;
GO
CREATE USER hopdong FOR LOGIN hopdong;
GRANT SELECT, EXECUTE TO hopdong;
GO
-- One row per contract MA_HD with customer MST_KH (tax code or citizen ID) and MA_KH; LOAI its kind (ZalveLia lists
-- kinds 1 and 2); signed NGAY_KY, expires NGAY_HH; KH_KYSO 1 once the customer signed.
CREATE TABLE HOPDONG_DIENTU (
    MA_HD nvarchar(50) NOT NULL PRIMARY KEY,
    LOAI int NOT NULL,
    MST_KH nvarchar(20) NOT NULL,
    MA_KH nvarchar(50) NULL,
    NGAY_KY date NOT NULL,
    NGAY_HH date NOT NULL,
    NOI_DUNG nvarchar(4000) NULL,
    TONG_TIEN decimal(18, 0) NOT NULL,
    KH_KYSO bit NOT NULL DEFAULT 0
);
GO
-- select @Field from @Tbl where @Where order by @Order (DAO CData_HoadonDT.Get_Table_All).
CREATE PROCEDURE Select_All_Table @Field nvarchar(4000), @Where nvarchar(4000), @Order nvarchar(4000), @Tbl nvarchar(128)
AS
EXEC('SELECT ' + @Field + ' FROM ' + @Tbl + ' WHERE ' + @Where + ' ORDER BY ' + @Order);
GO
