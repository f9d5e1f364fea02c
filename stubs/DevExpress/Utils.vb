' Stand-in for the DevExpress libraries, which can't be had here: DevExpress.Utils (all but PointFloat),
' DevExpress.Data, LookAndFeel, Skins, UserSkins and XtraSplashScreen. Appearances, images, tool tips, skins and
' look-and-feel are only stored; SplashScreen is a plain Form.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.Utils

    ''' <summary>
    ''' Imitates types of DevExpress.Utils, Data, LookAndFeel, Skins, UserSkins and XtraSplashScreen
    ''' that mostly just store what is set. Several enums have fewer members than the library's;
    ''' HorzAlignment, for instance, has no Near here.
    ''' </summary>
    Public Enum DefaultBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Center
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
    End Enum

    Public Enum HKeyPrefix
        [Default]
        Show
    End Enum

    Public Enum FormatType
        None
        Numeric
    End Enum

    Public Class FormatInfo
        Public Property FormatType As FormatType
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
        Public Property HotkeyPrefix As HKeyPrefix
    End Class

    Public Class AppearanceObject
        Public Property Font As Font
        Public Property ForeColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class AppearanceObjectEx
        Inherits AppearanceObject
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class ToolTipItem
        Public Property Text As String
    End Class

    Public Class ToolTipItemCollection
        Inherits List(Of ToolTipItem)
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New ToolTipItemCollection
    End Class

    Public Class KeyShortcut
        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    ' The serialized images of an ImageCollection; the resources here hold none.
    Public Class ImageCollectionStreamer
    End Class

    Public Class ImageCollectionImages
        Inherits List(Of Image)
        Private ReadOnly Keys As New Dictionary(Of Integer, String)
        Public Sub SetKeyName(ByVal index As Integer, ByVal name As String)
            Keys(index) = name
        End Sub
    End Class

    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property Images As New ImageCollectionImages
        Public Property ImageSize As Size = New Size(16, 16)
        Public Property ImageStream As ImageCollectionStreamer
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum SummaryItemType
        Sum
        Count
        Custom
    End Enum

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property UseDefaultLookAndFeel As Boolean = True
        ''' <summary>
        ''' Only records the name, whereas DevExpress's SetSkinStyle also repaints the skinned
        ''' controls.
        ''' </summary>
        Public Sub SetSkinStyle(ByVal skinName As String)
            Me.SkinName = skinName
        End Sub
    End Class

End Namespace

Namespace DevExpress.Skins

    Public NotInheritable Class SkinManager
        ''' <summary>
        ''' Does nothing here, whereas DevExpress's EnableFormSkins makes forms draw their title
        ''' bars in the skin.
        ''' </summary>
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class

End Namespace

Namespace DevExpress.UserSkins

    Public NotInheritable Class BonusSkins
        Public Shared Sub Register()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraSplashScreen

    ' A splash form shown by the program itself; commands sent to it are handled by the derived form.
    Public Class SplashScreen
        Inherits Form
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
        End Sub
        Public Overridable Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)
        End Sub
    End Class

End Namespace
