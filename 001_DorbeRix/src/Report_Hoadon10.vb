' Declares the fields of a DevExpress XtraReport layout: its bands, the tables, rows and cells in
' them, and the labels, lines, page-info and picture controls they contain, plus a typed
' DataSet_HoaDon instance and a few private string and integer fields. Every control is a Friend
' WithEvents field, so code elsewhere in the assembly can reach it, and handlers tied to it with
' Handles clauses follow the field when it is reassigned. The private fields start at their
' language defaults, Nothing for the string and 0 for the integers, until something assigns them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Report_Hoadon10
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' XtraReports prints the detail band once per record of the report's data source, so controls
    ''' placed here repeat for each row. The margin bands below print at the top and bottom of every
    ''' page.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' Typed DataSet_HoaDon instance held by the report. Because the field is Friend, other code in
    ''' the same assembly can read it, fill it or replace it before the report is generated.
    ''' </summary>
    Friend WithEvents DataSet11 As DataSet_HoaDon
    ''' <summary>
    ''' XtraReports prints the report header band once, at the start of the document. The page
    ''' header band below repeats at the top of each page.
    ''' </summary>
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    ''' <summary>
    ''' Holds two rows, XrTableRow1 and XrTableRow2. Each cell declared after a row field is a
    ''' separate control, and its position in the layout comes from the table it is added to, not
    ''' from the order of these declarations.
    ''' </summary>
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Col_DVTinh1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Col_DVTinh2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Holds the single row XrTableRow4. Its cell fields, such as XrTab_TenHangHoa and Row_DVTinh,
    ''' can be read or changed through their names like any other control field.
    ''' </summary>
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTab_TenHangHoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Row_DVTinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_Ky_NguoiMua As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_NguoiMua As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_NguoiBan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_NguoiBan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Txt_Sign As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Sign_KH As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_TienHang As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Holds the row XrRow_TienBangChu. Row fields are kept as separate controls, so code can reach
    ''' a whole row directly without searching the table's Rows collection.
    ''' </summary>
    Friend WithEvents XrTable_TienBangChu As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrRow_TienBangChu As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_Tien_bangchu1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ThanhTien_Text As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Holds several rows declared as separate fields: XrRow_TienHang, XrRow_VAT0, XrRow_VAT5 and
    ''' XrRow_VAT10. This lets each row be addressed by name.
    ''' </summary>
    Friend WithEvents XrTable_TongTien As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrRow_TienHang As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrRow_VAT0 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrRow_VAT5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrRow_VAT10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XtraReports prints group header and footer bands once for each group of records, around that
    ''' group's detail rows.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Lbl_Title_ThayTheHD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents Lbl_SoTrang As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' An XRPageInfo control takes its text from the page numbering at print time, not from a data
    ''' field, so its value changes from page to page.
    ''' </summary>
    Friend WithEvents Txt_Tongtrang As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Diachi_CTy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TEN_CONGTY As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LBL_LIENHOADON As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_TaiKhoan_CTy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_KhongVAT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Ma_Hoadon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Mau_HoaDon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Tong_Tien_TT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Giam20_HKD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_KhongVAT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_TienDichvu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_PhiDVu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_QuyDoi As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Quydoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Quydoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DIACHI_KHACHHANG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_MDVQHNSach As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_MDVQHNSach As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' An XRPictureBox draws the image it is given. Nothing in these declarations assigns that
    ''' image.
    ''' </summary>
    Friend WithEvents Pic_QRCode As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Lbl_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Ky_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_NgayChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_TienDichVu As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell

    ''' <summary>
    ''' Remains Nothing until some code assigns it, so any reader of this field must allow for a
    ''' Nothing value.
    ''' </summary>
    Private FileXml As String

    ''' <summary>
    ''' These integer fields, through LanChay, all start at 0 in a new report instance. They are
    ''' private, so only code in this class can set or read them.
    ''' </summary>
    Private Trang_ky As Integer
    Private Trang_nguoiky As Integer
    Private Trang_nguoiky_Chuyendoi As Integer
    Private Pin As Integer
    Private LanChay As Integer

End Class
