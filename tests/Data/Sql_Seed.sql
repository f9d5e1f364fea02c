-- Test data for the SQL Server stand-in (tests/Support/SqlStandIn.vb), run after the schema files in sql/.
-- $(PORT) is the stand-in's port. Seller 0100000001 keeps its contracts in hopdong_dientu; customer 0312345678.
USE qlkh_banquyen;
INSERT INTO CAPNHAT_PHANMEM (ID, LOAI_PM, NOIDUNG, NGAY) VALUES
    (1, 8, N'Mẫu hóa đơn mới theo TT78', '2026-03-02'),
    (2, 8, N'Sửa lỗi in hóa đơn', '2026-04-15'),
    (3, 8, N'', '2026-05-20'),
    (4, 5, N'Phần mềm kế toán', '2026-06-01');
INSERT INTO HOPDONG_DIENTU_SERVER (MST, TEN_DATA, TEN_CONGTY, [SERVER], [USER_NAME], [PASSWORD]) VALUES
    (N'0100000001', N'hopdong_dientu', N'Công ty TNHH Điện tử Bên Bán', N'127.0.0.1,$(PORT)', N'hopdong', N'HopDong@2026');
GO
USE hopdong_dientu;
INSERT INTO HOPDONG_DIENTU (MA_HD, LOAI, MST_KH, MA_KH, NGAY_KY, NGAY_HH, NOI_DUNG, TONG_TIEN, KH_KYSO) VALUES
    (N'HD01/2026', 1, N'0312345678', N'KH01', '2026-03-05', '2027-03-04', N'Cung cấp phần mềm hóa đơn điện tử', 15000000, 1),
    (N'HD02/2026', 2, N'0312345678', N'KH01', '2026-04-21', '2026-10-20', NULL, 2500000, 0),
    (N'HD03/2026', 3, N'0312345678', N'KH01', '2026-05-01', '2026-06-01', N'Biên bản thanh lý', 0, 0),
    (N'HD04/2026', 1, N'0399999999', N'KH02', '2026-05-02', '2027-05-01', N'Khách hàng khác', 800000, 0);
GO
USE hoadon_dientu;
INSERT INTO HOADON_DOANHNGHIEP (MST_TAO_HD, MST_NHAN_HD, MAU_HOADON, KYHIEU_HOADON, SO_HOADON, TRANGTHAI_KY) VALUES
    (N'0100000001', N'0312345678', N'1', N'C26TAA', N'00000123', 0);
GO
