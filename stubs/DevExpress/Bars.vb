' Stand-in for the DevExpress libraries, which can't be had here: DevExpress.XtraBars. A bar item shows as a
' WinForms control in each place it is linked (a button, a label for a static item, a text box for an edit
' item); Caption, Enabled and Visibility show at once, and a click raises ItemClick. A BarManager shows each
' visible bar as a strip of its links in the BarDockControl docked on the bar's side.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Right
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        CaptionInMenu
    End Enum

    Public Enum BarLinkUserDefines
        None
        PaintStyle
    End Enum

    Public Enum BarDockStyle
        None
        Top
        Bottom
    End Enum

    Public Enum BarCanDockStyle
        All
        Bottom
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class BarShortcut
        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    Public Class BarItem
        Inherits Component

        Private ItemCaption As String = ""
        Private ItemEnabled As Boolean = True
        Private ItemVisibility As BarItemVisibility = BarItemVisibility.Always
        ' The controls that show this item, one for each place it is linked.
        Friend ReadOnly Links As New List(Of Control)

        Public Event ItemClick As ItemClickEventHandler

        Public Property Name As String
        Public Property Id As Integer
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        Public Property LargeWidth As Integer
        ''' <summary>
        ''' The shortcut is only stored in this stub; no key press raises ItemClick, whereas
        ''' DevExpress runs the item's click when its shortcut is pressed.
        ''' </summary>
        Public Property ItemShortcut As BarShortcut
        ''' <summary>
        ''' Stored but never shown in this stub, unlike DevExpress, which shows the super tip when
        ''' the pointer rests on a link.
        ''' </summary>
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public Property AllowRightClickInMenu As Boolean = True
        Public Property CloseSubMenuOnClick As Boolean = True

        Public Property Caption As String
            Get
                Return ItemCaption
            End Get
            Set(ByVal value As String)
                ItemCaption = value
                For Each Link In Links
                    Link.Text = value
                Next
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return ItemEnabled
            End Get
            Set(ByVal value As Boolean)
                ItemEnabled = value
                For Each Link In Links
                    Link.Enabled = value
                Next
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return ItemVisibility
            End Get
            Set(ByVal value As BarItemVisibility)
                ItemVisibility = value
                For Each Link In Links
                    Link.Visible = value = BarItemVisibility.Always
                Next
            End Set
        End Property

        ' Raises ItemClick as a click on one of the item's links does.
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        ' Makes the control that shows the item in a ribbon group or bar.
        Friend Overridable Function CreateLinkControl(ByVal large As Boolean) As Control
            Dim Link As New Button With {.Text = Caption, .Enabled = Enabled, .Visible = Visibility = BarItemVisibility.Always, .Margin = New Padding(2)}
            If large Then
                Link.Image = LargeGlyph
                Link.TextImageRelation = TextImageRelation.ImageAboveText
                Link.Size = New Size(If(LargeWidth > 0, LargeWidth, 90), 62)
            Else
                Link.Image = Glyph
                Link.TextImageRelation = TextImageRelation.ImageBeforeText
                Link.AutoSize = True
            End If
            AddHandler Link.Click, Sub() PerformClick()
            Return Link
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarLargeButtonItem
        Inherits BarButtonItem
    End Class

    Public Class BarListItem
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Public Property TextAlignment As StringAlignment
        Public Property Alignment As BarItemLinkAlignment

        Friend Overrides Function CreateLinkControl(ByVal large As Boolean) As Control
            Return New Label With {.Text = Caption, .Enabled = Enabled, .Visible = Visibility = BarItemVisibility.Always, .AutoSize = True, .Margin = New Padding(4, 6, 4, 2)}
        End Function
    End Class

    ' An item with an editor (a text box) in its links; EditValue follows what the user types.
    Public Class BarEditItem
        Inherits BarItem

        Private Value As Object
        Public Event EditValueChanged As EventHandler
        ''' <summary>
        ''' The repository item is ignored and every link is a TextBox in this stub, whereas
        ''' DevExpress shows the editor that Edit describes.
        ''' </summary>
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Width As Integer = 50

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(ByVal value As Object)
                If Object.Equals(Me.Value, value) Then Return
                Me.Value = value
                For Each Link In Links
                    Dim Box = TryCast(Link, TextBox)
                    If Box IsNot Nothing Then Box.Text = CStr(value)
                Next
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Overrides Function CreateLinkControl(ByVal large As Boolean) As Control
            Dim Box As New TextBox With {.Text = CStr(EditValue), .Enabled = Enabled, .Visible = Visibility = BarItemVisibility.Always, .Width = Width, .Margin = New Padding(2, 4, 2, 2)}
            AddHandler Box.TextChanged, Sub() EditValue = Box.Text
            Return Box
        End Function
    End Class

    Public Class BarItems
        Inherits List(Of BarItem)
    End Class

    Public Class RibbonBarItems
        Inherits List(Of BarItem)
    End Class

    Public Class LinkPersistInfo
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        ''' <summary>
        ''' userDefine and paintStyle are ignored in this stub; in DevExpress they give the link its
        ''' own paint style, such as CaptionInMenu.
        ''' </summary>
        Public Sub New(ByVal userDefine As BarLinkUserDefines, ByVal item As BarItem, ByVal paintStyle As BarItemPaintStyle)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
    End Class

    Public Class LinksInfo
        Inherits List(Of LinkPersistInfo)
    End Class

    Public Class BarOptions
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
    End Class

    Public Class Bar
        Public Property BarName As String
        Public Property Text As String
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle
        Public Property CanDockStyle As BarCanDockStyle
        Public Property Visible As Boolean = True
        Public ReadOnly Property OptionsBar As New BarOptions
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
    End Class

    Public Class Bars
        Inherits List(Of Bar)
    End Class

    ' The area on one side of the form where the bars docked there are shown.
    Public Class BarDockControl
        Inherits Panel
        Public Sub New()
            AutoSize = True
            AutoSizeMode = AutoSizeMode.GrowAndShrink
        End Sub
    End Class

    Public Class BarDockControls
        Inherits List(Of BarDockControl)
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property Bars As New Bars
        Public ReadOnly Property DockControls As New BarDockControls
        Public ReadOnly Property Items As New BarItems
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Public Property Form As Control
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property MaxItemId As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' Puts each visible bar, as a strip of its links, in the dock control on its side.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' Links are made only here, so bars or links added after EndInit never appear, unlike
            ' DevExpress, which updates the bars when they change.
            For Each ThisBar In Bars
                Dim Side = If(ThisBar.DockStyle = BarDockStyle.Bottom, DockStyle.Bottom, DockStyle.Top)
                Dim DockArea = DockControls.Find(Function(d) d.Dock = Side)
                If Not ThisBar.Visible OrElse DockArea Is Nothing Then Continue For
                Dim Strip As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = ThisBar.OptionsBar.MultiLine}
                For Each Info In ThisBar.LinksPersistInfo
                    Dim Link = Info.Item.CreateLinkControl(TypeOf Info.Item Is BarLargeButtonItem)
                    If Info.BeginGroup Then Link.Margin = New Padding(Link.Margin.Left + 8, Link.Margin.Top, Link.Margin.Right, Link.Margin.Bottom)
                    Info.Item.Links.Add(Link)
                    Strip.Controls.Add(Link)
                Next
                DockArea.Controls.Add(Strip)
            Next
        End Sub
    End Class

    Public Class BarManagerAppearances
        Public Property ItemsFont As Font
    End Class

    Public Class BarManagerProperties
        Public Property AllowLinkLighting As Boolean = True
    End Class

    Public Class BarAndDockingController
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property AppearancesBar As New BarManagerAppearances
        Public ReadOnly Property PropertiesBar As New BarManagerProperties
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        ''' <summary>
        ''' Nothing from LookAndFeel, AppearancesBar or PropertiesBar is applied in this stub;
        ''' DevExpress applies them to the bars that use the controller.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
