' A DevExpress XtraReport built with the designer, holding the report's labels, table cells and
' rows, a barcode and a picture box as fields, along with a few private integer and string fields.
' Construction builds the layout through InitializeComponent. Disposal releases the designer's
' component container before handing off to the base report.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Report_Hoadon3
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers attach to these controls with Handles clauses. Friend access
    ''' lets other code in the same assembly set their text or visibility before the report is
    ''' printed.
    ''' </summary>
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode1 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents Txt_TyGia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_TyGia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell50 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_Title_KhongVAT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Ma_Hoadon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Mau_HoaDon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Tong_Tien_TT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Giam20_HKD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_KhongVAT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_TienDichvu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_PhiDVu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_QuyDoi As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Quydoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Quydoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DIACHI_KHACHHANG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_MDVQHNSach As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_MDVQHNSach As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Pic_QRCode As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrRow_TienDichVu As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell

#Region "Khai Bao Bien"
    ''' <summary>
    ''' These fields are private to each report instance. Only LanChay gets an explicit starting
    ''' value, 0, and the others start at their type defaults.
    ''' </summary>
    Dim FileXml As String
    Dim Trang_ky As Integer
    Dim Trang_nguoiky As Integer
    Dim Trang_nguoiky_Chuyendoi As Integer
    Dim Pin As Integer
    Dim LanChay As Integer = 0
#End Region

    ''' <summary>
    ''' InitializeComponent must run first, because it creates the controls that the fields above
    ''' refer to.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, where disposing is
        ' True. The Nothing check covers the case where no container was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base report is disposed whether or not the container existed.
        MyBase.Dispose(disposing)
    End Sub

End Class
