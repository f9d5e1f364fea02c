-- Test data for the SQL Server stand-in, after Sql_Seed.sql: an e-invoice update published after the programs' own
-- date (13/06/2026), so that the update check at start finds it.
USE qlkh_banquyen;
INSERT INTO CAPNHAT_PHANMEM (ID, LOAI_PM, NOIDUNG, NGAY) VALUES (5, 8, N'Phiên bản mới bắt buộc', '2026-07-01');
GO
