Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Report_Hoadon6
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Friend lets any code in this assembly reach these controls, and WithEvents lets methods bind
    ''' to their events through Handles clauses; assigning a different control to one of these
    ''' fields moves those Handles bindings to the new object.
    ''' </summary>
    Friend WithEvents XrTableCell50 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_Title_KhongVAT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Ma_Hoadon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Mau_HoaDon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Tong_Tien_TT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Giam20_HKD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_KhongVAT As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The tax-authority block mirrors the seller block (Txt_Sign, Img_Sign) and the buyer block
    ''' (Txt_Sign_KH, Img_Sign_KH). It uses the same label, image and key members.
    ''' </summary>
    Friend WithEvents Txt_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_TienDichvu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_PhiDVu As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' These XRTableCell fields sit inside report table rows, so their position and height come
    ''' from the row that holds them rather than from a location of their own.
    ''' </summary>
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_MDVQHNSach As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_MDVQHNSach As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Pic_QRCode is the one XRPictureBox among these fields, so it prints whatever image is
    ''' assigned to it rather than text.
    ''' </summary>
    Friend WithEvents Pic_QRCode As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Lbl_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Ky_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_NgayChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' XrRow_TienDichVu is a whole XRTableRow, so showing or hiding it acts on every cell in that
    ''' row at once, which none of the single-cell fields can do.
    ''' </summary>
    Friend WithEvents XrRow_TienDichVu As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell

    ''' <summary>
    ''' Class-level Dim declares Private fields. The Integers start at 0 and FileXml starts as
    ''' Nothing until assigned, so code that reads them before assignment gets those defaults.
    ''' </summary>
    Dim FileXml As String
    ''' <summary>
    ''' Trang_ky, Trang_nguoiky and Trang_nguoiky_Chuyendoi are separate Integer fields, so setting
    ''' one leaves the other two at 0.
    ''' </summary>
    Dim Trang_ky As Integer
    Dim Trang_nguoiky As Integer
    Dim Trang_nguoiky_Chuyendoi As Integer
    ''' <summary>
    ''' Pin holds a whole number, so a value such as 0123 converted into it is kept as 123 and any
    ''' leading zeros are lost.
    ''' </summary>
    Dim Pin As Integer

End Class
