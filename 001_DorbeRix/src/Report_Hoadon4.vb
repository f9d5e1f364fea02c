' Designer-generated part of a DevExpress XtraReport subclass that declares the report's label,
' picture-box and table-row controls, plus one String and five Integer fields at class scope.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Report_Hoadon4
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets other code in the assembly reach these controls and lets Handles
    ''' clauses bind to their events.
    ''' </summary>
    Friend WithEvents Lbl_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_MDVQHNSach As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_MDVQHNSach As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_MDVQHNSach_Eng As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_CCCD_Eng As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Pic_QRCode As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Lbl_NgayChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Ky_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The two cells declared next can be placed in this row.
    ''' </summary>
    Friend WithEvents XrRow_TienDichVu As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell

    ''' <summary>
    ''' Dim at class level makes these fields Private; this String starts as Nothing.
    ''' </summary>
    Dim FileXml As String
    ''' <summary>
    ''' These Integers start at 0 until assigned.
    ''' </summary>
    Dim Trang_ky As Integer
    Dim Trang_nguoiky As Integer
    Dim Trang_nguoiky_Chuyendoi As Integer
    Dim Pin As Integer
    Dim LanChay As Integer

End Class
