' Declares the designer-managed half of a partial DevExpress XtraReport subclass: a component
' container, the report's label, table-row, table-cell and picture-box controls as fields, and a
' small region of private state. The controls are only declared here, so each stays Nothing until
' other code in the class creates and places it. Because the fields are WithEvents, handlers in
' the rest of the partial class can attach to their events with Handles clauses. The private
' fields start at their type defaults and are visible to every member of the partial class, so
' they can carry values between its methods.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports DevExpress.XtraReports.UI
Imports QRCodeLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Report_Hoadon5
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Container used by the designer pattern to collect components so they can be disposed
    ''' together with the report; like any reference field it is Nothing until assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets code anywhere in the same assembly reach these controls. WithEvents means
    ''' assigning a new control to a field moves any Handles-bound handlers onto the new instance.
    ''' </summary>
    Friend WithEvents Mau_HoaDon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Tong_Tien_TT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Giam20_HKD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_GiamGia_E As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Tien_bangchu2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Tong_Tien_TT_E As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Custom As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Tong_VAT_Khac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_TyGia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_TyGia_E As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TEN_HOADON_E As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Mau_HoaDon2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_KhongVAT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_CQT_E As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tile_PhiDVu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_PhiDVu_E As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_PhiDVu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_TienDichvu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Quydoi_E As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Quydoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Quydoi As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The table row itself is held as a field, not just its cells, so code can address the whole
    ''' row as one control.
    ''' </summary>
    Friend WithEvents XrRow_QuyDoi As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Unlike the surrounding labels, this control shows an image rather than text.
    ''' </summary>
    Friend WithEvents Pic_QRCode As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Lbl_Ky_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_NgayChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_NguoiChuyenDoi_E As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_TienDichVu As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell

#Region "Bien mem"
    ''' <summary>
    ''' Dim at class level makes these fields Private. A String field starts as Nothing, not an
    ''' empty string, so a reader must handle Nothing until the field is assigned.
    ''' </summary>
    Dim FileXml As String
    ''' <summary>
    ''' These three Int32 fields start at 0 until something assigns them, so a 0 can mean either
    ''' "never set" or a real zero.
    ''' </summary>
    Dim Trang_ky As Int32
    Dim Trang_nguoiky As Int32
    Dim Trang_nguoiky_Chuyendoi As Int32

    ''' <summary>
    ''' Integer and Int32 are the same type in Visual Basic, so mixing the two spellings in this
    ''' region changes nothing.
    ''' </summary>
    Dim Pin As Integer
    ''' <summary>
    ''' Starts at 0 and keeps its value for the life of this report instance, because it is a field
    ''' rather than a local.
    ''' </summary>
    Dim LanChay As Int32

#End Region

End Class
