Partial Class Report_Hoadon6
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    Private LanChay As Integer
#Region " Designer "


    Public Sub New()
        MyBase.New()
        Me.LanChay = 0
        InitializeComponent()

    End Sub



    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub


#End Region

End Class
