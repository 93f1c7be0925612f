' Stand-in for DevExpress.XtraGrid of the DevExpress WinForms suite, which can't be had here: the grid control,
' its summary items, level tree and view registrators. GridControl is a Panel that shows its MainView's rows in
' a DataGridView (with a footer for the view's summaries) and, when its LevelTree names a relation, the focused
' row's detail rows in a second one below; its embedded navigator is a tool strip under them. The views
' (XtraGrid.Views.vb, XtraGrid.BandedGrid.vb) hold the data logic; the DataGridView only shows and edits what
' they give. Written from the program's calls; members that only set appearance are plain properties.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Registrator
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Base.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Shows and edits the rows of DataSource (a BindingSource, or any list with DataMember)
    ''' through its MainView; a LevelTree node adds the focused row's detail rows below.
    ''' </summary>
    Public Class GridControl
        Inherits Panel
        Implements ISupportInitialize, XtraPrinting.IPrintable

        ''' <summary>The handle of no row.</summary>
        Public Const InvalidRowHandle As Integer = Integer.MinValue
        ''' <summary>The handle of the row in which a new row is entered.</summary>
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1

        Private _initializing As Boolean
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _mainView As BaseView
        Private _availableViews As InfoCollection
        Private ReadOnly _mainHost As New GridViewHost
        Private _detailHost As GridViewHost
        Private _useEmbeddedNavigator As Boolean

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Controls.Add(_mainHost)
            Controls.Add(EmbeddedNavigator)
            AddHandler _mainHost.Table.DoubleClick, Sub(sender, e) OnDoubleClick(e)
        End Sub

        Public ReadOnly Property ViewCollection As New ViewCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public ReadOnly Property LevelTree As New GridLevelNode
        Public ReadOnly Property EmbeddedNavigator As New ControlNavigator
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property ShowOnlyPredefinedDetails As Boolean
        Public Property ToolTipController As ToolTipController

        Public Property UseEmbeddedNavigator As Boolean
            Get
                Return _useEmbeddedNavigator
            End Get
            Set(ByVal value As Boolean)
                _useEmbeddedNavigator = value
                EmbeddedNavigator.Visible = value
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                Bind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(ByVal value As String)
                _dataMember = If(value, "")
                Bind()
            End Set
        End Property

        ''' <summary>The view that shows the rows; when none is given, the default view is made.</summary>
        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(ByVal value As BaseView)
                _mainView = value
                If value IsNot Nothing Then value.GridControl = Me
                Bind()
            End Set
        End Property

        ''' <summary>The kinds of view this grid can make, by name.</summary>
        Public ReadOnly Property AvailableViews As InfoCollection
            Get
                If _availableViews Is Nothing Then
                    _availableViews = New InfoCollection
                    RegisterAvailableViewsCore(_availableViews)
                End If
                Return _availableViews
            End Get
        End Property

        Protected Overridable Sub RegisterAvailableViewsCore(ByVal collection As InfoCollection)
            collection.Add(New GridInfoRegistrator)
            collection.Add(New BandedGridInfoRegistrator)
        End Sub

        Protected Overridable Function CreateDefaultView() As BaseView
            Return CreateView("GridView")
        End Function

        ''' <summary>A new view of the registered kind, or Nothing.</summary>
        Public Function CreateView(ByVal name As String) As BaseView
            Dim registrator As BaseInfoRegistrator = AvailableViews(name)
            Return If(registrator Is Nothing, Nothing, registrator.CreateView(Me))
        End Function

        ''' <summary>The rows as a BindingSource: the DataSource itself when it is one.</summary>
        Private Function CreateSource() As BindingSource
            If TypeOf _dataSource Is BindingSource AndAlso _dataMember = "" Then Return DirectCast(_dataSource, BindingSource)
            If _dataSource Is Nothing Then Return New BindingSource
            Return New BindingSource(_dataSource, _dataMember)
        End Function

        ''' <summary>Hands the rows to the main view and, for a level tree, the detail rows to its template view.</summary>
        Private Sub Bind()
            If _initializing Then Return
            If _mainView Is Nothing Then
                _mainView = CreateDefaultView()
                _mainView.GridControl = Me
            End If
            Dim main As ColumnView = TryCast(_mainView, ColumnView)
            If main Is Nothing Then Return
            Dim source As BindingSource = CreateSource()
            main.Attach(_mainHost, source)
            EmbeddedNavigator.Follow(_mainHost)

            BindDetail(source)
        End Sub

        ''' <summary>The first level's template view shows the focused row's rows of its relation, once the rows are ready.</summary>
        Private Sub BindDetail(ByVal source As BindingSource)
            Dim node As GridLevelNode = If(LevelTree.Nodes.Count > 0, LevelTree.Nodes(0), Nothing)
            Dim detail As ColumnView = If(node Is Nothing, Nothing, TryCast(node.LevelTemplate, ColumnView))
            If detail Is Nothing OrElse node.RelationName = "" OrElse _detailHost IsNot Nothing Then Return
            Dim initializing As ISupportInitializeNotification = source
            If Not initializing.IsInitialized Then
                AddHandler initializing.Initialized, Sub(sender, e) BindDetail(source)
                Return
            End If
            _detailHost = New GridViewHost With {.Dock = DockStyle.Bottom, .Height = Math.Max(Height \ 2, 120)}
            Controls.Add(New Splitter With {.Dock = DockStyle.Bottom})
            Controls.Add(_detailHost)
            EmbeddedNavigator.SendToBack()
            ' Set by its properties: Mono's BindingSource made with its data source in the constructor never follows the parent row.
            Dim detailSource As New BindingSource With {.DataSource = source, .DataMember = node.RelationName}
            ' Nor does it read its rows again when the parent list is left empty (filtered), keeping the last parent row's rows.
            AddHandler source.ListChanged, Sub(sender, e) If e.ListChangedType = ListChangedType.Reset AndAlso source.Count = 0 Then DirectCast(detailSource, ISupportInitialize).EndInit()
            detail.Attach(_detailHost, detailSource)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Bind()
        End Sub

        ''' <summary>A report prints the grid through its main view's print info.</summary>
        Private Sub CreateArea(ByVal areaName As String, ByVal graph As XtraPrinting.IBrickGraphics) Implements XtraPrinting.IPrintable.CreateArea
            _mainView?.CreatePrintInfo().CreateArea(areaName, graph)
        End Sub
    End Class

    ''' <summary>
    ''' The embedded record navigator, under the grid when UseEmbeddedNavigator is set: its buttons
    ''' move the focus of the view last entered (the main view at first), delete its focused row or
    ''' end the row's edit, and its text tells the focused record and the count in TextStringFormat.
    ''' </summary>
    Public Class ControlNavigator
        Inherits ToolStrip

        Private ReadOnly _position As New ToolStripLabel
        Private _host As GridViewHost

        Public Sub New()
            MyBase.New()
            Dock = DockStyle.Bottom
            GripStyle = ToolStripGripStyle.Hidden
            Visible = False
            Items.Add(New ToolStripButton("|<", Nothing, Sub(sender, e) MoveTo(Function(handle) 0)) With {.ToolTipText = "First"})
            Items.Add(New ToolStripButton("<", Nothing, Sub(sender, e) MoveTo(Function(handle) handle - 1)) With {.ToolTipText = "Previous"})
            Items.Add(New ToolStripButton(">", Nothing, Sub(sender, e) MoveTo(Function(handle) handle + 1)) With {.ToolTipText = "Next"})
            Items.Add(New ToolStripButton(">|", Nothing, Sub(sender, e) MoveTo(Function(handle) Integer.MaxValue)) With {.ToolTipText = "Last"})
            Items.Add(New ToolStripButton("-", Nothing, Sub(sender, e) _host?.DeleteFocusedRow()) With {.ToolTipText = "Delete"})
            Items.Add(New ToolStripButton("✓", Nothing, Sub(sender, e) _host?.EndRowEdit()) With {.ToolTipText = "End Edit"})
            Items.Add(_position)
        End Sub

        Public Property TextStringFormat As String = "Record {0} of {1}"

        ''' <summary>Focuses the row that target gives for the focused one (the first, when none is), within the rows.</summary>
        Private Sub MoveTo(ByVal target As Func(Of Integer, Integer))
            Dim view As ColumnView = _host?.View
            If view IsNot Nothing AndAlso view.RowCount > 0 Then view.FocusedRowHandle = Math.Max(0, Math.Min(target(Math.Max(view.FocusedRowHandle, 0)), view.RowCount - 1))
        End Sub

        ''' <summary>Works on the view this host shows from now on.</summary>
        Friend Sub Follow(ByVal host As GridViewHost)
            _host = host
            ShowPosition(host)
        End Sub

        ''' <summary>Shows the focused record (0 for the new item row) and the count of the view worked on, when this host shows it.</summary>
        Friend Sub ShowPosition(ByVal host As GridViewHost)
            If host Is _host AndAlso host.View IsNot Nothing Then _position.Text = String.Format(TextStringFormat, Math.Max(host.View.FocusedRowHandle + 1, 0), host.View.RowCount)
        End Sub
    End Class

    Public Class ViewCollection
        Inherits Collection(Of BaseView)

        Public Sub AddRange(ByVal views As BaseView())
            For Each view As BaseView In views
                Add(view)
            Next
        End Sub
    End Class

    ''' <summary>A level of the grid: the template view that shows a relation's detail rows.</summary>
    Public Class GridLevelNode
        Public Property LevelTemplate As BaseView
        Public Property RelationName As String = ""
        Public ReadOnly Property Nodes As New GridLevelNodeCollection
    End Class

    Public Class GridLevelNodeCollection
        Inherits Collection(Of GridLevelNode)

        Public Sub AddRange(ByVal nodes As GridLevelNode())
            For Each node As GridLevelNode In nodes
                Add(node)
            Next
        End Sub
    End Class

