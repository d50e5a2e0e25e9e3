' Stand-in for the DevExpress WinForms library, written for this project; not DevExpress's code.
' DevExpress.XtraBars: bar items (the commands shown by the ribbon and status bar), the controls
' that show them, the popup container, and the skin-gallery helper.

Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum BarButtonStyle
        [Default]
        Check
    End Enum

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    ''' <summary>
    ''' A command, shown by a control wherever it is linked (ribbon group, quick-access toolbar,
    ''' page header, status bar). Its state may be set from any thread: the value is stored at once
    ''' and the controls showing the item are updated on the UI thread.
    ''' </summary>
    Public Class BarItem
        Inherits Component

        Private _caption As String = ""
        Private _enabled As Boolean = True

        Public Event ItemClick As ItemClickEventHandler
        Friend Event Changed As EventHandler

        Public Property Description As String
        Public Property Hint As String
        Public Property Id As Integer
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property Name As String

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                NotifyChanged()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                NotifyChanged()
            End Set
        End Property

        Friend Sub NotifyChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The user clicked a control showing this item. A disabled item does nothing.</summary>
        Friend Overridable Sub ClickFromView()
            If Enabled Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        ''' <summary>A new control showing this item; a button gets buttonSize.</summary>
        Friend Overridable Function CreateView(buttonSize As Size) As Control
            Return New BarItemButton(Me) With {.Size = buttonSize}
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Private _down As Boolean

        Public Property AllowAllUp As Boolean
        Public Property ButtonStyle As BarButtonStyle
        Public Property GroupIndex As Integer

        ''' <summary>Pressed state, shown by the item's buttons; a click toggles it for a Check button.</summary>
        Public Property Down As Boolean
            Get
                Return _down
            End Get
            Set(value As Boolean)
                _down = value
                NotifyChanged()
            End Set
        End Property

        Friend Overrides Sub ClickFromView()
            If Enabled AndAlso ButtonStyle = BarButtonStyle.Check Then Down = Not Down
            MyBase.ClickFromView()
        End Sub
    End Class

    ''' <summary>A caption shown as text; the app links none, so it is never shown.</summary>
    Public Class BarStaticItem
        Inherits BarItem

        Public Property TextAlignment As StringAlignment
    End Class

    ''' <summary>Items kept together; shown as one button of its own.</summary>
    Public Class BarButtonGroup
        Inherits BarItem

        Public ReadOnly Property ItemLinks As New NotifyingCollection(Of BarItem)()
    End Class

    ''' <summary>A value shown through an editor: with a RepositoryItemProgressBar, a progress bar (0 to 100).</summary>
    Public Class BarEditItem
        Inherits BarItem

        Private _edit As RepositoryItem
        Private _editValue As Object
        Private _width As Integer

        Public Property Edit As RepositoryItem
            Get
                Return _edit
            End Get
            Set(value As RepositoryItem)
                _edit = value
                NotifyChanged()
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                _editValue = value
                NotifyChanged()
            End Set
        End Property

        ''' <summary>Width of the editor in pixels.</summary>
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                NotifyChanged()
            End Set
        End Property

        Friend Overrides Function CreateView(buttonSize As Size) As Control
            Return New BarEditItemView(Me) With {.Height = buttonSize.Height}
        End Function
    End Class

    ''' <summary>A gallery of choices (the app's skin list); shown as a button, its settings are kept.</summary>
    Public Class RibbonGalleryBarItem
        Inherits BarItem

        Public ReadOnly Property Gallery As New GallerySettings()
    End Class

    Public Class GallerySettings
        Friend Sub New()
        End Sub

        Public Property AllowHoverImages As Boolean
        Public ReadOnly Property Appearance As New GalleryAppearance()
        Public Property ColumnCount As Integer
        Public Property FixedHoverImageSize As Boolean
        Public Property ImageSize As Size
        Public Property ItemImageLocation As Locations
        Public Property RowCount As Integer
    End Class

    Public Class GalleryAppearance
        Friend Sub New()
        End Sub

        Public ReadOnly Property ItemCaptionAppearance As New GalleryItemAppearance()
    End Class

    Public Class GalleryItemAppearance
        Friend Sub New()
        End Sub

        Public ReadOnly Property Normal As New AppearanceObject()
    End Class

    ''' <summary>A Panel holding controls for a popup or application-menu pane.</summary>
    Public Class PopupControlContainer
        Inherits Panel
        Implements ISupportInitialize

        Private _borderStyle As BorderStyles

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
            AddHandler Appearance.Changed, AddressOf ApplyAppearance
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property Ribbon As RibbonControl

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder,
                    System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Private Sub ApplyAppearance(sender As Object, e As EventArgs)
            If Appearance.Options.UseBackColor Then BackColor = Appearance.BackColor
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Keeps a control that shows an item in step with the item until the control is disposed.</summary>
    Friend Module ItemViewBinding
        Friend Sub Bind(view As Control, item As BarItem, apply As MethodInvoker)
            Dim update As New UiUpdate(view, apply)
            Dim onChanged As EventHandler = Sub(sender, e) update.Request()
            AddHandler item.Changed, onChanged
            AddHandler view.Disposed, Sub(sender, e) RemoveHandler item.Changed, onChanged
            apply()
        End Sub
    End Module

    ''' <summary>
    ''' The on-screen button of a bar item: Tag is the item, a click raises its ItemClick, and it
    ''' follows the item's Caption, Enabled and Down (pressed: orange with a thick border).
    ''' </summary>
    Friend Class BarItemButton
        Inherits Button

        Private Shared ReadOnly PressedColor As Color = Color.FromArgb(255, 196, 110)
        Private ReadOnly _item As BarItem

        Friend Sub New(item As BarItem)
            _item = item
            Tag = item
            FlatStyle = FlatStyle.Flat
            Bind(Me, item, AddressOf ApplyState)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            _item.ClickFromView()
        End Sub

        Private Sub ApplyState()
            Dim button = TryCast(_item, BarButtonItem)
            Dim down = button IsNot Nothing AndAlso button.Down
            Text = _item.Caption
            Enabled = _item.Enabled
            BackColor = If(down, PressedColor, If(_item.Enabled, Color.White, Color.Gainsboro))
            FlatAppearance.BorderColor = If(down, Color.DarkOrange, Color.DarkGray)
            FlatAppearance.BorderSize = If(down, 2, 1)
        End Sub
    End Class

    ''' <summary>
    ''' The on-screen form of a BarEditItem: a ProgressBar (when its Edit is a
    ''' RepositoryItemProgressBar) followed by a Label with its Caption. The panel, the bar and the
    ''' label all have the item as Tag.
    ''' </summary>
    Friend Class BarEditItemView
        Inherits Panel

        Private Const BarHeight As Integer = 18
        Private ReadOnly _item As BarEditItem
        Private ReadOnly _bar As New ProgressBar()
        Private ReadOnly _label As New Label()
        Private _showBar As Boolean

        Friend Sub New(item As BarEditItem)
            _item = item
            Tag = item
            _bar.Tag = item
            _bar.Minimum = 0
            _bar.Maximum = 100
            _label.Tag = item
            _label.TextAlign = ContentAlignment.MiddleLeft
            Controls.Add(_bar)
            Controls.Add(_label)
            Bind(Me, item, AddressOf ApplyState)
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim labelX = 0
            If _showBar Then
                _bar.SetBounds(0, Math.Max((ClientSize.Height - BarHeight) \ 2, 0), _bar.Width, BarHeight)
                labelX = _bar.Width + 6
            End If
            _label.SetBounds(labelX, 0, Math.Max(ClientSize.Width - labelX, 0), ClientSize.Height)
        End Sub

        Private Sub ApplyState()
            _showBar = TypeOf _item.Edit Is RepositoryItemProgressBar
            _bar.Visible = _showBar
            _bar.Width = If(_item.Width > 0, _item.Width, 100)
            _bar.Value = ToPercent(_item.EditValue)
            _label.Text = _item.Caption
            Enabled = _item.Enabled
            Width = If(_showBar, _bar.Width + 6, 0) + Math.Max(_label.PreferredWidth, 8)
            PerformLayout()
        End Sub

        ''' <summary>The value as a whole percentage: Nothing or a non-number is 0, and it is kept within 0 to 100.</summary>
        Private Shared Function ToPercent(value As Object) As Integer
            Dim number As Double
            If value IsNot Nothing AndAlso Not TypeOf value Is DBNull Then
                Try
                    number = Convert.ToDouble(value, CultureInfo.InvariantCulture)
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                    number = 0
                End Try
            End If
            If Double.IsNaN(number) Then number = 0
            Return CInt(Math.Round(Math.Max(0, Math.Min(100, number))))
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraBars.Helpers

    Public NotInheritable Class SkinHelper
        Private Sub New()
        End Sub

        ''' <summary>Would list the skins in the gallery; there are no skins here, so it stays empty.</summary>
        Public Shared Sub InitSkinGallery(galleryItem As RibbonGalleryBarItem, useDefaults As Boolean)
        End Sub
    End Class

End Namespace
