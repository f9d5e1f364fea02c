' Declares, as one part of a partial DevExpress XtraReport class, the report's table cells, table
' rows, labels and one picture box as Friend WithEvents fields, along with a few private state
' fields. The DesignerGenerated attribute marks the class as maintained by the Reporting Designer,
' so the control declarations here are expected to stay in step with the designer's layout.
' Because every control field is declared WithEvents, methods of this class can attach to their
' events through Handles clauses.
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports DorbeRix.Commons
Imports System.Drawing.Printing
Imports QRCodeLib.ZXing.Common
Imports QRCodeLib.ZXing
Imports QRCodeLib.ZXing.QrCode
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Report_Hoadon2
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Reporting Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend scope lets any code in the same assembly reach these controls, and WithEvents means
    ''' that assigning a different control instance to one of these fields automatically moves any
    ''' Handles-bound handlers onto the new instance.
    ''' </summary>
    Friend WithEvents XrTableCell55 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell58 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell69 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell72 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell73 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell74 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell75 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell77 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell78 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell82 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell68 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell84 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_Tien_Sau_KCT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_Sau_VAT0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents KyHieu_HoaDon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Mau_HoaDon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT_KCT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_NguoiBan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_NguoiBan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Ky_NguoiMua As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_NguoiMua As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_CQT As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Holding the whole XRTableRow in its own field, rather than only its cells, gives code a
    ''' single reference through which that row and every cell in it can be reached.
    ''' </summary>
    Friend WithEvents XrRow_QuyDoi As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Quydoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Quydoi As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Like the row above, this row is kept as its own field, separate from the cells that follow
    ''' it.
    ''' </summary>
    Friend WithEvents XrRow_TienGiamGia As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' This row is also kept as its own field, separate from the cells and labels declared after
    ''' it.
    ''' </summary>
    Friend WithEvents XrRow_VAT_KKKNT As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_Truoc_VAT_KKKNT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_Sau_VAT_KKKNT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tien_GiamGia_Truoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_MDVQHNSach As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_MDVQHNSach As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' XRPictureBox is the report control for showing an image, and it is the only picture control
    ''' declared in this class.
    ''' </summary>
    Friend WithEvents Pic_QRCode As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Lbl_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Ky_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_NgayChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT_KKKNT As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' As a private String field it starts out as Nothing and stays that way until code in this
    ''' class assigns it.
    ''' </summary>
    Private FileXml As String
    ''' <summary>
    ''' A class-level Dim is Private in Visual Basic, so these Integer fields are visible only
    ''' inside this class and each starts at 0 until code sets it.
    ''' </summary>
    Dim Trang_ky As Integer
    Dim Trang_nguoiky As Integer
    Dim Trang_nguoiky_Chuyendoi As Integer
    Dim Pin As Integer
    Dim LanChay As Integer

End Class
