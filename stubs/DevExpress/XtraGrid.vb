' Stand-in for the DevExpress WinForms library, written for this project; not DevExpress's code.
' DevExpress.XtraGrid: the grid control (a DataGridView in virtual mode), its grid view and
' columns. The export methods of GridControl are in GridExport.vb.

Imports System.Collections
Imports System.ComponentModel
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Shows DataSource (a list, such as a BindingList) through MainView: one column per column of
    ''' the view, one row per list item, each cell read from the item's property named by the
    ''' column's FieldName when it is painted. An IBindingList may change on any thread; the table
    ''' follows on the UI thread.
    ''' </summary>
    Partial Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _table As New DataGridView()
        Private ReadOnly _sync As UiUpdate
        Private _mainView As BaseView
        Private _dataSource As Object
        Private _list As IList
        Private _itemProperties As PropertyDescriptorCollection

        Public Sub New()
            _table.Dock = DockStyle.Fill
            _table.VirtualMode = True
            _table.AllowUserToAddRows = False
            _table.AllowUserToDeleteRows = False
            _table.RowHeadersVisible = False
            _table.BackgroundColor = SystemColors.Window
            AddHandler _table.CellValueNeeded, AddressOf OnCellValueNeeded
            Controls.Add(_table)
            _sync = New UiUpdate(Me, AddressOf SyncTable)
        End Sub

        Public ReadOnly Property ViewCollection As New NotifyingCollection(Of BaseView)()

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                If value IsNot Nothing Then value.GridControl = Me
                PopulateEmptyView()
                RequestSync()
            End Set
        End Property

        ''' <summary>
        ''' The list shown. When set, a main view without columns gets one column per property of
        ''' the list's items (FieldName and Caption are the property name) at once, before the grid
        ''' has a window.
        ''' </summary>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                Dim oldList = TryCast(_list, IBindingList)
                If oldList IsNot Nothing Then RemoveHandler oldList.ListChanged, AddressOf OnListChanged
                _dataSource = value
                _list = If(value Is Nothing, Nothing, TryCast(ListBindingHelper.GetList(value), IList))
                _itemProperties = If(value Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(value))
                Dim newList = TryCast(_list, IBindingList)
                If newList IsNot Nothing Then AddHandler newList.ListChanged, AddressOf OnListChanged
                PopulateEmptyView()
                RequestSync()
            End Set
        End Property

        ''' <summary>A main view without columns gets one per property of the list's items.</summary>
        Private Sub PopulateEmptyView()
            Dim view = TryCast(_mainView, GridView)
            If view IsNot Nothing AndAlso _itemProperties IsNot Nothing AndAlso view.Columns.Count = 0 Then
                view.PopulateColumns(_itemProperties)
            End If
        End Sub

        ''' <summary>Shows the view's columns and the list's rows again (on the UI thread).</summary>
        Friend Sub RequestSync()
            _sync.Request()
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            RequestSync()
        End Sub

        Private Sub SyncTable()
            Dim view = TryCast(_mainView, GridView)
            Dim columns = If(view Is Nothing, New GridColumn() {}, view.Columns.ToArray())
            Dim sameColumns = columns.Length = _table.Columns.Count AndAlso
                Enumerable.Range(0, columns.Length).All(Function(i) _table.Columns(i).Tag Is columns(i))
            If Not sameColumns Then
                _table.RowCount = 0
                _table.Columns.Clear()
                For Each column In columns
                    _table.Columns.Add(New DataGridViewTextBoxColumn() With {
                        .Tag = column, .SortMode = DataGridViewColumnSortMode.NotSortable})
                Next
            End If
            For i = 0 To columns.Length - 1
                _table.Columns(i).Name = columns(i).FieldName
                _table.Columns(i).HeaderText = columns(i).Caption
            Next
            If view IsNot Nothing Then
                _table.ReadOnly = Not view.OptionsBehavior.Editable
                _table.BorderStyle = If(view.BorderStyle = BorderStyles.NoBorder, BorderStyle.None, BorderStyle.FixedSingle)
            End If
            Dim count = If(_list Is Nothing OrElse columns.Length = 0, 0, _list.Count)
            If _table.RowCount <> count Then _table.RowCount = count
            _table.Invalidate()
        End Sub

        Private Sub OnCellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim column = TryCast(_table.Columns(e.ColumnIndex).Tag, GridColumn)
            Dim list = _list
            If column Is Nothing OrElse list Is Nothing Then Return
            Try
                If e.RowIndex < list.Count Then e.Value = CellValue(list(e.RowIndex), column)
            Catch ex As ArgumentOutOfRangeException
                ' The list shrank on another thread; the refresh it posted follows.
            End Try
        End Sub

        ''' <summary>The item's property named by the column's FieldName, or Nothing.</summary>
        Private Function CellValue(item As Object, column As GridColumn) As Object
            Dim properties = _itemProperties
            If properties Is Nothing OrElse String.IsNullOrEmpty(column.FieldName) Then Return Nothing
            Dim [property] = properties.Find(column.FieldName, True)
            Return If([property] Is Nothing, Nothing, [property].GetValue(item))
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            Dim list = TryCast(_list, IBindingList)
            If disposing AndAlso list IsNot Nothing Then RemoveHandler list.ListChanged, AddressOf OnListChanged
            MyBase.Dispose(disposing)
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>A way of showing the data of GridControl.</summary>
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property GridControl As GridControl
        Public Property Name As String

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    ''' <summary>Rows and columns: Columns says which item properties are shown and under which header.</summary>
    Public Class GridView
        Inherits BaseView

        Private _borderStyle As BorderStyles

        Public Sub New()
            OptionsBehavior = New GridBehaviorOptions(Me)
            AddHandler Columns.Changed, AddressOf OnColumnsChanged
        End Sub

        Public ReadOnly Property Columns As New NotifyingCollection(Of GridColumn)()
        Public ReadOnly Property OptionsBehavior As GridBehaviorOptions

        Public Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                NotifyGrid()
            End Set
        End Property

        ''' <summary>One column per item property, FieldName and Caption being the property name.</summary>
        Friend Sub PopulateColumns(properties As PropertyDescriptorCollection)
            Columns.AddRange(properties.Cast(Of PropertyDescriptor)().
                Select(Function(p) New GridColumn() With {.FieldName = p.Name, .Caption = p.Name}).ToArray())
        End Sub

        Friend Sub NotifyGrid()
            If GridControl IsNot Nothing Then GridControl.RequestSync()
        End Sub

        Private Sub OnColumnsChanged(sender As Object, e As EventArgs)
            For Each column In Columns
                column.View = Me
            Next
            NotifyGrid()
        End Sub
    End Class

    Public Class GridBehaviorOptions
        Private ReadOnly _view As GridView
        Private _editable As Boolean = True

        Friend Sub New(view As GridView)
            _view = view
        End Sub

        ''' <summary>False makes the grid read-only.</summary>
        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(value As Boolean)
                _editable = value
                _view.NotifyGrid()
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    ''' <summary>A column of a grid view: the item property it shows and its header text.</summary>
    Public Class GridColumn
        Private _caption As String = ""
        Private _fieldName As String = ""
        Friend View As GridView

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                NotifyView()
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = value
                NotifyView()
            End Set
        End Property

        Private Sub NotifyView()
            If View IsNot Nothing Then View.NotifyGrid()
        End Sub
    End Class

End Namespace
