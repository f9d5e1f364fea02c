' Declares the designer-managed table, row, cell and label controls of a DevExpress XtraReport,
' plus private per-report fields. Being Partial, it combines with the class's other partial
' declarations into one report type.
Imports DevExpress.Utils.DXperience
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DorbeRix.ClassKySo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ToKhai_HDDT
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events, and Friend exposes them to
    ''' other code in the same assembly.
    ''' </summary>
    Friend WithEvents XrTable9 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow23 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel43 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_LyDo_loi As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Dim at class scope makes these fields Private to each report instance; this String starts as
    ''' Nothing until assigned.
    ''' </summary>
    Dim FileXml As String
    ''' <summary>
    ''' These Integer fields each start at 0 for a new report instance.
    ''' </summary>
    Dim Trang_ky As Integer
    Dim Trang_nguoiky As Integer
    Dim Trang_nguoiky_Chuyendoi As Integer
    Dim Pin As Integer
    Dim LanChay As Integer

End Class
