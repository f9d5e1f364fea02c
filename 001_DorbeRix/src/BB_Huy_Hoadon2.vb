' Declares one part of a DevExpress XtraReport class: the table rows, cells and labels for the
' per-rate and overall tax totals, a rate label pair, and some integer and string fields. The
' controls are Friend WithEvents, so other code in the assembly can set them and methods can
' handle their events through Handles clauses. The fields at the end are instance state that every
' member of the class can read and write.
Imports DorbeRix.ClsMain.NumberToStringConvert.TCVN3
Imports DorbeRix.ClsMain.NumberToStringConvert.VNI
Imports DorbeRix.ClsMain.NumberToStringConvert.Unicode
Imports DorbeRix.ClsMain.SignXML

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BB_Huy_Hoadon2
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Private, so only code inside this class can reach the container; it is Nothing until
    ''' something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The names group these controls by rate (8, 10, KKKNT), plus a total row and a discount row.
    ''' Each rate has separate before-tax, tax and after-tax labels, so a change to one rate's
    ''' layout leaves the others as they are.
    ''' </summary>
    Friend WithEvents Txt_Tong_VAT8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell48 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_Sau_VAT_8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_VAT10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Lbl_Tong_VAT10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_ThueSuat10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_Truoc_VAT10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell75 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_VAT10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_Sau_VAT10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_TongCong As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell56 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell68 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell77 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_TienHang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell82 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_VAT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell57 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_Cong_TT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_TyGia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_TyGia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Tong_Tien_TT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' XrRow_VAT_KKKNT pairs with Txt_Tong_Truoc_VAT_KKKNT, Txt_Tong_Sau_VAT_KKKNT and
    ''' Txt_Tien_VAT_KKKNT, declared further down.
    ''' </summary>
    Friend WithEvents XrRow_VAT_KKKNT As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_Truoc_VAT_KKKNT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_Sau_VAT_KKKNT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_TienGiamGia As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell44 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tien_VAT_KCT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tien_VAT_KKKNT As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Dim at class level makes these fields Private. Each new report instance starts with FileXml
    ''' as Nothing and the integer fields at 0 until code assigns them.
    ''' </summary>
    Dim FileXml As String
    Dim Trang_ky As Integer
    Dim Trang_nguoiky As Integer
    Dim Trang_nguoiky_Chuyendoi As Integer
    Dim Pin As Integer
    ''' <summary>
    ''' LanChay starts at 0 for every new instance, so nothing here carries a count from one report
    ''' object to the next.
    ''' </summary>
    Dim LanChay As Integer

End Class
