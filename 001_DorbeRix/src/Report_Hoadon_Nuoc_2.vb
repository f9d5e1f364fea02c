' The DesignerGenerated attribute marks this class declaration as owned by the Report Designer,
' which rewrites it whenever the layout is edited, so hand edits here can be overwritten. Partial
' lets other declarations of the same class add members without touching this block.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Report_Hoadon_Nuoc_2
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Construction does nothing but run InitializeComponent. The fields below hold Nothing until
    ''' something assigns them, so they should be used only after New returns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, when disposing is True. During
        ' finalization other managed objects may already be collected, so they are left alone. The
        ' IsNot Nothing test covers a report whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container disposes each component that was added to it.
            components.Dispose()
        End If
        ' The base call sits outside the If, so the XtraReport base class does its own cleanup on
        ' both the disposing and the finalizing path.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each field is declared WithEvents, so methods in this class can handle its events through
    ''' Handles clauses. Friend scope lets other code in the same assembly change the controls, for
    ''' example setting a label's Text or a row's Visible before printing.
    ''' </summary>
    Friend WithEvents Lbl_Tien_Thanhtoan1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_TongCong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Gach_Cheo1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Gach_Cheo2 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' Group header and footer bands print once for each group of data rows, not once per page.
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
    ''' An XRPageInfo shows page information that the report engine computes while printing, not a
    ''' value taken from data.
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
    ''' The typed DorbeRix.DataSet_HoaDon instance is a component of the report. Controls bound to
    ''' it read their values from its tables.
    ''' </summary>
    Friend WithEvents DataSet_HoaDon2 As DorbeRix.DataSet_HoaDon
    Friend WithEvents Txt_NgayHoadon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Ma_Hoadon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_MaCongTo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Giving table rows their own fields lets code show or hide a whole row at once, such as a
    ''' charge line that does not apply to a given invoice.
    ''' </summary>
    Friend WithEvents XrTableRow_Thue_Phi_BVMT As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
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
    ''' Picture boxes exposed as fields can have their images assigned in code instead of being
    ''' fixed in the layout.
    ''' </summary>
    Friend WithEvents Img_Logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Lbl_Thue_Moitruong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Pic_QRCode As DevExpress.XtraReports.UI.XRPictureBox

    ''' <summary>
    ''' At class level Dim declares a Private instance field, so FileXml is visible only inside this
    ''' class and holds Nothing until it is assigned.
    ''' </summary>
    Dim FileXml As String

End Class
