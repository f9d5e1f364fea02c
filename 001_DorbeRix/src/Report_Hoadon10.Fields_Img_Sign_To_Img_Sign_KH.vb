' Adds two public picture-box fields to the report, declared WithEvents so their events can be
' handled with Handles clauses.
Imports DevExpress.XtraReports.UI

Partial Public Class Report_Hoadon10
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents Img_Sign As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents Img_Sign_KH As DevExpress.XtraReports.UI.XRPictureBox
End Class
