' Declares the designer-side half of a DevExpress XtraReport layout: the labels, table rows and
' cells, lines, group bands and picture boxes that make up the printed page, plus a typed dataset
' field and one private string. The constructor runs InitializeComponent before the report can be
' used. Dispose releases the component container on the managed path and then always hands off to
' the XtraReport base. Every control is held in a Friend WithEvents field, so other code in the
' assembly can reach it and event handlers can be bound through Handles clauses.
Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Report_Hoadon_Nuoc_1
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Every control field below starts as Nothing, so InitializeComponent has to run here, before
    ''' any caller touches a label, band or table cell.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The flag is True only when Dispose() is called explicitly, which is the only time other
        ' managed objects may still be safely touched; the null check covers a report whose
        ' container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call sits outside the If, so XtraReport releases its own resources on both the
        ' explicit and the finalizer path.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control instance moves any
    ''' Handles-bound handlers onto the new object and detaches them from the old one.
    ''' </summary>
    Friend WithEvents Lbl_Tien_Thanhtoan1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_TongCong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Gach_Cheo1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Gach_Cheo2 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' The two group headers and the group footer are bands, not plain controls, so the report
    ''' engine repeats them around each group of detail rows instead of printing them once.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Lbl_Title_ThayTheHD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Ky_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_NgayChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents Lbl_SoTrang As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Unlike its neighbours, this field is an XRPageInfo, which the report engine fills with page
    ''' information at render time rather than showing static or bound text.
    ''' </summary>
    Friend WithEvents Txt_Tongtrang As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_MST_CCCD_Mua As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_SoDauky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_SoCuoiKy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_SoSuDung As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Ma_TraCuu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_TraCuu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Tit_BQ_Footer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_CTy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_KH As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' This field has the project's typed DataSet_HoaDon type and stays Nothing until something
    ''' assigns an instance, so binding or filling code must not assume it is populated.
    ''' </summary>
    Friend WithEvents DataSet_HoaDon2 As DataSet_HoaDon
    Friend WithEvents Txt_NgayHoadon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Ma_Hoadon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_MaCongTo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow_Thue_Phi_BVMT As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_Thue_Moitruong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tien_Thue_Moitruong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow_Thue_TNMT As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_Thue_TN_MoiTruong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Thue_TN_MoiTruong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow_GiamGia As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_GiamGia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_GiamGia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Img_Logo and Pic_QRCode are picture boxes, so whatever feeds them has to provide image
    ''' content rather than text.
    ''' </summary>
    Friend WithEvents Img_Logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Pic_QRCode As DevExpress.XtraReports.UI.XRPictureBox

    ''' <summary>
    ''' FileXml is Private and starts as Nothing, so only code inside this class's partial parts can
    ''' read or set it, and readers must handle the unset case.
    ''' </summary>
    Private FileXml As String
End Class
