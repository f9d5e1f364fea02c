-- Test data for DorbeRix's buyer signing (tests/DorbeRixSigning.vb and the README's hand run), after the schema files
-- in sql/: the invoice of DorbeRixSigning_00000123.XML, issued by seller 0106000007, not yet signed by buyer 0316000007.
USE hoadon_dientu;
INSERT INTO HOADON_DOANHNGHIEP (MST_TAO_HD, MST_NHAN_HD, MAU_HOADON, KYHIEU_HOADON, SO_HOADON, TRANGTHAI_KY) VALUES
    (N'0106000007', N'0316000007', N'1', N'C26TAA', N'00000123', 0);
GO
