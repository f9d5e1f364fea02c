' Stand-in for the DevExpress libraries, which can't be had here: DevExpress.XtraEditors (and .Controls, .Mask,
' .Repository). The forms and editors are their WinForms kin; repository items and masks are stored for the
' grid, which reads them back to show its cells.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.XtraEditors

    Public Enum FilterEditorViewMode
        Visual
        VisualAndText
    End Enum

    Public Enum ImageLocation
        [Default]
        MiddleCenter
    End Enum

    ' A form whose ribbon and bar items may be fired by their shortcuts.
    Public Class XtraForm
        Inherits Form

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            For Each c As Control In Controls
                Dim Ribbon = TryCast(c, DevExpress.XtraBars.Ribbon.RibbonControl)
                If Ribbon IsNot Nothing AndAlso Ribbon.ProcessShortcut(keyData) Then Return True
            Next
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        ' A form shown with ShowDialog that disposes itself is closed first: under Mono the other forms would stay
        ' disabled otherwise (Windows ends the modal loop either way).
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso Modal AndAlso Not IsDisposed Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button
    End Class

    Public Class LabelControl
        Inherits Label
        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private Border As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub
        Public Shadows Property BorderStyle As Global.DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return Border
            End Get
            Set(ByVal value As Global.DevExpress.XtraEditors.Controls.BorderStyles)
                Border = value
                MyBase.BorderStyle = If(value = Global.DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A panel with its Text drawn in a caption bar above the docked children.
    Public Class GroupControl
        Inherits PanelControl

        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject
        Public Sub New()
            Padding = New Padding(2, 21, 2, 2)
            ResizeRedraw = True
        End Sub
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim Caption As New Rectangle(0, 0, ClientSize.Width, 20)
            e.Graphics.FillRectangle(SystemBrushes.ControlLight, Caption)
            Dim CaptionFont = If(AppearanceCaption.Options.UseFont AndAlso AppearanceCaption.Font IsNot Nothing, AppearanceCaption.Font, Font)
            Dim CaptionColor = If(AppearanceCaption.Options.UseForeColor, AppearanceCaption.ForeColor, ForeColor)
            TextRenderer.DrawText(e.Graphics, Text, CaptionFont, New Rectangle(4, 0, Caption.Width - 8, 20), CaptionColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    Public Class MarqueeProgressBarControl
        Inherits ProgressBar

        Public Sub New()
            Style = ProgressBarStyle.Marquee
        End Sub
        Public ReadOnly Property Properties As New Repository.RepositoryItemMarqueeProgressBar
        Public Property EditValue As Object
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
    End Enum

    Public Enum ButtonPredefines
        Combo
        Glyph
    End Enum

    Public Class EditorButton
        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        ''' <summary>
        ''' Only the kind and caption are kept here, and every other argument is ignored. The
        ''' DevExpress button keeps them as its width, enabled state, visibility, image, shortcut,
        ''' tooltip and tag.
        ''' </summary>
        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer, ByVal enabled As Boolean, ByVal visible As Boolean, ByVal isLeft As Boolean, ByVal imageLocation As ImageLocation, ByVal image As Image, ByVal shortcut As DevExpress.Utils.KeyShortcut, ByVal appearance As DevExpress.Utils.AppearanceObject, ByVal toolTip As String, ByVal tag As Object, ByVal superTip As DevExpress.Utils.SuperToolTip, ByVal enableImageTransparency As Boolean)
            Me.Kind = kind
            Me.Caption = caption
        End Sub
        Public ReadOnly Property Kind As ButtonPredefines
        Public ReadOnly Property Caption As String
    End Class

    Public Class EditorButtonCollection
        Inherits List(Of EditorButton)
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        Numeric
        RegEx
    End Enum

    ''' <summary>
    ''' Masks are only stored here, and nothing checks typed text against them; the grid reads a
    ''' numeric mask back only to format what a cell shows. DevExpress's masked editors restrict
    ''' what the user can type to the mask.
    ''' </summary>
    Public Class MaskProperties
        Public Property MaskType As MaskType
        Public Property EditMask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property PlaceHolder As Char = "_"c
        Public Property ShowPlaceHolders As Boolean = True
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits List(Of RepositoryItem)
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Public ReadOnly Property Mask As New Global.DevExpress.XtraEditors.Mask.MaskProperties
        Public Property AllowMouseWheel As Boolean = True
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property Buttons As New Global.DevExpress.XtraEditors.Controls.EditorButtonCollection
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem
    End Class

End Namespace