#Region "Summary items"
    ''' <summary>
    ''' A summary of a column's values: Sum, or Custom, which the view's CustomSummaryCalculate
    ''' works out. DisplayFormat formats the value ("{0:c2}"); a format without a placeholder is
    ''' shown as it is.
    ''' </summary>
    Public Class GridSummaryItem
        Private _summaryType As SummaryItemType
        Private _fieldName As String
        Private _displayFormat As String
        Private _collection As GridSummaryItemCollection

        Public Sub New()
            Me.New(SummaryItemType.None, "", "")
        End Sub

        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            _summaryType = summaryType
            _fieldName = If(fieldName, "")
            _displayFormat = If(displayFormat, "")
        End Sub

        Public Property Tag As Object

        ''' <summary>The collection that holds this item.</summary>
        Public Property Collection As GridSummaryItemCollection
            Get
                Return _collection
            End Get
            Friend Set(ByVal value As GridSummaryItemCollection)
                _collection = value
            End Set
        End Property

        Public Property SummaryType As SummaryItemType
            Get
                Return _summaryType
            End Get
            Set(ByVal value As SummaryItemType)
                _summaryType = value
                Collection?.OnChanged()
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(ByVal value As String)
                _fieldName = If(value, "")
                Collection?.OnChanged()
            End Set
        End Property

        Public Property DisplayFormat As String
            Get
                Return _displayFormat
            End Get
            Set(ByVal value As String)
                _displayFormat = If(value, "")
                Collection?.OnChanged()
            End Set
        End Property
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        Public Sub New(ByVal summaryType As SummaryItemType)
            MyBase.New(summaryType, "", "")
        End Sub

        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub

        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String, ByVal tag As Object)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.Tag = tag
        End Sub
    End Class

    ''' <summary>A summary shown in group footers; this grid does not group, so it is kept only.</summary>
    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem

        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal showInGroupColumnFooter As GridColumn, ByVal displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

    ''' <summary>Summary items that tell their owner when they, or the list, change.</summary>
    Public Class GridSummaryItemCollection
        Inherits Collection(Of GridSummaryItem)

        Friend Event Changed As EventHandler

        Public Sub AddRange(ByVal summaryItems As GridSummaryItem())
            For Each item As GridSummaryItem In summaryItems
                Add(item)
            Next
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridSummaryItem)
            MyBase.InsertItem(index, item)
            item.Collection = Me
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As GridSummaryItem)
            Me(index).Collection = Nothing
            MyBase.SetItem(index, item)
            item.Collection = Me
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).Collection = Nothing
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each item As GridSummaryItem In Me
                item.Collection = Nothing
            Next
            MyBase.ClearItems()
            OnChanged()
        End Sub
    End Class

    ''' <summary>The summary items of one column; the footer shows one line for each.</summary>
    Public Class GridColumnSummaryItemCollection
        Inherits GridSummaryItemCollection
    End Class

    Public Class GridGroupSummaryItemCollection
        Inherits GridSummaryItemCollection
    End Class
#End Region

#Region "The grid's display: a DataGridView and the footer"
    ''' <summary>
    ''' Shows one view: a DataGridView in virtual mode whose rows and cells the view gives, with the
    ''' new item row on top or at the bottom, in-place editors for columns with a ColumnEdit, and a
    ''' footer that draws the view's summaries. Changes to rows or columns made while the
    ''' DataGridView is inside one of its own events are applied after that event.
    ''' </summary>
    Friend Class GridViewHost
        Inherits Panel

        Friend ReadOnly Table As New GridTable
        Private ReadOnly _footer As New FooterPanel(Me)
        Private _view As ColumnView
        Private ReadOnly _columns As New List(Of GridColumn)
        Private ReadOnly _editors As New Dictionary(Of RepositoryItem, Control)
        Private _editor As Control
        Private _editorColumn As GridColumn
        Private _editorHandle As Integer
        Private _editorValue As Object
        Private _syncing As Integer
        Private _eventDepth As Integer
        Private _columnsPending As Boolean
        Private _rowsPending As Boolean

        Public Sub New()
            Dock = DockStyle.Fill
            Table.Host = Me
            With Table
                .Dock = DockStyle.Fill
                .VirtualMode = True
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToResizeRows = False
                .AutoGenerateColumns = False
                .MultiSelect = False
                .SelectionMode = DataGridViewSelectionMode.CellSelect
                .RowHeadersWidth = 24
                .BackgroundColor = SystemColors.Window
            End With
            Controls.Add(Table)
            Controls.Add(_footer)
            AddHandler Table.CellValueNeeded, AddressOf Table_CellValueNeeded
            AddHandler Table.CellValuePushed, AddressOf Table_CellValuePushed
            AddHandler Table.CellBeginEdit, AddressOf Table_CellBeginEdit
            AddHandler Table.CurrentCellDirtyStateChanged, AddressOf Table_CurrentCellDirtyStateChanged
            AddHandler Table.CurrentCellChanged, AddressOf Table_CurrentCellChanged
            AddHandler Table.RowValidating, AddressOf Table_RowValidating
            AddHandler Table.CellClick, AddressOf Table_CellClick
            AddHandler Table.CellErrorTextNeeded, AddressOf Table_CellErrorTextNeeded
            ' A value the cell can't take is told, as DevExpress's grid tells an invalid value, and the cell stays in edit.
            AddHandler Table.DataError, Sub(sender, e) If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 Then MessageBox.Show(e.Exception.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            AddHandler Table.Enter, Sub(sender, e) Navigator?.Follow(Me)
            ' Leaving the grid ends the focused row's edit, as leaving the row does: Windows' DataGridView validates its row then, Mono's doesn't.
            AddHandler Table.Leave, Sub(sender, e) EndRowEdit()
            AddHandler Table.Scroll, Sub(sender, e) _footer.Invalidate()
            AddHandler Table.ColumnWidthChanged, Sub(sender, e) _footer.Invalidate()
        End Sub

        Friend ReadOnly Property View As ColumnView
            Get
                Return _view
            End Get
        End Property

        Private ReadOnly Property Navigator As ControlNavigator
            Get
                Return TryCast(Parent, GridControl)?.EmbeddedNavigator
            End Get
        End Property

        Friend Sub Attach(ByVal view As ColumnView)
            _view = view
            RefreshColumns()
        End Sub

#Region "Row indexes and handles"
        Private ReadOnly Property NewItemOnTop As Boolean
            Get
                Return _view.ShowsNewItemRow AndAlso _view.NewItemRowOnTop
            End Get
        End Property

        Private Function HandleOf(ByVal rowIndex As Integer) As Integer
            If Not _view.ShowsNewItemRow Then Return rowIndex
            If _view.NewItemRowOnTop Then Return If(rowIndex = 0, GridControl.NewItemRowHandle, rowIndex - 1)
            Return If(rowIndex = _view.RowCount, GridControl.NewItemRowHandle, rowIndex)
        End Function

        Private Function IndexOf(ByVal rowHandle As Integer) As Integer
            If rowHandle = GridControl.NewItemRowHandle Then
                If Not _view.ShowsNewItemRow Then Return -1
                Return If(_view.NewItemRowOnTop, 0, _view.RowCount)
            End If
            If rowHandle < 0 Then Return -1
            Return If(NewItemOnTop, rowHandle + 1, rowHandle)
        End Function
#End Region

#Region "Refreshing"
        ''' <summary>Rebuilds the columns from the view's visible columns, then the rows.</summary>
        Friend Sub RefreshColumns()
            If _eventDepth > 0 Then
                Defer(_columnsPending)
                Return
            End If
            CloseEditor(False)
            _syncing += 1
            Try
                Table.Columns.Clear()
                _columns.Clear()
                If _view Is Nothing OrElse _view.IsInitializing Then Return
                For Each column As GridColumn In _view.GetVisibleColumns()
                    Dim tableColumn As DataGridViewColumn
                    If TypeOf column.ColumnEdit Is RepositoryItemCheckEdit OrElse (column.ColumnEdit Is Nothing AndAlso _view.GetColumnType(column) Is GetType(Boolean)) Then
                        tableColumn = New DataGridViewCheckBoxColumn
                    Else
                        tableColumn = New DataGridViewTextBoxColumn
                        tableColumn.ValueType = _view.GetColumnType(column)
                    End If
                    tableColumn.HeaderText = If(column.Caption <> "", column.Caption, column.FieldName)
                    tableColumn.ToolTipText = column.ToolTip
                    tableColumn.SortMode = DataGridViewColumnSortMode.NotSortable
                    tableColumn.ReadOnly = Not _view.CanEdit(column)
                    tableColumn.MinimumWidth = Math.Max(column.MinWidth, 2)
                    If column.Width > 0 Then tableColumn.Width = Math.Max(column.Width, tableColumn.MinimumWidth)
                    If column.DisplayFormat.FormatString <> "" Then tableColumn.DefaultCellStyle.Format = column.DisplayFormat.FormatString
                    If column.AppearanceCell.Options.UseBackColor Then tableColumn.DefaultCellStyle.BackColor = column.AppearanceCell.BackColor
                    Table.Columns.Add(tableColumn)
                    _columns.Add(column)
                Next
            Finally
                _syncing -= 1
            End Try
            RefreshRows()
        End Sub

        ''' <summary>Sets the row count from the view, repaints the cells and the footer, and shows the focused cell.</summary>
        Friend Sub RefreshRows()
            If _eventDepth > 0 Then
                Defer(_rowsPending)
                Return
            End If
            If _view Is Nothing Then Return
            _syncing += 1
            Try
                Dim count As Integer = If(_columns.Count = 0, 0, _view.RowCount + If(_view.ShowsNewItemRow, 1, 0))
                If Table.RowCount <> count Then Table.RowCount = count
                Table.Invalidate()
                _footer.UpdateHeight()
                _footer.Invalidate()
            Finally
                _syncing -= 1
            End Try
            SyncCurrentCell()
        End Sub

        Friend Sub RefreshFooter()
            _footer.UpdateHeight()
            _footer.Invalidate()
        End Sub

        ''' <summary>Repaints the cells and the footer after values changed.</summary>
        Friend Sub Repaint()
            Table.Invalidate()
            RefreshFooter()
        End Sub

        Private Sub Defer(ByRef pending As Boolean)
            pending = True
            If IsHandleCreated Then
                BeginInvoke(New MethodInvoker(AddressOf ApplyPending))
            End If
        End Sub

        Private Sub ApplyPending()
            If _eventDepth > 0 Then Return
            Dim columns As Boolean = _columnsPending
            Dim rows As Boolean = _rowsPending
            _columnsPending = False
            _rowsPending = False
            If columns Then
                RefreshColumns()
            ElseIf rows Then
                RefreshRows()
            End If
        End Sub

        ''' <summary>Puts the DataGridView's current cell on the view's focused row and column.</summary>
        Friend Sub SyncCurrentCell()
            Navigator?.ShowPosition(Me)
            If _eventDepth > 0 OrElse _view Is Nothing OrElse _columns.Count = 0 Then Return
            Dim rowIndex As Integer = IndexOf(_view.FocusedRowHandle)
            If rowIndex < 0 OrElse rowIndex >= Table.RowCount Then Return
            Dim columnIndex As Integer = _columns.IndexOf(_view.FocusedColumn)
            If columnIndex < 0 Then columnIndex = If(Table.CurrentCell Is Nothing, 0, Table.CurrentCell.ColumnIndex)
            If Table.CurrentCell IsNot Nothing AndAlso Table.CurrentCell.RowIndex = rowIndex AndAlso Table.CurrentCell.ColumnIndex = columnIndex Then Return
            _syncing += 1
            Try
                Table.CurrentCell = Table(columnIndex, rowIndex)
            Catch ex As InvalidOperationException
                ' The cell can't take the focus now (the table is not shown); the view keeps its focus.
            Finally
                _syncing -= 1
            End Try
        End Sub
#End Region

#Region "DataGridView events"
        Private Sub Table_CellValueNeeded(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs)
            If e.ColumnIndex >= _columns.Count Then Return
            e.Value = _view.GetRowCellDisplayValue(HandleOf(e.RowIndex), _columns(e.ColumnIndex))
        End Sub

        Private Sub Table_CellValuePushed(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs)
            _eventDepth += 1
            Try
                _view.PostEditorValue(HandleOf(e.RowIndex), _columns(e.ColumnIndex), e.Value)
            Finally
                EndEvent()
            End Try
        End Sub

        Private Sub Table_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs)
            Dim column As GridColumn = _columns(e.ColumnIndex)
            If column.ColumnEdit IsNot Nothing AndAlso Not TypeOf column.ColumnEdit Is RepositoryItemCheckEdit Then
                e.Cancel = True
                ShowEditor(HandleOf(e.RowIndex), column, Table.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False))
            End If
        End Sub

        ''' <summary>A check box posts its value as soon as it is clicked.</summary>
        Private Sub Table_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Table.IsCurrentCellDirty AndAlso TypeOf Table.CurrentCell Is DataGridViewCheckBoxCell Then
                Table.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

        Private Sub Table_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _syncing > 0 OrElse Table.CurrentCell Is Nothing Then Return
            CloseEditor(True)
            _eventDepth += 1
            Try
                _view.FocusedColumn = _columns(Table.CurrentCell.ColumnIndex)
                _view.FocusedRowHandle = HandleOf(Table.CurrentCell.RowIndex)
            Finally
                EndEvent()
            End Try
        End Sub

        ''' <summary>Leaving a row validates it; an invalid row keeps the focus.</summary>
        Private Sub Table_RowValidating(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs)
            If _syncing > 0 Then Return
            CloseEditor(True)
            _eventDepth += 1
            Try
                If Not _view.ValidateFocusedRow() Then e.Cancel = True
            Finally
                EndEvent()
            End Try
        End Sub

        Private Sub Table_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            _eventDepth += 1
            Try
                _view.OnRowCellClick(HandleOf(e.RowIndex), _columns(e.ColumnIndex))
            Finally
                EndEvent()
            End Try
        End Sub

        Private Sub Table_CellErrorTextNeeded(ByVal sender As Object, ByVal e As DataGridViewCellErrorTextNeededEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.ColumnIndex >= _columns.Count Then Return
            If HandleOf(e.RowIndex) = _view.FocusedRowHandle Then e.ErrorText = _view.GetColumnError(_columns(e.ColumnIndex))
        End Sub

        Private Sub EndEvent()
            _eventDepth -= 1
            If _eventDepth = 0 AndAlso (_columnsPending OrElse _rowsPending) AndAlso Not IsHandleCreated Then ApplyPending()
        End Sub
#End Region

#Region "In-place editors"
        ''' <summary>Shows the column's editor over the cell, holding the cell's value.</summary>
        Friend Sub ShowEditor(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal bounds As Rectangle)
            CloseEditor(True)
            Dim item As RepositoryItem = column.ColumnEdit
            Dim editor As Control = Nothing
            If Not _editors.TryGetValue(item, editor) Then
                editor = item.CreateEditor()
                If editor Is Nothing Then Return
                editor.Visible = False
                AddHandler editor.Leave, Sub(sender, e) CloseEditor(True, False)
                _editors(item) = editor
                item.EditValueChangedLocked = True
                Try
                    Table.Controls.Add(editor)
                Finally
                    item.EditValueChangedLocked = False
                End Try
            End If
            ' The editor binds its list when it is shown; none of that, nor the cell's value, is a change by the user.
            item.EditValueChangedLocked = True
            Try
                editor.Bounds = bounds
                editor.Visible = True
                editor.CreateControl()
                ' Mono's list control binds its list when its binding context is set, not when it is first read.
                editor.BindingContext = Table.BindingContext
                If editor.BindingContext Is Nothing Then Return ' an editor off the form shows nothing
                editor.BringToFront()
                editor.Focus()
                CObj(editor).EditValue = _view.GetRowCellValue(rowHandle, column)
                _editorValue = CObj(editor).EditValue
            Finally
                item.EditValueChangedLocked = False
            End Try
            _editor = editor
            _editorColumn = column
            _editorHandle = rowHandle
        End Sub

        ''' <summary>Drops the edit of the cell, which would otherwise go to the row after, and deletes the view's focused row.</summary>
        Friend Sub DeleteFocusedRow()
            Table.CancelEdit()
            CloseEditor(False)
            _view?.DeleteSelectedRows()
        End Sub

        ''' <summary>Posts the cell being edited and ends the view's focused row, as leaving the row does; False when the row stays invalid.</summary>
        Friend Function EndRowEdit() As Boolean
            Table.EndEdit()
            CloseEditor(True)
            Return _view Is Nothing OrElse _view.ValidateFocusedRow()
        End Function

        ''' <summary>Hides the editor, giving the keyboard back to the table unless the editor is leaving for another control; with post, a value the user changed goes to the cell first.</summary>
        Friend Sub CloseEditor(ByVal post As Boolean, Optional ByVal keyboard As Boolean = True)
            Dim editor As Control = _editor
            If editor Is Nothing Then Return
            _editor = Nothing
            Dim value As Object = CObj(editor).EditValue
            Dim unchanged As Boolean = If(value Is Nothing OrElse IsDBNull(value), _editorValue Is Nothing OrElse IsDBNull(_editorValue), value.Equals(_editorValue))
            If post AndAlso Not unchanged Then _view.PostEditorValue(_editorHandle, _editorColumn, value)
            If keyboard AndAlso editor.ContainsFocus Then Table.Focus() ' on Mono a hidden control keeps the focus
            editor.Visible = False
        End Sub
#End Region

        ''' <summary>The table; the first cell it takes when it is made or bound is not a move of the view's focus.</summary>
        Friend Class GridTable
            Inherits DataGridView

            Friend Host As GridViewHost

            Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
                Host._syncing += 1
                Try
                    MyBase.OnHandleCreated(e)
                Finally
                    Host._syncing -= 1
                End Try
                Host.SyncCurrentCell()
            End Sub

            Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
                Host._syncing += 1
                Try
                    MyBase.OnBindingContextChanged(e)
                Finally
                    Host._syncing -= 1
                End Try
                Host.SyncCurrentCell()
            End Sub

            ''' <summary>Enter in the new item row moves to its next cell, as DevExpress's grid does; in its last cell it ends the new row and, the row valid, goes back to the first cell for the next.</summary>
            Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
                If e.KeyData <> Keys.Enter OrElse CurrentCell Is Nothing OrElse Host.HandleOf(CurrentCell.RowIndex) <> GridControl.NewItemRowHandle Then Return MyBase.ProcessDataGridViewKey(e)
                Focus() ' from the cell's editor, if one is open: leaving, it posts its value
                If CurrentCell.ColumnIndex < ColumnCount - 1 Then Return ProcessTabKey(Keys.Tab)
                If Host.EndRowEdit() Then CurrentCell = Me(0, CurrentCell.RowIndex)
                Return True
            End Function
        End Class

        ''' <summary>The footer under the table: one line for each summary item of the tallest column.</summary>
        Private Class FooterPanel
            Inherits Panel

            Private Const LINE_HEIGHT As Integer = 18
            Private ReadOnly _host As GridViewHost

            Public Sub New(ByVal host As GridViewHost)
                _host = host
                Dock = DockStyle.Bottom
                Height = 0
                DoubleBuffered = True
            End Sub

            Private ReadOnly Property FooterView As GridView
                Get
                    Dim view As GridView = TryCast(_host._view, GridView)
                    Return If(view IsNot Nothing AndAlso view.OptionsView.ShowFooter, view, Nothing)
                End Get
            End Property

            Public Sub UpdateHeight()
                Dim lines As Integer = 0
                If FooterView IsNot Nothing Then
                    lines = 1
                    For Each column As GridColumn In _host._columns
                        lines = Math.Max(lines, column.Summary.Count)
                    Next
                End If
                If Height <> lines * LINE_HEIGHT Then Height = lines * LINE_HEIGHT
            End Sub

            ''' <summary>Draws each summary cell, letting CustomDrawFooterCell draw it first.</summary>
            Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
                MyBase.OnPaint(e)
                Dim view As GridView = FooterView
                If view Is Nothing Then Return
                Dim cache As New Utils.Drawing.GraphicsCache(e.Graphics)
                For i As Integer = 0 To _host._columns.Count - 1
                    Dim column As GridColumn = _host._columns(i)
                    Dim cell As Rectangle = _host.Table.GetColumnDisplayRectangle(i, False)
                    If cell.Width = 0 Then Continue For
                    Dim items As New List(Of GridSummaryItem)(column.Summary)
                    For line As Integer = 0 To items.Count - 1
                        Dim bounds As New Rectangle(cell.X, line * LINE_HEIGHT, cell.Width, LINE_HEIGHT)
                        Dim args As New FooterCellCustomDrawEventArgs(cache, bounds, view.CopyFooterAppearance(), column,
                                                                      New XtraGrid.Drawing.FooterCellInfoArgs(view.GetSummaryDisplayText(items(line), column)))
                        view.OnCustomDrawFooterCell(args)
                        If Not args.Handled Then
                            args.Appearance.DrawBackground(cache, bounds)
                            args.Appearance.DrawString(cache, args.Info.DisplayText, bounds)
                        End If
                    Next
                Next
                UpdateHeight()
            End Sub
        End Class
    End Class
#End Region

End Namespace

Namespace DevExpress.XtraGrid.Drawing

    ''' <summary>What a footer cell shows.</summary>
    Public Class FooterCellInfoArgs
        Public Sub New(ByVal displayText As String)
            Me.DisplayText = displayText
        End Sub

        Public Property DisplayText As String
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Registrator

    ''' <summary>Makes one kind of view, found by its ViewName in GridControl.AvailableViews.</summary>
    Public MustInherit Class BaseInfoRegistrator
        Public MustOverride ReadOnly Property ViewName As String
        Public MustOverride Function CreateView(ByVal grid As GridControl) As BaseView
        Public MustOverride Function CreateViewInfo(ByVal view As BaseView) As BaseViewInfo
    End Class

    Public Class GridInfoRegistrator
        Inherits BaseInfoRegistrator

        Public Overrides ReadOnly Property ViewName As String
            Get
                Return "GridView"
            End Get
        End Property

        Public Overrides Function CreateView(ByVal grid As GridControl) As BaseView
            Return New GridView(grid)
        End Function

        Public Overrides Function CreateViewInfo(ByVal view As BaseView) As BaseViewInfo
            Return New BaseViewInfo(view)
        End Function
    End Class

    Public Class BandedGridInfoRegistrator
        Inherits GridInfoRegistrator

        Public Overrides ReadOnly Property ViewName As String
            Get
                Return "BandedGridView"
            End Get
        End Property

        Public Overrides Function CreateView(ByVal grid As GridControl) As BaseView
            Return New Views.BandedGrid.BandedGridView(grid)
        End Function

        Public Overrides Function CreateViewInfo(ByVal view As BaseView) As BaseViewInfo
            Return New Views.BandedGrid.ViewInfo.BandedGridViewInfo(DirectCast(view, Views.BandedGrid.BandedGridView))
        End Function
    End Class

    ''' <summary>The registered kinds of view, found by name.</summary>
    Public Class InfoCollection
        Inherits Collection(Of BaseInfoRegistrator)

        Default Public Overloads ReadOnly Property Item(ByVal viewName As String) As BaseInfoRegistrator
            Get
                For Each registrator As BaseInfoRegistrator In Me
                    If registrator.ViewName = viewName Then Return registrator
                Next
                Return Nothing
            End Get
        End Property
    End Class

End Namespace
