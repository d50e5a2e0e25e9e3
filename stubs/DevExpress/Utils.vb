' Stand-in for the DevExpress WinForms library, written for this project; not DevExpress's code.
' DevExpress.Utils: shared enums, appearance settings, the image collection, and the helpers the
' other files use to keep their on-screen controls in step with state set from any thread.

Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Threading
Imports System.Windows.Forms

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Center
    End Enum

    Public Enum Locations
        [Default]
        Top
    End Enum

    ''' <summary>A list whose owner hears of every change, with the AddRange the designers call.</summary>
    Public Class NotifyingCollection(Of T)
        Inherits Collection(Of T)

        Friend Event Changed As EventHandler

        Public Sub AddRange(ParamArray newItems() As T)
            For Each newItem In newItems
                Items.Add(newItem)
            Next
            OnChanged()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub

        Private Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Colours, font and text settings; each Options flag says whether its value applies.</summary>
    Public Class AppearanceObject
        Private _backColor As Color
        Private _borderColor As Color
        Private _font As Font

        Friend Event Changed As EventHandler

        Friend Sub New()
            Options = New AppearanceOptions(Me)
            TextOptions = New TextOptions(Me)
        End Sub

        Public ReadOnly Property Options As AppearanceOptions
        Public ReadOnly Property TextOptions As TextOptions

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                NotifyChanged()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                NotifyChanged()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                NotifyChanged()
            End Set
        End Property

        Friend Sub NotifyChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class AppearanceOptions
        Private ReadOnly _owner As AppearanceObject
        Private _useBackColor As Boolean
        Private _useBorderColor As Boolean
        Private _useFont As Boolean
        Private _useTextOptions As Boolean

        Friend Sub New(owner As AppearanceObject)
            _owner = owner
        End Sub

        Public Property UseBackColor As Boolean
            Get
                Return _useBackColor
            End Get
            Set(value As Boolean)
                _useBackColor = value
                _owner.NotifyChanged()
            End Set
        End Property

        Public Property UseBorderColor As Boolean
            Get
                Return _useBorderColor
            End Get
            Set(value As Boolean)
                _useBorderColor = value
                _owner.NotifyChanged()
            End Set
        End Property

        Public Property UseFont As Boolean
            Get
                Return _useFont
            End Get
            Set(value As Boolean)
                _useFont = value
                _owner.NotifyChanged()
            End Set
        End Property

        Public Property UseTextOptions As Boolean
            Get
                Return _useTextOptions
            End Get
            Set(value As Boolean)
                _useTextOptions = value
                _owner.NotifyChanged()
            End Set
        End Property
    End Class

    Public Class TextOptions
        Private ReadOnly _owner As AppearanceObject
        Private _hAlignment As HorzAlignment

        Friend Sub New(owner As AppearanceObject)
            _owner = owner
        End Sub

        Public Property HAlignment As HorzAlignment
            Get
                Return _hAlignment
            End Get
            Set(value As HorzAlignment)
                _hAlignment = value
                _owner.NotifyChanged()
            End Set
        End Property
    End Class

    ''' <summary>Serialized image data of an ImageCollection; the app only ever assigns Nothing.</summary>
    Public NotInheritable Class ImageCollectionStreamer
    End Class

    ''' <summary>Images for bar items, with their key names.</summary>
    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ImageSize As Size = New Size(16, 16)
        Public Property ImageStream As ImageCollectionStreamer
        Public ReadOnly Property Images As New ImageKeyNames()

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Key names by image index. A name may be set before its image exists.</summary>
    Public Class ImageKeyNames
        Private ReadOnly _names As New Dictionary(Of Integer, String)

        Friend Sub New()
        End Sub

        Public Sub SetKeyName(index As Integer, name As String)
            _names(index) = name
        End Sub
    End Class

    ''' <summary>
    ''' Runs one update of a control on the thread that owns its window. Requested on that thread
    ''' (or before any window exists) it runs at once; requested from another thread it is posted,
    ''' once, however often it is requested before it runs. The update reads the current state, so
    ''' running it once for many requests loses nothing.
    ''' </summary>
    Friend NotInheritable Class UiUpdate
        Private ReadOnly _target As Control
        Private ReadOnly _update As MethodInvoker
        Private _posted As Integer

        Friend Sub New(target As Control, update As MethodInvoker)
            _target = target
            _update = update
        End Sub

        Friend Sub Request()
            If _target.IsDisposed Then Return
            Dim window = WindowOwner()
            If window Is Nothing OrElse Not window.InvokeRequired Then
                _update()
            ElseIf Interlocked.Exchange(_posted, 1) = 0 Then
                Try
                    window.BeginInvoke(New MethodInvoker(AddressOf RunPosted))
                Catch ex As Exception When TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is ObjectDisposedException
                    Interlocked.Exchange(_posted, 0) ' the window went away meanwhile
                End Try
            End If
        End Sub

        Private Sub RunPosted()
            Interlocked.Exchange(_posted, 0)
            If Not _target.IsDisposed Then _update()
        End Sub

        ''' <summary>The control itself or its nearest ancestor that has a window.</summary>
        Private Function WindowOwner() As Control
            Dim control = _target
            While control IsNot Nothing AndAlso Not control.IsHandleCreated
                control = control.Parent
            End While
            Return control
        End Function
    End Class

End Namespace
