Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ToKhai_CTDT
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' InitializeComponent creates every control field declared below, so any code that touches
    ''' those fields must run after this call. Before it, they are all Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call comes from the finalizer, and other managed objects
        ' may already be finalized. So the component list is released only on an explicit Dispose.
        ' It can also be Nothing if no designer component needed a container.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container also disposes every component that was added to it.
            components.Dispose()
        End If
        ' This is kept outside the If so the base report releases its own resources on both paths,
        ' after this class has released its components.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    Dim Trang_nguoiky_Chuyendoi As Integer
    ''' <summary>
    ''' This field is initialized only when the report object is created, not each time the report
    ''' is printed again, so its value carries over between runs on the same instance.
    ''' </summary>
    Dim LanChay As Integer = 0
End Class
