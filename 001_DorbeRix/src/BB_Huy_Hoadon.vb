' DevExpress report whose constructor builds its layout through InitializeComponent and whose
' Dispose frees the component container before base cleanup.
Imports System.Collections.Generic
Imports QRCodeSample
Imports System.Drawing.Imaging
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BB_Huy_Hoadon
    Inherits DevExpress.XtraReports.UI.XtraReport

    Dim FileXml As String
    Dim Trang_ky As Integer
    Dim Trang_nguoiky As Integer
    Dim Trang_nguoiky_Chuyendoi As Integer
    Dim Pin As Integer
    Dim LanChay As Integer = 0

    Public Sub New()
        ' The base report must exist before InitializeComponent adds controls to it.
        MyBase.New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components may still be Nothing, so it is disposed only when set.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

End Class
