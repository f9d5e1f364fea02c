Imports DevExpress.XtraReports.UI
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Report_Hoadon9
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the XtraReport Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field here is declared WithEvents, so a method in this class that names one of
    ''' them in a Handles clause is attached to whichever object the field holds at that moment.
    ''' Assigning a different object moves the handler to that object, and a field left as Nothing
    ''' raises no events at all.
    ''' </summary>
    Friend WithEvents XrTableCell55 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell58 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell69 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell72 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell73 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell74 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell75 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell77 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell78 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell82 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell68 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell84 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' These fields have Friend access, so any code in the same assembly can reach these labels
    ''' directly, for example to set Text or Visible before the report is printed. Renaming or
    ''' retyping one can therefore break callers outside this class.
    ''' </summary>
    Friend WithEvents Txt_Tong_Tien_Sau_KCT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_Sau_VAT0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents KyHieu_HoaDon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Mau_HoaDon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_VAT0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tien_VAT_KCT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_NguoiBan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_NguoiBan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Ky_NguoiMua As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_NguoiMua As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Sign_CQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_CQT As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' An XRTableRow is held as a field next to its own cells, so code can act on the whole row at
    ''' once. Each cell in it can still be reached separately through its own field.
    ''' </summary>
    Friend WithEvents XrRow_QuyDoi As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' These two XRLabel fields differ only in their names. How they are placed on the page comes
    ''' from each control's bounds and parent, not from the order of these declarations.
    ''' </summary>
    Friend WithEvents Txt_Quydoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Quydoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_TienGiamGia As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' This is a second XRTableRow field with cells declared beside it. XRLabel fields appear in
    ''' the same run of declarations, but field order does not tie a label to this row.
    ''' </summary>
    Friend WithEvents XrRow_VAT_KKKNT As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell37 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_Truoc_VAT_KKKNT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell40 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_Sau_VAT_KKKNT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tien_GiamGia_Truoc As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' These are XRTableCell objects, not XRLabel objects, so each one lives inside an XRTableRow.
    ''' Turning one into a free-standing label would mean changing its declared type here.
    ''' </summary>
    Friend WithEvents Col_SoKhung_1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Col_SoMay_1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Col_SoKhung_2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Col_SoMay_2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Col_Data_SKhung As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Col_Data_SMay As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' These label fields, like the rest, are Nothing until an object is assigned to them. Reading
    ''' Text or Visible through one before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents Txt_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_MDVQHNSach As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_MDVQHNSach As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' This field is an XRPictureBox, so it shows image content rather than text. Filling it means
    ''' supplying a picture, not setting a string.
    ''' </summary>
    Friend WithEvents Pic_QRCode As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Lbl_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Ky_NguoiChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_NgayChuyenDoi As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' This is the last control field and is an ordinary XRLabel. Adding a new control means
    ''' declaring a field of the matching DevExpress type in this list.
    ''' </summary>
    Friend WithEvents Txt_Tien_VAT_KKKNT As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' This String field is Nothing until something assigns it. Any code that reads FileXml must
    ''' allow for Nothing.
    ''' </summary>
    Private FileXml As String
    ''' <summary>
    ''' These Integer fields start at 0 when the report is created. They keep their values for the
    ''' life of this instance, so running the same instance a second time begins from the values the
    ''' first run left behind.
    ''' </summary>
    Private Trang_ky As Integer
    ''' <summary>
    ''' These counters are Private, so only code in Report_Hoadon9, including its other partial
    ''' declarations, can change them. Searching this class therefore finds every place they are
    ''' written.
    ''' </summary>
    Private Trang_nguoiky As Integer
    Private Trang_nguoiky_Chuyendoi As Integer
    Private Pin As Integer
    Private LanChay As Integer

End Class
