' Stand-in for DevExpress.XtraGrid.Views (Base and Grid) and DevExpress.XtraGrid.Columns of the DevExpress
' WinForms suite, which can't be had here: the views that hold a grid's rows, columns, focus, new item row,
' validation, unbound columns and summaries, with their event arguments and options. The GridControl shows what
' they hold. Written from the program's calls; members that only set appearance are plain properties.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>A view of a grid's data.</summary>
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _initializing As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal grid As GridControl)
            GridControl = grid
        End Sub

        Public Property GridControl As GridControl
        Public Property Name As String = ""
        Public Property ViewCaption As String = ""

        Friend ReadOnly Property IsInitializing As Boolean
            Get
                Return _initializing
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            OnEndInit()
        End Sub

        Friend Overridable Sub OnEndInit()
        End Sub

        ''' <summary>What prints the view; a view of its own kind may print in its own way.</summary>
        Protected Overridable Function CreatePrintInfoInstance(ByVal args As Printing.PrintInfoArgs) As Printing.BaseViewPrintInfo
            Return New Printing.BaseViewPrintInfo(args)
        End Function

        Friend Function CreatePrintInfo() As Printing.BaseViewPrintInfo
            Return CreatePrintInfoInstance(New Printing.PrintInfoArgs(Me))
        End Function
    End Class

    ''' <summary>
    ''' A view of rows and columns over a BindingSource. Row handles 0, 1, ... are the rows that
    ''' pass ActiveFilterString, in list order; GridControl.NewItemRowHandle is the row being added.
    ''' A new row is begun (and InitNewRow raised) when a value is set in the new item row, and it
    ''' joins the rows when the focus leaves it and ValidateRow has found no error. Edits of the
    ''' focused row stay pending until the focus moves or leaves the grid, the list is reset, or
    ''' the BindingSource ends the edit: the focused row is the BindingSource's current row.
    ''' </summary>
    Public Class ColumnView
        Inherits BaseView

        Private ReadOnly _columns As GridColumnCollection
        Private _host As GridViewHost
        Private _source As BindingSource
        Private _properties As PropertyDescriptorCollection
        Private ReadOnly _rows As New List(Of Object)
        Private _newRow As Object
        Private _addingNew As Boolean
        Private _focused As Integer = XtraGrid.GridControl.InvalidRowHandle
        Private _focusedRow As Object
        Private _focusedColumn As GridColumn
        Private _modified As Boolean
        Private ReadOnly _columnErrors As New Dictionary(Of GridColumn, String)
        Private _activeFilterString As String = ""
        Private _filter As GridExpression
        Private _unboundDepth As Integer

        Public Sub New()
            _columns = CreateColumnCollection()
        End Sub

        Public Sub New(ByVal grid As GridControl)
            MyBase.New(grid)
            _columns = CreateColumnCollection()
        End Sub

        Protected Overridable Function CreateColumnCollection() As GridColumnCollection
            Return New GridColumnCollection(Me)
        End Function

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public Event InitNewRow(ByVal sender As Object, ByVal e As InitNewRowEventArgs)
        Public Event ValidateRow(ByVal sender As Object, ByVal e As ValidateRowEventArgs)
        Public Event InvalidRowException(ByVal sender As Object, ByVal e As InvalidRowExceptionEventArgs)
        Public Event FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)
        Public Event CustomUnboundColumnData(ByVal sender As Object, ByVal e As CustomColumnDataEventArgs)
        Public Event ValidatingEditor(ByVal sender As Object, ByVal e As BaseContainerValidateEditorEventArgs)

#Region "Binding"
        ''' <summary>Shows the view in the host, over the rows of the source.</summary>
        Friend Sub Attach(ByVal host As GridViewHost, ByVal source As BindingSource)
            If _source IsNot source Then
                If _source IsNot Nothing Then RemoveHandler _source.ListChanged, AddressOf Source_ListChanged
                _source = source
                _properties = Nothing
                _newRow = Nothing
                AddHandler _source.ListChanged, AddressOf Source_ListChanged
            End If
            _host = host
            host.Attach(Me)
            RebuildRows()
        End Sub

        Friend Overrides Sub OnEndInit()
            _host?.RefreshColumns()
        End Sub

        Private ReadOnly Property Properties As PropertyDescriptorCollection
            Get
                If _properties Is Nothing AndAlso _source IsNot Nothing Then _properties = _source.GetItemProperties(Nothing)
                Return _properties
            End Get
        End Property

        Private Function FindProperty(ByVal fieldName As String) As PropertyDescriptor
            Return Properties?.Find(fieldName, True)
        End Function

        Private Sub Source_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If _addingNew Then Return
            If e.ListChangedType <> ListChangedType.ItemChanged AndAlso e.ListChangedType <> ListChangedType.ItemAdded AndAlso
               e.ListChangedType <> ListChangedType.ItemDeleted AndAlso e.ListChangedType <> ListChangedType.ItemMoved Then _properties = Nothing
            ' A new row that the list itself has ended (the form's BindingSource.EndEdit) or dropped is no longer new.
            If _newRow IsNot Nothing Then
                Dim rowView As DataRowView = TryCast(_newRow, DataRowView)
                If _source.IndexOf(_newRow) < 0 OrElse (rowView IsNot Nothing AndAlso Not rowView.IsNew) Then
                    _newRow = Nothing
                    _modified = False
                End If
            End If
            ' A reset, or a new list under the source, takes the rows again: a pending edit is ended first, as leaving its row does.
            If (e.ListChangedType = ListChangedType.Reset OrElse e.ListChangedType = ListChangedType.PropertyDescriptorChanged) AndAlso _modified Then ValidateFocusedRow()
            RebuildRows()
        End Sub

        ''' <summary>Takes the rows that pass the filter again, keeping the focus on the same row.</summary>
        Private Sub RebuildRows()
            _rows.Clear()
            If _source IsNot Nothing Then
                For i As Integer = 0 To _source.Count - 1
                    Dim row As Object = _source(i)
                    If row Is _newRow Then Continue For
                    If _filter IsNot Nothing AndAlso Not GridExpression.IsTrue(_filter.Evaluate(Function(field) FieldValue(row, field))) Then Continue For
                    _rows.Add(row)
                Next
            End If
            Dim target As Integer = _focused
            If _focused <> XtraGrid.GridControl.NewItemRowHandle Then
                Dim found As Integer = -1
                For handle As Integer = 0 To _rows.Count - 1
                    If _focusedRow IsNot Nothing AndAlso _rows(handle) Is _focusedRow Then found = handle
                Next
                If found >= 0 Then
                    target = found
                ElseIf _rows.Count = 0 Then
                    target = XtraGrid.GridControl.InvalidRowHandle
                ElseIf _focused = XtraGrid.GridControl.InvalidRowHandle Then
                    target = 0
                Else
                    target = Math.Min(_focused, _rows.Count - 1)
                End If
            End If
            OnDataChanged()
            If target <> _focused Then
                SetFocus(target)
            Else
                _focusedRow = GetRow(_focused)
            End If
            _host?.RefreshRows()
        End Sub

        ''' <summary>The number of rows shown, the new item row aside.</summary>
        Friend ReadOnly Property RowCount As Integer
            Get
                Return _rows.Count
            End Get
        End Property

        Friend Function GetRow(ByVal rowHandle As Integer) As Object
            If rowHandle = XtraGrid.GridControl.NewItemRowHandle Then Return _newRow
            If rowHandle >= 0 AndAlso rowHandle < _rows.Count Then Return _rows(rowHandle)
            Return Nothing
        End Function

        ''' <summary>Summaries and the cells shown depend on the rows: a change repaints them.</summary>
        Friend Overridable Sub OnDataChanged()
            _host?.Repaint()
        End Sub

        Friend Sub OnColumnsChanged()
            OnDataChanged()
            _host?.RefreshColumns()
        End Sub
#End Region

#Region "Layout"
        ''' <summary>The columns shown, in order: those Visible, by VisibleIndex.</summary>
        Friend Overridable Function GetVisibleColumns() As List(Of GridColumn)
            Dim visible As New List(Of GridColumn)
            For Each column As GridColumn In _columns
                If column.Visible Then visible.Add(column)
            Next
            Return visible.OrderBy(Function(column) column.Order).ToList()
        End Function

        Friend Overridable ReadOnly Property ShowsNewItemRow As Boolean
            Get
                Return False
            End Get
        End Property

        Friend Overridable ReadOnly Property NewItemRowOnTop As Boolean
            Get
                Return False
            End Get
        End Property

        Friend Overridable Function CanEdit(ByVal column As GridColumn) As Boolean
            Return Not column.OptionsColumn.ReadOnly AndAlso column.UnboundType = UnboundColumnType.Bound
        End Function

        ''' <summary>The type of the column's values, for the cells that edit them.</summary>
        Friend Function GetColumnType(ByVal column As GridColumn) As Type
            If column.UnboundType = UnboundColumnType.Decimal Then Return GetType(Decimal)
            Dim field As PropertyDescriptor = FindProperty(column.FieldName)
            If field Is Nothing Then Return GetType(Object)
            Return If(Nullable.GetUnderlyingType(field.PropertyType), field.PropertyType)
        End Function
#End Region

#Region "Focus"
        Public Property FocusedRowHandle As Integer
            Get
                Return _focused
            End Get
            Set(ByVal value As Integer)
                MoveFocus(value)
            End Set
        End Property

        Public Property FocusedColumn As GridColumn
            Get
                Return _focusedColumn
            End Get
            Set(ByVal value As GridColumn)
                _focusedColumn = value
                _host?.SyncCurrentCell()
            End Set
        End Property

        ''' <summary>Moves the focus after the row it leaves has passed validation; False when it stays.</summary>
        Private Function MoveFocus(ByVal rowHandle As Integer) As Boolean
            If rowHandle = _focused Then Return True
            If Not ValidateFocusedRow() Then Return False
            ' The row just ended may be the one the focus goes to.
            If rowHandle <> XtraGrid.GridControl.NewItemRowHandle AndAlso rowHandle <> XtraGrid.GridControl.InvalidRowHandle AndAlso
               (rowHandle < 0 OrElse rowHandle >= _rows.Count) Then Return False
            SetFocus(rowHandle)
            Return True
        End Function

        Private Sub SetFocus(ByVal rowHandle As Integer)
            Dim previous As Integer = _focused
            _focused = rowHandle
            _focusedRow = GetRow(rowHandle)
            _modified = False
            _columnErrors.Clear()
            If rowHandle >= 0 AndAlso _source.Position <> _source.IndexOf(_rows(rowHandle)) Then _source.Position = _source.IndexOf(_rows(rowHandle))
            _host?.SyncCurrentCell()
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(previous, rowHandle))
        End Sub
