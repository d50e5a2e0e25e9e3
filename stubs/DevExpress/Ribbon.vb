' Stand-in for the DevExpress WinForms library, written for this project; not DevExpress's code.
' DevExpress.XtraBars.Ribbon: the ribbon (a strip of quick-access and page-header buttons above a
' TabControl with one tab per page and a box of buttons per group), the status bar, the ribbon
' form and the application menu.

Imports System.ComponentModel
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars.Ribbon

    ''' <summary>
    ''' This stub has only these two styles, while DevExpress's RibbonControlStyle also has others,
    ''' such as Office2007 and Office2013.
    ''' </summary>
    Public Enum RibbonControlStyle
        [Default]
        Office2010
    End Enum

    ''' <summary>A form meant to hold a ribbon; Ribbon and StatusBar are only references to them.</summary>
    Public Class RibbonForm
        Inherits XtraForm

        ''' <summary>
        ''' Here Ribbon only stores a reference, while DevExpress's RibbonForm draws the linked
        ''' ribbon into the form's title bar.
        ''' </summary>
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property AllowFormGlass As DefaultBoolean
    End Class

    ''' <summary>
    ''' Shows its pages as tabs, each page's groups left to right as boxes, and each linked item as
    ''' a button (see BarItem). Quick-access toolbar links are shown at the left of a strip above the
    ''' tabs and page-header links at its right. Everything shown is rebuilt when pages, groups or
    ''' links change; between BeginInit and EndInit that waits for EndInit.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly GroupButtonSize As New Size(56, 44)
        Private Shared ReadOnly StripButtonSize As New Size(40, 24)

        Private ReadOnly _strip As New Panel()
        Private ReadOnly _tabs As New TabControl()
        Private ReadOnly _headerViews As New List(Of Control)
        Private ReadOnly _build As UiUpdate
        Private _initializing As Boolean

        Public Sub New()
            Dock = DockStyle.Top
            Height = 150
            _strip.Dock = DockStyle.Top
            _strip.Height = StripButtonSize.Height + 4
            _tabs.Dock = DockStyle.Fill
            _tabs.SizeMode = TabSizeMode.Fixed
            _tabs.ItemSize = New Size(90, 22)
            Controls.Add(_tabs)
            Controls.Add(_strip)
            _build = New UiUpdate(Me, AddressOf Build)
            AddHandler _strip.Layout, AddressOf LayoutStrip
            AddHandler Pages.Changed, AddressOf OnPagesChanged
            AddHandler PageHeaderItemLinks.Changed, AddressOf OnLinksChanged
            AddHandler Toolbar.ItemLinks.Changed, AddressOf OnLinksChanged
        End Sub

        ''' <summary>
        ''' ApplicationButtonDropDownControl, ApplicationButtonText, Images and LargeImages are only
        ''' stored here and nothing in Build reads them, while DevExpress uses them for the
        ''' application button and for item images.
        ''' </summary>
        Public Property ApplicationButtonDropDownControl As Object
        Public Property ApplicationButtonText As String
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem()
        Public Property Images As Object
        Public ReadOnly Property Items As New NotifyingCollection(Of BarItem)()
        Public Property LargeImages As Object
        Public Property MaxItemId As Integer
        Public ReadOnly Property PageHeaderItemLinks As New NotifyingCollection(Of BarItem)()
        Public ReadOnly Property Pages As New NotifyingCollection(Of RibbonPage)()
        Public ReadOnly Property RepositoryItems As New NotifyingCollection(Of RepositoryItem)()
        Public Property RibbonStyle As RibbonControlStyle
        Public Property StatusBar As RibbonStatusBar
        Public ReadOnly Property Toolbar As New RibbonToolbar()

        ''' <summary>Pages, groups or links changed: show them again (after EndInit while initializing).</summary>
        Friend Sub StructureChanged()
            If Not _initializing Then _build.Request()
        End Sub

        Private Sub OnPagesChanged(sender As Object, e As EventArgs)
            For Each page In Pages
                page.Owner = Me
            Next
            StructureChanged()
        End Sub

        Private Sub OnLinksChanged(sender As Object, e As EventArgs)
            StructureChanged()
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            _build.Request()
        End Sub

        ''' <summary>
        ''' Build shows pages as ordinary TabControl tabs and groups as GroupBox controls of
        ''' fixed-size buttons, while DevExpress paints its own ribbon.
        ''' </summary>
        Private Sub Build()
            Dim selected = _tabs.SelectedIndex
            SuspendLayout()
            Dim oldStrip = _strip.Controls.Cast(Of Control)().ToArray()
            _strip.Controls.Clear()
            _headerViews.Clear()
            Dim oldPages = _tabs.TabPages.Cast(Of TabPage)().ToArray()
            _tabs.TabPages.Clear()
            For Each oldView In oldStrip.Concat(oldPages)
                oldView.Dispose()
            Next

            For Each item In Toolbar.ItemLinks
                _strip.Controls.Add(item.CreateView(StripButtonSize))
            Next
            For Each item In PageHeaderItemLinks
                Dim view = item.CreateView(StripButtonSize)
                _headerViews.Add(view)
                _strip.Controls.Add(view)
            Next

            For Each page In Pages
                Dim tab As New TabPage(page.Text) With {.Tag = page}
                Dim boxX = 4
                For Each group In page.Groups
                    Dim box As New GroupBox() With {.Text = group.Text, .Tag = group}
                    Dim x = 6
                    For Each item In group.ItemLinks
                        Dim view = item.CreateView(GroupButtonSize)
                        view.Location = New Point(x, 16)
                        box.Controls.Add(view)
                        x += view.Width + 4
                    Next
                    box.Bounds = New Rectangle(boxX, 2, Math.Max(x + 2, 40), GroupButtonSize.Height + 24)
                    tab.Controls.Add(box)
                    boxX += box.Width + 4
                Next
                _tabs.TabPages.Add(tab)
            Next
            If selected >= 0 AndAlso selected < _tabs.TabCount Then _tabs.SelectedIndex = selected
            ResumeLayout()
            _strip.PerformLayout()
        End Sub

        ''' <summary>Toolbar buttons from the left edge of the strip, page-header buttons against its right edge.</summary>
        Private Sub LayoutStrip(sender As Object, e As LayoutEventArgs)
            Dim leftX = 2
            Dim rightX = _strip.ClientSize.Width - 2
            For Each view As Control In _strip.Controls
                If _headerViews.Contains(view) Then Continue For
                view.Location = New Point(leftX, 2)
                leftX += view.Width + 2
            Next
            For i = _headerViews.Count - 1 To 0 Step -1
                rightX -= _headerViews(i).Width
                _headerViews(i).Location = New Point(rightX, 2)
                rightX -= 2
            Next
        End Sub
    End Class

    Public Class RibbonToolbar
        Friend Sub New()
        End Sub

        Public ReadOnly Property ItemLinks As New NotifyingCollection(Of BarItem)()
    End Class

    ''' <summary>A tab of the ribbon.</summary>
    Public Class RibbonPage
        Inherits Component

        Private _text As String = ""
        Friend Owner As RibbonControl

        Public Sub New()
            AddHandler Groups.Changed, AddressOf OnGroupsChanged
        End Sub

        Public ReadOnly Property Groups As New NotifyingCollection(Of RibbonPageGroup)()
        Public Property Name As String

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                NotifyOwner()
            End Set
        End Property

        Friend Sub NotifyOwner()
            If Owner IsNot Nothing Then Owner.StructureChanged()
        End Sub

        Private Sub OnGroupsChanged(sender As Object, e As EventArgs)
            For Each group In Groups
                group.Owner = Me
            Next
            NotifyOwner()
        End Sub
    End Class

    ''' <summary>A box of buttons on a ribbon page, one per linked item.</summary>
    Public Class RibbonPageGroup
        Inherits Component

        Private _text As String = ""
        Friend Owner As RibbonPage

        Public Sub New()
            AddHandler ItemLinks.Changed, AddressOf OnLinksChanged
        End Sub

        Public ReadOnly Property ItemLinks As New NotifyingCollection(Of BarItem)()
        Public Property Name As String

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If Owner IsNot Nothing Then Owner.NotifyOwner()
            End Set
        End Property

        Private Sub OnLinksChanged(sender As Object, e As EventArgs)
            If Owner IsNot Nothing Then Owner.NotifyOwner()
        End Sub
    End Class

    ''' <summary>A bar at the bottom of the form showing its linked items left to right.</summary>
    Public Class RibbonStatusBar
        Inherits Control

        Private ReadOnly _build As UiUpdate

        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 31
            BackColor = SystemColors.ControlLight
            _build = New UiUpdate(Me, AddressOf Build)
            AddHandler ItemLinks.Changed, AddressOf OnLinksChanged
        End Sub

        Public ReadOnly Property ItemLinks As New NotifyingCollection(Of BarItem)()
        Public Property Ribbon As RibbonControl

        Private Sub OnLinksChanged(sender As Object, e As EventArgs)
            _build.Request()
        End Sub

        Private Sub Build()
            Dim old = Controls.Cast(Of Control)().ToArray()
            Controls.Clear()
            For Each view In old
                view.Dispose()
            Next
            For Each item In ItemLinks
                Controls.Add(item.CreateView(New Size(56, ItemHeight)))
            Next
            PerformLayout()
        End Sub

        Private ReadOnly Property ItemHeight As Integer
            Get
                Return Math.Max(ClientSize.Height - 6, 16)
            End Get
        End Property

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim x = 4
            For Each view As Control In Controls
                view.SetBounds(x, 3, view.Width, ItemHeight)
                x += view.Width + 6
            Next
        End Sub
    End Class

    ''' <summary>The menu of the ribbon's application button; it only keeps its settings.</summary>
    Public Class ApplicationMenu
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property BottomPaneControlContainer As PopupControlContainer
        Public Property Name As String
        Public Property Ribbon As RibbonControl
        Public Property RightPaneControlContainer As PopupControlContainer
        Public Property ShowRightPane As Boolean

        ''' <summary>
        ''' Both init methods are empty, and this menu never opens. DevExpress's ApplicationMenu
        ''' shows a popup from the ribbon's application button.
        ''' </summary>
        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
