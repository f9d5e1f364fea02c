' Defines a designer-generated partial DevExpress XtraReport class that declares its report
' controls, a few private state fields, a constructor that builds the layout, and a Dispose
' override that releases the component container.
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Report_Hoadon1
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers bind to these controls through Handles clauses, and Friend
    ''' exposes them to other code in the same assembly.
    ''' </summary>
    Friend WithEvents Lbl_TyGia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell50 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_Title_KhongVAT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Ma_Hoadon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Giam20_HKD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Tong_Tien_TT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_KhongVAT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_PhiDVu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_TienDichvu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_QuyDoi As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Quydoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Quydoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_MDVQHNSach As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_MDVQHNSach As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Pic_QRCode As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Lbl_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Ky_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_NgayChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_TienDichVu As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell

    ''' <summary>
    ''' Class-level Dim fields are Private, so FileXml starts as Nothing and each Integer starts at
    ''' zero until assigned.
    ''' </summary>
    Dim FileXml As String
    Dim Trang_ky As Integer
    Dim Trang_nguoiky As Integer
    Dim Trang_nguoiky_Chuyendoi As Integer
    Dim Pin As Integer
    Dim LanChay As Integer = 0

    ''' <summary>
    ''' InitializeComponent must run first, because every control field above stays Nothing until it
    ''' creates and arranges them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call (disposing True) and only
        ' when it was created, which avoids a null reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the report's own resources are released whether or
        ' not a container existed.
        MyBase.Dispose(disposing)
    End Sub
End Class
