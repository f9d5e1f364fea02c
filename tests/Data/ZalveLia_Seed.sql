-- Test data of ZalveLia's contract list for the SQL Server stand-in (tests/Support/SqlStandIn.vb), run after the
-- schema files in sql/. $(PORT) is the stand-in's port. Seller 0100000003 keeps contracts in two databases; the
-- customer logs in as 0312345673 with citizen ID 079123456789. HD01/2026 stands in both databases with one date,
-- HD02/2026 with two.
USE qlkh_banquyen;
INSERT INTO HOPDONG_DIENTU_SERVER (MST, TEN_DATA, TEN_CONGTY, [SERVER], [USER_NAME], [PASSWORD]) VALUES
    (N'0100000003', N'hopdong_dientu', N'Công ty TNHH Bên Bán', N'127.0.0.1,$(PORT)', N'hopdong', N'HopDong@2026'),
    (N'0100000003', N'hopdong_dientu_2', N'Công ty TNHH Bên Bán', N'127.0.0.1,$(PORT)', N'hopdong', N'HopDong@2026');
GO
USE hopdong_dientu;
INSERT INTO HOPDONG_DIENTU (MA_HD, LOAI, MST_KH, MA_KH, NGAY_KY, NGAY_HH, NOI_DUNG, TONG_TIEN, KH_KYSO) VALUES
    (N'HD01/2026', 1, N'0312345673', N'KH01', '2026-03-05', '2027-03-04', N'Cung cấp phần mềm', 15000000, 1),
    (N'HD02/2026', 2, N'079123456789', N'KH01', '2026-04-21', '2026-10-20', NULL, 2500000, 0),
    (N'HD03/2026', 3, N'0312345673', N'KH01', '2026-05-01', '2026-06-01', N'Thanh lý', 0, 0),
    (N'HD04/2026', 1, N'0399999999', N'KH02', '2026-05-02', '2027-05-01', N'Khách hàng khác', 800000, 0);
GO
CREATE DATABASE hopdong_dientu_2;
GO
USE hopdong_dientu_2;
GO
CREATE USER hopdong FOR LOGIN hopdong;
CREATE TABLE HOPDONG_DIENTU (MA_HD nvarchar(50) NOT NULL PRIMARY KEY, LOAI int NOT NULL, MST_KH nvarchar(20) NOT NULL, MA_KH nvarchar(50) NULL,
    NGAY_KY date NOT NULL, NGAY_HH date NOT NULL, NOI_DUNG nvarchar(4000) NULL, TONG_TIEN decimal(18, 0) NOT NULL, KH_KYSO bit NOT NULL DEFAULT 0);
GO
CREATE PROCEDURE Select_All_Table @Field nvarchar(4000), @Where nvarchar(4000), @Order nvarchar(4000), @Tbl nvarchar(128)
AS
EXEC('SELECT ' + @Field + ' FROM ' + @Tbl + ' WHERE ' + @Where + ' ORDER BY ' + @Order);
GO
INSERT INTO HOPDONG_DIENTU (MA_HD, LOAI, MST_KH, MA_KH, NGAY_KY, NGAY_HH, NOI_DUNG, TONG_TIEN, KH_KYSO) VALUES
    (N'HD01/2026', 1, N'0312345673', N'KH01', '2026-03-05', '2027-03-04', N'Cung cấp phần mềm', 15000000, 1),
    (N'HD02/2026', 1, N'0312345673', N'KH01', '2026-04-22', '2026-10-21', N'Phụ lục', 500000, 0),
    (N'HD05/2026', 1, N'0312345673', N'KH01', '2026-06-15', '2027-06-14', N'Bảo trì', 3000000, 0);
GO
