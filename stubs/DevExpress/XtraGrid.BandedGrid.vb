' Stand-in for DevExpress.XtraGrid.Views.BandedGrid of the DevExpress WinForms suite, which can't be had here:
' the banded view, whose columns are laid out under bands, its bands and banded columns. A column shows when it
' is Visible and its band is; hiding a band hides its columns. Written from the program's calls; members that
' only set appearance are plain properties.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.BandedGrid

    ''' <summary>A grid view whose columns are shown band by band, in the order of Bands and of each band's Columns.</summary>
    Public Class BandedGridView
        Inherits GridView

        Private ReadOnly _bands As GridBandCollection

        Public Sub New()
            _bands = New GridBandCollection(Me)
        End Sub

        Public Sub New(ByVal grid As GridControl)
            MyBase.New(grid)
            _bands = New GridBandCollection(Me)
        End Sub

        Protected Overrides Function CreateColumnCollection() As GridColumnCollection
            Return New BandedGridColumnCollection(Me)
        End Function

        Protected Overrides Function CreatePrintInfoInstance(ByVal args As Printing.PrintInfoArgs) As Printing.BaseViewPrintInfo
            Return New Printing.BandedGridViewPrintInfo(args)
        End Function

        Public Shadows ReadOnly Property Columns As BandedGridColumnCollection
            Get
                Return DirectCast(MyBase.Columns, BandedGridColumnCollection)
            End Get
        End Property

        Public ReadOnly Property Bands As GridBandCollection
            Get
                Return _bands
            End Get
        End Property

        Public Property BandPanelRowHeight As Integer
        Public Property ColumnPanelRowHeight As Integer

        Friend Overrides Function GetVisibleColumns() As List(Of GridColumn)
            Dim visible As New List(Of GridColumn)
            If _bands Is Nothing Then Return visible
            For Each band As GridBand In _bands
                If Not band.Visible Then Continue For
                For Each column As BandedGridColumn In band.Columns
                    If column.Visible AndAlso column.View Is Me Then visible.Add(column)
                Next
            Next
            Return visible
        End Function
    End Class

    Public Class BandedGridColumn
        Inherits GridColumn

        ''' <summary>The band the column is shown under.</summary>
        Public Property OwnerBand As GridBand
            Get
                Return _ownerBand
            End Get
            Friend Set(ByVal value As GridBand)
                _ownerBand = value
            End Set
        End Property
        Private _ownerBand As GridBand
    End Class

    ''' <summary>The columns of a banded view, found by FieldName.</summary>
    Public Class BandedGridColumnCollection
        Inherits GridColumnCollection

        Friend Sub New(ByVal view As BandedGridView)
            MyBase.New(view)
        End Sub

        Default Public Shadows ReadOnly Property Item(ByVal fieldName As String) As BandedGridColumn
            Get
                Return DirectCast(MyBase.Item(fieldName), BandedGridColumn)
            End Get
        End Property
    End Class

    Public Class OptionsBand
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property FixedWidth As Boolean
        Public Property ShowInCustomizationForm As Boolean = True

        Public Sub Reset()
            AllowMove = True
            AllowSize = True
            FixedWidth = False
            ShowInCustomizationForm = True
        End Sub
    End Class

    ''' <summary>A band: a header over a group of columns, shown or hidden with them.</summary>
    Public Class GridBand
        Private _view As BandedGridView
        Private _caption As String = ""
        Private _visible As Boolean = True
        Private ReadOnly _columns As GridBandColumnCollection

        Public Sub New()
            _columns = New GridBandColumnCollection(Me)
        End Sub

        Public Property Name As String = ""
        Public Property CustomizationCaption As String = ""
        Public Property Width As Integer
        Public Property MinWidth As Integer
        Public Property Tag As Object
        Public ReadOnly Property OptionsBand As New OptionsBand
        Public ReadOnly Property AppearanceHeader As New AppearanceObject

        Public ReadOnly Property View As BandedGridView
            Get
                Return _view
            End Get
        End Property

        Friend Sub SetView(ByVal view As BandedGridView)
            _view = view
        End Sub

        Friend Sub OnChanged()
            _view?.OnColumnsChanged()
        End Sub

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
                _visible = value
                OnChanged()
            End Set
        End Property

        Public ReadOnly Property Columns As GridBandColumnCollection
            Get
                Return _columns
            End Get
        End Property
    End Class

    ''' <summary>The columns under a band. A column taken out of its band leaves the view with it.</summary>
    Public Class GridBandColumnCollection
        Inherits Collection(Of BandedGridColumn)

        Private ReadOnly _band As GridBand

        Friend Sub New(ByVal band As GridBand)
            _band = band
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BandedGridColumn)
            MyBase.InsertItem(index, item)
            item.OwnerBand = _band
            _band.OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim column As BandedGridColumn = Me(index)
            MyBase.RemoveItem(index)
            column.OwnerBand = Nothing
            If column.View IsNot Nothing Then column.View.Columns.Remove(column)
            _band.OnChanged()
        End Sub
    End Class

    ''' <summary>The bands of a view, found by Name. A band taken out takes its columns out of the view.</summary>
    Public Class GridBandCollection
        Inherits Collection(Of GridBand)

        Private ReadOnly _view As BandedGridView

        Friend Sub New(ByVal view As BandedGridView)
            _view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As GridBand
            Get
                For Each band As GridBand In Me
                    If band.Name = name Then Return band
                Next
                Return Nothing
            End Get
        End Property

        Public Sub AddRange(ByVal bands As GridBand())
            For Each band As GridBand In bands
                Add(band)
            Next
        End Sub

        ''' <summary>A new band with the caption, added at the end.</summary>
        Public Function AddBand(ByVal caption As String) As GridBand
            Dim band As New GridBand With {.Caption = caption}
            Add(band)
            Return band
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridBand)
            MyBase.InsertItem(index, item)
            item.SetView(_view)
            _view.OnColumnsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim band As GridBand = Me(index)
            MyBase.RemoveItem(index)
            For Each column As BandedGridColumn In band.Columns
                _view.Columns.Remove(column)
            Next
            band.SetView(Nothing)
            _view.OnColumnsChanged()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid.ViewInfo

    Public Class BandedGridViewInfo
        Inherits Base.ViewInfo.BaseViewInfo

        Public Sub New(ByVal view As BandedGridView)
            MyBase.New(view)
        End Sub
    End Class

End Namespace
