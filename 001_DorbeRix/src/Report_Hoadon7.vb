' Holds the designer half of a DevExpress XtraReport subclass: the report's controls (labels,
' lines, table cells and rows) as fields, the disposal of the designer's component container, and
' a few private per-instance values. A new instance runs InitializeComponent first, and the
' designer uses that method to build and place these controls, so code should reach the fields
' only after the constructor returns. Disposal releases the container first and then hands off to
' the base report.
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Report_Hoadon7
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose call, when disposing is True, not
        ' during finalization; the Nothing check covers a report whose container was never
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base report's cleanup runs on every call, whichever way disposing is set, so the
        ' report's own resources are released even when the container is skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses attach to these controls. Friend lets other
    ''' code in the same assembly set their text or visibility before the report prints.
    ''' </summary>
    Friend WithEvents Gach_Cheo1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Gach_Cheo2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents KyHieu_HoaDon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TEN_NGUOIMUA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DIACHI_KHACHHANG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel43 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents MST_KHACHHANG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TEN_KHACHHANG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Ma_TraCuu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_TraCuu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Tit_BQ_Footer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell45 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_Key_CKSo_CTy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_KH As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The row itself is held as a field, not just its cells, so code can reach the whole row by
    ''' name.
    ''' </summary>
    Friend WithEvents XrRow_ChuKy As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell54 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Ma_Hoadon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Mau_HoaDon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_HopDong_VC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Like XrRow_ChuKy, this row is reachable as a unit rather than cell by cell.
    ''' </summary>
    Friend WithEvents XrRow_QuyDoi As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_TyGia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_TyGia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Quydoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Quydoi As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Each report instance has its own copy of these values. Until they are assigned, FileXml is
    ''' Nothing and the Integer fields are 0.
    ''' </summary>
    Private FileXml As String
    Private Trang_ky As Integer
    Private Trang_nguoiky As Integer
    Private Trang_nguoiky_Chuyendoi As Integer
    Private Pin As Integer
    ''' <summary>
    ''' The explicit 0 is the same as the Integer default, so each new report starts with LanChay at
    ''' 0.
    ''' </summary>
    Private LanChay As Integer = 0

    ''' <summary>
    ''' The designer-built controls exist only after InitializeComponent returns. Any setup added
    ''' here must come after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
