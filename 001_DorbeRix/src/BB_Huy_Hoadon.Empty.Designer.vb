Partial Class BB_Huy_Hoadon
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
