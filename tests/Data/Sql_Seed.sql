-- Test data for the SQL Server stand-in (tests/Support/SqlStandIn.vb), run after the schema files in sql/.
USE qlkh_banquyen;
INSERT INTO CAPNHAT_PHANMEM (ID, LOAI_PM, NOIDUNG, NGAY) VALUES
    (1, 8, N'Mẫu hóa đơn mới theo TT78', '2026-03-02'),
    (2, 8, N'Sửa lỗi in hóa đơn', '2026-04-15');
GO
