' Stand-in for the DevExpress libraries, which can't be had here: DevExpress.XtraBars.Ribbon. The ribbon is a
' control docked at the top: a row of page headers (as its ShowPageHeadersMode says) and, for the selected page,
' its groups side by side, each showing its item links as large buttons. Page Text and group Visible show at once.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraBars

Namespace DevExpress.XtraBars.Ribbon

    ''' <summary>
    ''' Imitates the DevExpress ribbon with plain WinForms controls. EndInit builds a header button
    ''' for each page and a panel of bordered group panels that hold the item links' controls. A
    ''' header click shows only that page's panel. A page's Text or a group's Visible reaches these
    ''' controls only after EndInit has set Header and Panel. Unlike DevExpress's RibbonControl, it
    ''' has no SelectedPage property, and its height is fixed at 74 pixels plus the header row.
    ''' </summary>
    Public Enum ShowPageHeadersMode
        [Default]
        ShowOnMultiplePages
        Hide
    End Enum

    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property AllowFormGlass As DevExpress.Utils.DefaultBoolean
        Public Property AutoHideRibbon As Boolean
    End Class

    Public Class RibbonMiniToolbar
        Inherits Component
        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

    Public Class RibbonMiniToolbarCollection
        Inherits List(Of RibbonMiniToolbar)
    End Class

    Public Class RibbonQuickAccessToolbar
        Public Property ShowCustomizeItem As Boolean = True
    End Class

    Public Class RibbonStatusBar
        Inherits Control
        Public Sub New()
            Dock = DockStyle.Bottom
        End Sub
        Public Property Ribbon As RibbonControl
    End Class

    Public Class RibbonPageGroupItemLinkCollection
        Inherits List(Of BarItem)
    End Class

    Public Class RibbonPageGroup
        Inherits Component

        Private GroupVisible As Boolean = True
        Friend Panel As Control
        Public Property Name As String
        Public Property ShowCaptionButton As Boolean = True
        Public ReadOnly Property ItemLinks As New RibbonPageGroupItemLinkCollection

        Public Property Visible As Boolean
            Get
                Return GroupVisible
            End Get
            Set(ByVal value As Boolean)
                GroupVisible = value
                If Panel IsNot Nothing Then Panel.Visible = value
            End Set
        End Property
    End Class

    Public Class RibbonPageGroupCollection
        Inherits List(Of RibbonPageGroup)
    End Class

    Public Class RibbonPage
        Inherits Component

        Private PageText As String = ""
        Friend Header As Control
        Public Property Name As String
        Public ReadOnly Property Groups As New RibbonPageGroupCollection

        Public Property Text As String
            Get
                Return PageText
            End Get
            Set(ByVal value As String)
                PageText = value
                If Header IsNot Nothing Then Header.Text = value
            End Set
        End Property
    End Class

    Public Class RibbonPageCollection
        Inherits List(Of RibbonPage)
    End Class

    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly Headers As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 26}
        Private ReadOnly Bodies As New Dictionary(Of RibbonPage, Control)

        Public Sub New()
            Dock = DockStyle.Top
            Height = 100
        End Sub

        Public Property ApplicationIcon As Bitmap
        Public Property AutoSizeItems As Boolean
        Public Property Controller As BarAndDockingController
        Public Property MaxItemId As Integer
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property ShowToolbarCustomizeItem As Boolean = True
        Public Property StatusBar As RibbonStatusBar
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public ReadOnly Property Items As New RibbonBarItems
        Public ReadOnly Property MiniToolbars As New RibbonMiniToolbarCollection
        Public ReadOnly Property Pages As New RibbonPageCollection
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' Builds the page headers and the pages' groups of item links once the designer has set them.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' Controls are built from Pages, Groups and ItemLinks only here. A page or link added
            ' later stays unseen until EndInit runs again, whereas the DevExpress ribbon shows
            ' such changes at once.
            Controls.Clear()
            Headers.Controls.Clear()
            Bodies.Clear()
            For Each Page In Pages
                Dim Body As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True, .Visible = False}
                For Each Group In Page.Groups
                    Dim GroupPanel As New FlowLayoutPanel With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False, .BorderStyle = BorderStyle.FixedSingle, .Margin = New Padding(2), .Visible = Group.Visible}
                    For Each Item In Group.ItemLinks
                        Dim Link = Item.CreateLinkControl(True)
                        Item.Links.Add(Link)
                        GroupPanel.Controls.Add(Link)
                    Next
                    Group.Panel = GroupPanel
                    Body.Controls.Add(GroupPanel)
                Next
                Dim Header As New Button With {.Text = Page.Text, .AutoSize = True, .FlatStyle = FlatStyle.Flat, .Margin = New Padding(2, 2, 0, 0)}
                Dim Shown = Page
                AddHandler Header.Click, Sub() SelectPage(Shown)
                Page.Header = Header
                Headers.Controls.Add(Header)
                Bodies(Page) = Body
                Controls.Add(Body)
            Next
            Headers.Visible = ShowPageHeadersMode <> ShowPageHeadersMode.Hide AndAlso (ShowPageHeadersMode <> ShowPageHeadersMode.ShowOnMultiplePages OrElse Pages.Count > 1)
            Controls.Add(Headers)
            Height = If(Headers.Visible, Headers.Height, 0) + 74
            If Pages.Count > 0 Then SelectPage(Pages(0))
        End Sub

        Private Sub SelectPage(ByVal Page As RibbonPage)
            For Each Shown In Bodies
                Shown.Value.Visible = Shown.Key Is Page
                Shown.Key.Header.BackColor = If(Shown.Key Is Page, SystemColors.Window, SystemColors.Control)
            Next
        End Sub

        ' Fires the enabled, shown item whose shortcut is these keys.
        Friend Function ProcessShortcut(ByVal keyData As Keys) As Boolean
            For Each Item In Items
                If Item.ItemShortcut IsNot Nothing AndAlso Item.ItemShortcut.Key = keyData AndAlso Item.Enabled AndAlso Item.Visibility = BarItemVisibility.Always Then
                    Item.PerformClick()
                    Return True
                End If
            Next
            Return False
        End Function
    End Class

End Namespace
