-- Central database of both programs (MyConnectString_BQ): the software updates that the update check at start reads
-- (CAPNHAT_PHANMEM) and, per seller tax code, where that seller's e-contract databases are (HOPDONG_DIENTU_SERVER,
-- read by ZalveLia's "Tải hợp đồng mới"). Plain T-SQL for SQL Server; the stand-in stubs/SqlServer runs it as well.
CREATE LOGIN banquyen WITH PASSWORD = N'BanQuyen@2026';
GO
CREATE DATABASE qlkh_banquyen;
GO
USE qlkh_banquyen;
GO
CREATE USER banquyen FOR LOGIN banquyen;
GRANT SELECT, EXECUTE TO banquyen;
GO
-- One row per published update: LOAI_PM 8 is the e-invoice software, NOIDUNG what changed, NGAY the day.
CREATE TABLE CAPNHAT_PHANMEM (
    ID int NOT NULL PRIMARY KEY,
    LOAI_PM int NOT NULL,
    NOIDUNG nvarchar(4000) NULL,
    NGAY date NOT NULL
);
-- The contracts of the seller with tax code MST are in database TEN_DATA on SERVER, reached with USER_NAME/PASSWORD.
CREATE TABLE HOPDONG_DIENTU_SERVER (
    MST nvarchar(20) NOT NULL,
    TEN_DATA nvarchar(128) NOT NULL,
    TEN_CONGTY nvarchar(400) NOT NULL,
    [SERVER] nvarchar(128) NOT NULL,
    [USER_NAME] nvarchar(128) NOT NULL,
    [PASSWORD] nvarchar(128) NOT NULL,
    PRIMARY KEY (MST, TEN_DATA)
);
GO
-- select @Field from @Tbl where @Where order by @Order (DAO CData_HoadonDT.Get_Table_All).
CREATE PROCEDURE Select_All_Table @Field nvarchar(4000), @Where nvarchar(4000), @Order nvarchar(4000), @Tbl nvarchar(128)
AS
EXEC('SELECT ' + @Field + ' FROM ' + @Tbl + ' WHERE ' + @Where + ' ORDER BY ' + @Order);
GO
-- The contract databases of seller @MST.
CREATE PROCEDURE Read_HopDongDienTu_Server_Online @MST nvarchar(20)
AS
SELECT TEN_DATA, TEN_CONGTY, [SERVER], [USER_NAME], [PASSWORD] FROM HOPDONG_DIENTU_SERVER WHERE MST = @MST ORDER BY TEN_DATA;
GO
