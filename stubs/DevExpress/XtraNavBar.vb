' Stand-in for the DevExpress WinForms library, written for this project; not DevExpress's code.
' DevExpress.XtraNavBar: the navigation bar, its groups stacked top to bottom, each a header bar
' and, for a control-container group, the group's container of controls below it.

Imports System.ComponentModel
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraNavBar

    Public Enum NavBarViewKind
        [Default]
        NavigationPane
    End Enum

    Public Enum NavBarGroupStyle
        [Default]
        ControlContainer
    End Enum

    ''' <summary>
    ''' Shows its groups from the top down: a header bar with the group's caption and, when the
    ''' group's style is ControlContainer, its ControlContainer (GroupClientHeight high) below.
    ''' Containers added to Controls but used by no group are hidden.
    ''' </summary>
    Public Class NavBarControl
        Inherits Control
        Implements ISupportInitialize

        Private Const HeaderHeight As Integer = 24
        Private ReadOnly _headers As New Dictionary(Of NavBarGroup, Label)

        Public Sub New()
            BackColor = SystemColors.Window
            AddHandler Groups.Changed, AddressOf OnGroupsChanged
        End Sub

        Public Property ActiveGroup As NavBarGroup
        Public ReadOnly Property Groups As New NotifyingCollection(Of NavBarGroup)()
        Public ReadOnly Property Items As New NotifyingCollection(Of NavBarItem)()
        Public Property LargeImages As Object
        Public ReadOnly Property OptionsNavPane As New NavPaneOptions()
        Public Property PaintStyleKind As NavBarViewKind
        Public Property SmallImages As Object
        Public Property StoreDefaultPaintStyleName As Boolean

        ''' <summary>One header bar per group, in the order of Groups.</summary>
        Private Sub OnGroupsChanged(sender As Object, e As EventArgs)
            For Each header In _headers.Values
                header.Dispose()
            Next
            _headers.Clear()
            For Each group In Groups
                group.Owner = Me
                Dim header As New Label() With {
                    .Tag = group,
                    .BackColor = Color.FromArgb(214, 224, 240),
                    .BorderStyle = BorderStyle.FixedSingle,
                    .TextAlign = ContentAlignment.MiddleLeft,
                    .Font = New Font(Font, FontStyle.Bold)}
                _headers(group) = header
                Controls.Add(header)
            Next
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim clientWidth = ClientSize.Width
            Dim top = 0
            Dim shown As New List(Of NavBarGroupControlContainer)
            For Each group In Groups
                Dim header = _headers(group)
                header.Text = group.Caption
                header.SetBounds(0, top, clientWidth, HeaderHeight)
                top += HeaderHeight
                Dim body = group.ControlContainer
                If group.GroupStyle = NavBarGroupStyle.ControlContainer AndAlso body IsNot Nothing AndAlso Controls.Contains(body) Then
                    Dim bodyHeight = If(group.GroupClientHeight > 0, group.GroupClientHeight, body.Height)
                    body.SetBounds(0, top, clientWidth, bodyHeight)
                    body.Visible = True
                    shown.Add(body)
                    top += bodyHeight
                End If
            Next
            For Each unused In Controls.OfType(Of NavBarGroupControlContainer)().Except(shown)
                unused.Visible = False
            Next
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub
    End Class

    Public Class NavPaneOptions
        Friend Sub New()
        End Sub

        Public Property ExpandedWidth As Integer
    End Class

    ''' <summary>A section of the navigation bar.</summary>
    Public Class NavBarGroup
        Inherits Component

        Private _caption As String = ""
        Private _controlContainer As NavBarGroupControlContainer
        Private _groupClientHeight As Integer
        Private _groupStyle As NavBarGroupStyle
        Friend Owner As NavBarControl

        ''' <summary>
        ''' Expanded is only stored in this stub, and OnLayout shows every control-container group's
        ''' body whether or not its group is expanded; in DevExpress, collapsing a group hides its
        ''' contents under the header.
        ''' </summary>
        Public Property Expanded As Boolean
        ''' <summary>
        ''' Item links are kept here but never drawn, so a group shows only its header and
        ''' container; DevExpress lists a group's item links as clickable items inside the group.
        ''' </summary>
        Public ReadOnly Property ItemLinks As New NotifyingCollection(Of NavBarItemLink)()
        Public Property LargeImage As Image
        Public Property LargeImageIndex As Integer = -1
        Public Property Name As String

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Relayout()
            End Set
        End Property

        Public Property ControlContainer As NavBarGroupControlContainer
            Get
                Return _controlContainer
            End Get
            Set(value As NavBarGroupControlContainer)
                _controlContainer = value
                Relayout()
            End Set
        End Property

        ''' <summary>Height of the group's container.</summary>
        Public Property GroupClientHeight As Integer
            Get
                Return _groupClientHeight
            End Get
            Set(value As Integer)
                _groupClientHeight = value
                Relayout()
            End Set
        End Property

        Public Property GroupStyle As NavBarGroupStyle
            Get
                Return _groupStyle
            End Get
            Set(value As NavBarGroupStyle)
                _groupStyle = value
                Relayout()
            End Set
        End Property

        Private Sub Relayout()
            If Owner IsNot Nothing Then Owner.PerformLayout()
        End Sub
    End Class

    ''' <summary>A Panel of controls shown as the body of a control-container group.</summary>
    Public Class NavBarGroupControlContainer
        Inherits Panel
    End Class

    Public Class NavBarItem
        Inherits Component

        Public ReadOnly Property AppearancePressed As New AppearanceObject()
        Public Property Caption As String
        Public Property Name As String
        Public Property SmallImageIndex As Integer = -1
    End Class

    Public Class NavBarItemLink
        Friend ReadOnly Item As NavBarItem

        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub
    End Class

End Namespace