#End Region

#Region "Cells"
        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn) As Object
            Dim row As Object = GetRow(rowHandle)
            If row Is Nothing OrElse column Is Nothing Then Return Nothing
            Return GetValue(row, column)
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            Dim row As Object = GetRow(rowHandle)
            If row Is Nothing Then Return Nothing
            Return GetValue(row, fieldName)
        End Function

        Private Function GetValue(ByVal row As Object, ByVal column As GridColumn) As Object
            If column.UnboundType <> UnboundColumnType.Bound Then Return GetUnboundValue(row, column)
            Return FindProperty(column.FieldName)?.GetValue(row)
        End Function

        Private Function GetValue(ByVal row As Object, ByVal fieldName As String) As Object
            Dim column As GridColumn = _columns(fieldName)
            If column IsNot Nothing Then Return GetValue(row, column)
            Return FindProperty(fieldName)?.GetValue(row)
        End Function

        ''' <summary>A field's value for an expression: DBNull becomes Nothing.</summary>
        Private Function FieldValue(ByVal row As Object, ByVal fieldName As String) As Object
            Dim value As Object = GetValue(row, fieldName)
            Return If(IsDBNull(value), Nothing, value)
        End Function

        ''' <summary>
        ''' An unbound column's value: its UnboundExpression worked out over the row, or, without
        ''' one, what CustomUnboundColumnData gives.
        ''' </summary>
        Private Function GetUnboundValue(ByVal row As Object, ByVal column As GridColumn) As Object
            ' An expression that refers back to its own column has no value.
            If _unboundDepth > 16 Then Return Nothing
            _unboundDepth += 1
            Try
                Dim value As Object
                If column.UnboundExpression <> "" Then
                    value = GridExpression.Parse(column.UnboundExpression).Evaluate(Function(field) FieldValue(row, field))
                Else
                    Dim e As New CustomColumnDataEventArgs(column, _source.IndexOf(row), Nothing, True)
                    RaiseEvent CustomUnboundColumnData(Me, e)
                    value = e.Value
                End If
                If value Is Nothing OrElse IsDBNull(value) Then Return Nothing
                If column.UnboundType = UnboundColumnType.Decimal Then Return Convert.ToDecimal(value)
                Return value
            Finally
                _unboundDepth -= 1
            End Try
        End Function

        ''' <summary>What a cell shows: a lookup's display text, the editor's NullText for an empty value.</summary>
        Friend Function GetRowCellDisplayValue(ByVal rowHandle As Integer, ByVal column As GridColumn) As Object
            Dim value As Object = GetRowCellValue(rowHandle, column)
            Dim editor As RepositoryItem = column.ColumnEdit
            If value Is Nothing OrElse IsDBNull(value) Then
                Return If(editor Is Nothing OrElse TypeOf editor Is RepositoryItemCheckEdit, Nothing, editor.NullText)
            End If
            Dim lookup As RepositoryItemLookUpEdit = TryCast(editor, RepositoryItemLookUpEdit)
            If lookup IsNot Nothing Then
                Dim item As Object = lookup.GetDataSourceRowByKeyValue(value)
                If item IsNot Nothing Then Return TypeDescriptor.GetProperties(item).Find(lookup.DisplayMember, True)?.GetValue(item)
            End If
            Return value
        End Function

        ''' <summary>A cell's text: what it shows, in the column's DisplayFormat.</summary>
        Friend Function GetRowCellDisplayText(ByVal rowHandle As Integer, ByVal column As GridColumn) As String
            Dim value As Object = GetRowCellDisplayValue(rowHandle, column)
            Dim formattable As IFormattable = TryCast(value, IFormattable)
            If formattable IsNot Nothing AndAlso column.DisplayFormat.FormatString <> "" Then Return formattable.ToString(column.DisplayFormat.FormatString, Nothing)
            Return Convert.ToString(value)
        End Function

        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            If column Is Nothing OrElse column.UnboundType <> UnboundColumnType.Bound Then Return
            SetRowCellValue(rowHandle, column.FieldName, value)
        End Sub

        ''' <summary>
        ''' Sets a field of a row. In the new item row this begins the new row; in the focused row
        ''' the edit stays pending until the row is left.
        ''' </summary>
        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String, ByVal value As Object)
            Dim row As Object = If(rowHandle = XtraGrid.GridControl.NewItemRowHandle, BeginNewRow(), GetRow(rowHandle))
            Dim field As PropertyDescriptor = FindProperty(fieldName)
            If row Is Nothing OrElse field Is Nothing Then Return
            If rowHandle = _focused Then
                If Not _modified Then TryCast(row, IEditableObject)?.BeginEdit()
                _modified = True
            End If
            If value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = "") Then
                value = If(TypeOf row Is DataRowView, DBNull.Value, Nothing)
            End If
            field.SetValue(row, value)
            OnDataChanged()
        End Sub

        ''' <summary>An editor's value for a cell: ValidatingEditor may refuse it.</summary>
        Friend Sub PostEditorValue(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            Dim e As New BaseContainerValidateEditorEventArgs(value)
            RaiseEvent ValidatingEditor(Me, e)
            If e.Valid Then SetRowCellValue(rowHandle, column, e.Value)
        End Sub

        ''' <summary>Marks a cell of the focused row as wrong; ValidateRow uses it to refuse the row.</summary>
        Public Sub SetColumnError(ByVal column As GridColumn, ByVal errorText As String)
            If column Is Nothing Then Return
            If String.IsNullOrEmpty(errorText) Then
                _columnErrors.Remove(column)
            Else
                _columnErrors(column) = errorText
            End If
            _host?.Table.Invalidate()
        End Sub

        Friend Function GetColumnError(ByVal column As GridColumn) As String
            Dim text As String = Nothing
            _columnErrors.TryGetValue(column, text)
            Return If(text, "")
        End Function

        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            Return TryCast(GetRow(rowHandle), DataRowView)?.Row
        End Function

        ''' <summary>The handle of the row at this index of the data source, or InvalidRowHandle.</summary>
        Public Function GetRowHandle(ByVal listSourceRowIndex As Integer) As Integer
            If _newRow IsNot Nothing AndAlso listSourceRowIndex = _source.IndexOf(_newRow) Then Return XtraGrid.GridControl.NewItemRowHandle
            Dim handle As Integer = If(listSourceRowIndex >= 0 AndAlso listSourceRowIndex < _source.Count, _rows.IndexOf(_source(listSourceRowIndex)), -1)
            Return If(handle < 0, XtraGrid.GridControl.InvalidRowHandle, handle)
        End Function
#End Region

#Region "New rows, validation, deleting"
        ''' <summary>Adds the new row to the list (focusing the new item row first) and raises InitNewRow.</summary>
        Private Function BeginNewRow() As Object
            If _newRow IsNot Nothing Then Return _newRow
            If Not MoveFocus(XtraGrid.GridControl.NewItemRowHandle) Then Return Nothing
            _addingNew = True
            Try
                _newRow = _source.AddNew()
            Finally
                _addingNew = False
            End Try
            _modified = True
            _focusedRow = _newRow
            RebuildRows()
            RaiseEvent InitNewRow(Me, New InitNewRowEventArgs(XtraGrid.GridControl.NewItemRowHandle))
            Return _newRow
        End Function

        ''' <summary>
        ''' Validates the focused row if it was changed: ValidateRow, and with an error or a column
        ''' error, InvalidRowException. A valid row is ended; False when the row stays invalid.
        ''' </summary>
        Friend Function ValidateFocusedRow() As Boolean
            If Not _modified Then Return True
            Dim row As Object = GetRow(_focused)
            If row Is Nothing Then
                _modified = False
                Return True
            End If
            _columnErrors.Clear()
            Dim e As New ValidateRowEventArgs(_focused, row)
            RaiseEvent ValidateRow(Me, e)
            If e.Valid AndAlso _columnErrors.Count = 0 Then
                Try
                    EndRowEdit(row)
                    Return True
                Catch ex As DataException ' a row its data refuses is invalid too, with the exception's message
                    _modified = True
                    e.ErrorText = ex.Message
                End Try
            End If
            Dim errorText As String = If(e.ErrorText <> "", e.ErrorText, String.Join(Environment.NewLine, _columnErrors.Values))
            Dim invalid As New InvalidRowExceptionEventArgs(errorText, _focused, row)
            RaiseEvent InvalidRowException(Me, invalid)
            _host?.Table.Invalidate()
            If invalid.ExceptionMode = ExceptionMode.DisplayError AndAlso
               MessageBox.Show(invalid.ErrorText & Environment.NewLine & Environment.NewLine & "Do you want to correct the value?",
                               invalid.WindowCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Error) = DialogResult.No Then
                CancelRowEdit(row)
                Return True
            End If
            Return False
        End Function

        Private Sub EndRowEdit(ByVal row As Object)
            _modified = False
            Dim index As Integer = If(row Is _newRow, _source.IndexOf(row), -1)
            TryCast(row, IEditableObject)?.EndEdit() ' before EndNew: a row its data refuses stays new
            If index >= 0 Then
                _newRow = Nothing
                CType(_source, ICancelAddNew).EndNew(index)
            End If
            RebuildRows()
        End Sub

        Private Sub CancelRowEdit(ByVal row As Object)
            _modified = False
            _columnErrors.Clear()
            If row Is _newRow Then
                _newRow = Nothing
                Dim index As Integer = _source.IndexOf(row)
                If index >= 0 Then CType(_source, ICancelAddNew).CancelNew(index)
            Else
                TryCast(row, IEditableObject)?.CancelEdit()
            End If
            RebuildRows()
        End Sub

        ''' <summary>Deletes the focused row; in the new item row, drops the row being added.</summary>
        Public Sub DeleteSelectedRows()
            Dim row As Object = GetRow(_focused)
            If row Is Nothing Then Return
            If row Is _newRow Then
                CancelRowEdit(row)
                Return
            End If
            _modified = False
            _columnErrors.Clear()
            _source.RemoveAt(_source.IndexOf(row))
        End Sub
#End Region

#Region "Filter, refresh, editor"
        ''' <summary>An expression a row must be True for to be shown ("[qitHidePrint] = FALSE"); "" shows all.</summary>
        Public Property ActiveFilterString As String
            Get
                Return _activeFilterString
            End Get
            Set(ByVal value As String)
                _activeFilterString = If(value, "")
                _filter = If(_activeFilterString = "", Nothing, GridExpression.Parse(_activeFilterString))
                RebuildRows()
            End Set
        End Property

        Public Sub RefreshData()
            RebuildRows()
        End Sub

        ''' <summary>Posts the value of the open in-place editor to its cell and hides the editor.</summary>
        Public Sub CloseEditor()
            _host?.CloseEditor(True)
        End Sub

        Friend Overridable Sub OnRowCellClick(ByVal rowHandle As Integer, ByVal column As GridColumn)
        End Sub
#End Region

    End Class

    Public Enum ScrollVisibility
        Auto
        Always
        Never
    End Enum

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal prevFocusedRowHandle As Integer, ByVal focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub

        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class

    ''' <summary>A row about to be ended: Valid False (or a column error set) refuses it.</summary>
    Public Class ValidateRowEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer, ByVal row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class

    ''' <summary>A row was refused: DisplayError asks whether to correct it, NoAction leaves the focus on it.</summary>
    Public Class InvalidRowExceptionEventArgs
        Inherits EventArgs

        Public Sub New(ByVal errorText As String, ByVal rowHandle As Integer, ByVal row As Object)
            Me.ErrorText = errorText
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
        Public Property ErrorText As String
        Public Property WindowCaption As String = "Error"
        Public Property ExceptionMode As ExceptionMode = ExceptionMode.DisplayError
    End Class

    ''' <summary>Asks for an unbound column's value in the row at ListSourceRowIndex of the data source.</summary>
    Public Class CustomColumnDataEventArgs
        Inherits EventArgs

        Public Sub New(ByVal column As GridColumn, ByVal listSourceRowIndex As Integer, ByVal value As Object, ByVal isGetData As Boolean)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.Value = value
            Me.IsGetData = isGetData
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property IsGetData As Boolean
        Public Property Value As Object
    End Class

    ''' <summary>The drawing of one cell.</summary>
    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal cell As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Cell = cell
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Cell As Object
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base.ViewInfo

    ''' <summary>The layout of a view.</summary>
    Public Class BaseViewInfo
        Public Sub New(ByVal view As BaseView)
            Me.View = view
        End Sub

        Public ReadOnly Property View As BaseView
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Enum GroupFooterShowMode
        Hidden
        VisibleIfExpanded
        VisibleAlways
    End Enum

#Region "Options and appearances"
    Public Class GridOptionsView
        Public Property NewItemRowPosition As NewItemRowPosition = NewItemRowPosition.None
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowFooter As Boolean
        Public Property RowAutoHeight As Boolean
        Public Property ShowFilterPanelMode As Base.ShowFilterPanelMode = Base.ShowFilterPanelMode.Default
    End Class

    Public Class GridOptionsBehavior
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowGroup As Boolean = True
    End Class

    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
    End Class

    Public Class GridOptionsDetail
        Public Property AllowExpandEmptyDetails As Boolean
        Public Property EnableMasterViewMode As Boolean = True
    End Class

    Public Class GridOptionsFilter
        Public Property AllowColumnMRUFilterList As Boolean = True
        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowMRUFilterList As Boolean = True
    End Class

    Public Class GridOptionsPrint
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property UsePrintStyles As Boolean
        Public Property PrintFooter As Boolean = True
    End Class

    ''' <summary>The appearances of a view's parts, on screen (Appearance) or printed (AppearancePrint).</summary>
    Public Class GridViewAppearances
        Public ReadOnly Property BandPanel As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
    End Class
#End Region

    ''' <summary>
    ''' A view of rows and columns with a new item row (OptionsView.NewItemRowPosition), a footer
    ''' of column summaries (OptionsView.ShowFooter) and the events that draw the footer and work
    ''' out Custom summaries.
    ''' </summary>
    Public Class GridView
        Inherits Base.ColumnView

        Private _summaryValues As Dictionary(Of GridSummaryItem, Object)

        Public Sub New()
        End Sub

        Public Sub New(ByVal grid As GridControl)
            MyBase.New(grid)
        End Sub

        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property OptionsFilter As New GridOptionsFilter
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property AppearancePrint As New GridViewAppearances
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection
        Public Property GroupFooterShowMode As GroupFooterShowMode = GroupFooterShowMode.VisibleIfExpanded
        Public Property VertScrollVisibility As Base.ScrollVisibility = Base.ScrollVisibility.Auto

        Public Event RowCellClick(ByVal sender As Object, ByVal e As RowCellClickEventArgs)
        Public Event CustomDrawFooterCell(ByVal sender As Object, ByVal e As FooterCellCustomDrawEventArgs)
        Public Event CustomSummaryCalculate(ByVal sender As Object, ByVal e As CustomSummaryEventArgs)

        Friend Overrides ReadOnly Property ShowsNewItemRow As Boolean
            Get
                Return OptionsView.NewItemRowPosition <> NewItemRowPosition.None AndAlso OptionsBehavior.AllowAddRows <> DefaultBoolean.False AndAlso
                       OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly
            End Get
        End Property

        Friend Overrides ReadOnly Property NewItemRowOnTop As Boolean
            Get
                Return OptionsView.NewItemRowPosition = NewItemRowPosition.Top
            End Get
        End Property

        Friend Overrides Function CanEdit(ByVal column As GridColumn) As Boolean
            Return OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly AndAlso MyBase.CanEdit(column)
        End Function

        Friend Overrides Sub OnRowCellClick(ByVal rowHandle As Integer, ByVal column As GridColumn)
            RaiseEvent RowCellClick(Me, New RowCellClickEventArgs(rowHandle, column))
        End Sub

        ''' <summary>Sizes the columns to their contents.</summary>
        Public Sub BestFitColumns()
            Dim table As DataGridView = GridControlTable()
            table?.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
        End Sub

        ''' <summary>Shows the columns and bands again after they were changed.</summary>
        Public Sub LayoutChanged()
            OnColumnsChanged()
        End Sub

        ''' <summary>
        ''' The detail rows are shown for the focused row only, below the grid, so no other row
        ''' stays expanded to be collapsed.
        ''' </summary>
        Public Sub CollapseAllDetails()
        End Sub

        ''' <summary>True when the row has no detail rows in the grid's level relation.</summary>
        Public Function IsMasterRowEmpty(ByVal rowHandle As Integer) As Boolean
            Dim row As DataRowView = TryCast(GetRow(rowHandle), DataRowView)
            If row Is Nothing OrElse GridControl Is Nothing OrElse GridControl.LevelTree.Nodes.Count = 0 Then Return True
            Return row.CreateChildView(GridControl.LevelTree.Nodes(0).RelationName).Count = 0
        End Function

        Protected Overrides Function CreatePrintInfoInstance(ByVal args As Printing.PrintInfoArgs) As Printing.BaseViewPrintInfo
            Return New Printing.GridViewPrintInfo(args)
        End Function

        ''' <summary>The column's width on screen, in pixels.</summary>
        Friend Function GetColumnScreenWidth(ByVal column As GridColumn) As Integer
            Dim table As DataGridView = GridControlTable()
            Dim index As Integer = GetVisibleColumns().IndexOf(column)
            If table IsNot Nothing AndAlso index >= 0 AndAlso index < table.ColumnCount Then Return table.Columns(index).Width
            Return If(column.Width > 0, column.Width, 75)
        End Function

        Private Function GridControlTable() As DataGridView
            If GridControl Is Nothing Then Return Nothing
            For Each host As XtraGrid.GridViewHost In GridControl.Controls.OfType(Of XtraGrid.GridViewHost)()
                If host.View Is Me Then Return host.Table
            Next
            Return Nothing
        End Function

#Region "Summaries and the footer"
        Friend Overrides Sub OnDataChanged()
            _summaryValues = Nothing
            MyBase.OnDataChanged()
        End Sub

        ''' <summary>A column's summary items changed: their values and the footer's lines are worked out again.</summary>
        Friend Sub OnSummariesChanged()
            _summaryValues = Nothing
            For Each host As XtraGrid.GridViewHost In If(GridControl?.Controls.OfType(Of XtraGrid.GridViewHost)(), Enumerable.Empty(Of XtraGrid.GridViewHost)())
                If host.View Is Me Then host.RefreshFooter()
            Next
        End Sub

        ''' <summary>
        ''' A summary's value over the rows shown: Sum adds the values; Custom raises
        ''' CustomSummaryCalculate with Start, Calculate for each row and Finalize, one item after
        ''' the other, and takes its TotalValue.
        ''' </summary>
        Friend Function GetSummaryValue(ByVal item As GridSummaryItem, ByVal column As GridColumn) As Object
            If _summaryValues Is Nothing Then _summaryValues = New Dictionary(Of GridSummaryItem, Object)
            Dim value As Object = Nothing
            If _summaryValues.TryGetValue(item, value) Then Return value
            Dim fieldName As String = If(item.FieldName <> "", item.FieldName, column.FieldName)
            Select Case item.SummaryType
                Case SummaryItemType.Sum
                    Dim total As Decimal = 0D
                    For handle As Integer = 0 To RowCount - 1
                        Dim cell As Object = GetRowCellValue(handle, fieldName)
                        If cell IsNot Nothing AndAlso Not IsDBNull(cell) Then total += Convert.ToDecimal(cell)
                    Next
                    value = total
                Case SummaryItemType.Custom
                    Dim e As New CustomSummaryEventArgs(CustomSummaryProcess.Start, item, Nothing, Nothing)
                    RaiseEvent CustomSummaryCalculate(Me, e)
                    For handle As Integer = 0 To RowCount - 1
                        e = New CustomSummaryEventArgs(CustomSummaryProcess.Calculate, item, GetRowCellValue(handle, fieldName), e.TotalValue)
                        RaiseEvent CustomSummaryCalculate(Me, e)
                    Next
                    e = New CustomSummaryEventArgs(CustomSummaryProcess.Finalize, item, Nothing, e.TotalValue)
                    RaiseEvent CustomSummaryCalculate(Me, e)
                    value = e.TotalValue
            End Select
            If _summaryValues IsNot Nothing Then _summaryValues(item) = value
            Return value
        End Function

        ''' <summary>The text of a footer cell: the value in the item's DisplayFormat, or in the column's format.</summary>
        Friend Function GetSummaryDisplayText(ByVal item As GridSummaryItem, ByVal column As GridColumn) As String
            Dim value As Object = GetSummaryValue(item, column)
            If item.DisplayFormat <> "" Then Return String.Format(item.DisplayFormat, value)
            If value IsNot Nothing AndAlso column.DisplayFormat.FormatString <> "" Then Return String.Format("{0:" & column.DisplayFormat.FormatString & "}", value)
            Return Convert.ToString(value)
        End Function

        ''' <summary>The footer's appearance for one cell, which CustomDrawFooterCell may change.</summary>
        Friend Function CopyFooterAppearance() As AppearanceObject
            Dim footer As AppearanceObject = Appearance.FooterPanel
            Dim copy As New AppearanceObject With {.BackColor = footer.BackColor, .BackColor2 = footer.BackColor2, .ForeColor = footer.ForeColor,
                                                   .BorderColor = footer.BorderColor, .Font = footer.Font}
            copy.TextOptions.HAlignment = If(footer.TextOptions.HAlignment = HorzAlignment.Default, HorzAlignment.Far, footer.TextOptions.HAlignment)
            Return copy
        End Function

        Friend Sub OnCustomDrawFooterCell(ByVal e As FooterCellCustomDrawEventArgs)
            RaiseEvent CustomDrawFooterCell(Me, e)
        End Sub
#End Region
    End Class

    ''' <summary>Raised when a new row begins; its RowHandle is GridControl.NewItemRowHandle.</summary>
    Public Class InitNewRowEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub

        Public ReadOnly Property RowHandle As Integer
    End Class

    Public Class RowCellClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn)
            Me.RowHandle = rowHandle
            Me.Column = column
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
    End Class

    ''' <summary>
    ''' The drawing of one footer cell (one summary item of a column). Handled skips the grid's own
    ''' drawing; Appearance is this cell's own copy.
    ''' </summary>
    Public Class FooterCellCustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(ByVal cache As Utils.Drawing.GraphicsCache, ByVal bounds As Rectangle, ByVal appearance As AppearanceObject, ByVal column As GridColumn, ByVal info As XtraGrid.Drawing.FooterCellInfoArgs)
            Me.Cache = cache
            Me.Bounds = bounds
            Me.Appearance = appearance
            Me.Column = column
            Me.Info = info
        End Sub

        Public ReadOnly Property Cache As Utils.Drawing.GraphicsCache
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Info As XtraGrid.Drawing.FooterCellInfoArgs
        Public Property Handled As Boolean
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    ''' <summary>A cell as drawn.</summary>
    Public Class GridCellInfo
        Public Property CellButtonRect As Rectangle
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property AllowShowHide As Boolean = True
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property [ReadOnly] As Boolean
        Public Property TabStop As Boolean = True
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowFilter As Boolean = True
    End Class

    ''' <summary>
    ''' A column of a view: the field it shows (FieldName), or, for an unbound column (UnboundType),
    ''' a value worked out from UnboundExpression or CustomUnboundColumnData; its summaries show in
    ''' the footer. Visible columns are shown by VisibleIndex.
    ''' </summary>
    Public Class GridColumn
        Private _view As Views.Base.ColumnView
        Private _fieldName As String = ""
        Private _caption As String = ""
        Private _visible As Boolean
        Private _order As Integer = -1
        Private _width As Integer
        Private _unboundType As UnboundColumnType = UnboundColumnType.Bound
        Private _unboundExpression As String = ""
        Private WithEvents _summary As New GridColumnSummaryItemCollection

        Public Property Name As String = ""
        Public Property ToolTip As String = ""
        Public Property MinWidth As Integer
        Public Property MaxWidth As Integer
        Public Property ColumnEdit As RepositoryItem
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject

        Public ReadOnly Property View As Views.Base.ColumnView
            Get
                Return _view
            End Get
        End Property

        Friend Sub SetView(ByVal view As Views.Base.ColumnView)
            _view = view
        End Sub

        Private Sub OnChanged()
            _view?.OnColumnsChanged()
        End Sub

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(ByVal value As String)
                _fieldName = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                If value = _visible Then Return
                _visible = value
                If value AndAlso _order < 0 Then _order = Integer.MaxValue
                OnChanged()
            End Set
        End Property

        ''' <summary>The place among the visible columns; -1 hides the column.</summary>
        Public Property VisibleIndex As Integer
            Get
                If Not _visible OrElse _view Is Nothing Then Return If(_visible, _order, -1)
                Return _view.GetVisibleColumns().IndexOf(Me)
            End Get
            Set(ByVal value As Integer)
                _order = value
                _visible = value >= 0
                OnChanged()
            End Set
        End Property

        Friend ReadOnly Property Order As Integer
            Get
                Return _order
            End Get
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                OnChanged()
            End Set
        End Property

        Public Property UnboundType As UnboundColumnType
            Get
                Return _unboundType
            End Get
            Set(ByVal value As UnboundColumnType)
                _unboundType = value
                OnChanged()
            End Set
        End Property

        Public Property UnboundExpression As String
            Get
                Return _unboundExpression
            End Get
            Set(ByVal value As String)
                _unboundExpression = If(value, "")
                OnChanged()
            End Set
        End Property

        ''' <summary>The column's summary items; the footer shows one line for each.</summary>
        Public ReadOnly Property Summary As GridColumnSummaryItemCollection
            Get
                Return _summary
            End Get
        End Property

        ''' <summary>The column's first summary item, made when the column has none.</summary>
        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                If _summary.Count = 0 Then _summary.Add(New GridColumnSummaryItem)
                Return DirectCast(_summary(0), GridColumnSummaryItem)
            End Get
        End Property

        Private Sub _summary_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles _summary.Changed
            TryCast(_view, GridView)?.OnSummariesChanged()
        End Sub

        ''' <summary>Drops the view's filter when it is on this column.</summary>
        Public Sub ClearFilter()
            If _view IsNot Nothing AndAlso _view.ActiveFilterString.IndexOf("[" & _fieldName & "]", StringComparison.OrdinalIgnoreCase) >= 0 Then
                _view.ActiveFilterString = ""
            End If
        End Sub
    End Class

    ''' <summary>The columns of a view, found by FieldName.</summary>
    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        Private ReadOnly _view As Views.Base.ColumnView

        Friend Sub New(ByVal view As Views.Base.ColumnView)
            _view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                For Each column As GridColumn In Me
                    If String.Equals(column.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return column
                Next
                Return Nothing
            End Get
        End Property

        Public Sub AddRange(ByVal columns As GridColumn())
            For Each column As GridColumn In columns
                Add(column)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumn)
            MyBase.InsertItem(index, item)
            item.SetView(_view)
            _view.OnColumnsChanged()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As GridColumn)
            Me(index).SetView(Nothing)
            MyBase.SetItem(index, item)
            item.SetView(_view)
            _view.OnColumnsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).SetView(Nothing)
            MyBase.RemoveItem(index)
            _view.OnColumnsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each column As GridColumn In Me
                column.SetView(Nothing)
            Next
            MyBase.ClearItems()
            _view.OnColumnsChanged()
        End Sub
    End Class

End Namespace
