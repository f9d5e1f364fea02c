' Declares the designer half of a partial report class built on DevExpress XtraReport: a component
' container, the report's labels, table rows, table cells and a picture box, and a few plain state
' fields. The controls are Friend, so code elsewhere in the same assembly can reach them directly.
' They are declared WithEvents, so methods in any part of this partial class can handle their
' events with Handles clauses. The trailing fields carry per-instance values shared by every
' member of the class.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports DorbeRix.MaHoa
Imports DevExpress.XtraPrinting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Report_Hoadon8
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Container for components that are tied to the report's lifetime; it is Private, so only this
    ''' class's own members can add to it or release it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one detaches any
    ''' Handles-bound methods from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_TyGia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_TyGia_E As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TEN_HOADON_E As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Mau_HoaDon2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_CQT_E As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tile_PhiDVu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_PhiDVu_E As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_PhiDVu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_TienDichvu As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Whole table rows are exposed as fields, not just their cells, which gives code row-level
    ''' access, for example to a row's visibility or height.
    ''' </summary>
    Friend WithEvents XrRow_QuyDoi As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Quydoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Quydoi_E As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Quydoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_ThueKhac As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_ThueKhac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_PhiKhac As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_PhiKhac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tile_VAT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_CCCD_Eng As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Pic_QRCode As DevExpress.XtraReports.UI.XRPictureBox
    ''' <summary>
    ''' The short type name XRLabel resolves through the DevExpress.XtraReports.UI import, so these
    ''' are the same type as the fully qualified declarations above.
    ''' </summary>
    Friend WithEvents Lbl_Ky_NguoiChuyenDoi As XRLabel
    Friend WithEvents Lbl_NguoiChuyenDoi As XRLabel
    Friend WithEvents Lbl_NgayChuyenDoi As XRLabel
    Friend WithEvents Lbl_NguoiChuyenDoi_E As XRLabel
    Friend WithEvents Lbl_MDVQHNSach_Eng As XRLabel
    Friend WithEvents Lbl_MDVQHNSach As XRLabel
    Friend WithEvents Txt_MDVQHNSach As XRLabel
    Friend WithEvents XrRow_TienDichVu As XRTableRow
    Friend WithEvents XrTableCell31 As XRTableCell
    Friend WithEvents XrTableCell29 As XRTableCell
    Friend WithEvents XrTableCell30 As XRTableCell

    ''' <summary>
    ''' A class-level Dim is Private, so this string is visible only inside the class; until
    ''' something assigns it, its value is Nothing.
    ''' </summary>
    Dim FileXml As String
    ''' <summary>
    ''' These Int32 fields start at 0 for each new report instance until something assigns them.
    ''' </summary>
    Dim Trang_ky As Int32
    Dim Trang_nguoiky As Int32
    Dim Trang_nguoiky_Chuyendoi As Int32
    Dim Pin As Int32
    Dim LanChay As Int32
End Class
