' Stand-in for DevExpress.XtraGrid.Views.Printing of the DevExpress WinForms suite, which can't be had here: how a
' grid view prints, as bricks of DevExpress.XtraPrinting, when a report's WinControlContainer asks the grid for its
' areas: the band and column headers, one line for each row shown, and the footer's summaries. A view makes its
' print info through CreatePrintInfoInstance, which a view of the program may replace. Sizes are in hundredths
' of an inch. Written from the program's calls.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraGrid.Views.Printing

    Public Class PrintInfoArgs
        Public Sub New(ByVal view As BaseView)
            Me.View = view
        End Sub

        Public ReadOnly Property View As BaseView
    End Class

    ''' <summary>A column as printed: where it stands on the page.</summary>
    Public Class PrintColumnInfo
        Public Sub New(ByVal column As GridColumn, ByVal bounds As Rectangle)
            Me.Column = column
            Me.Bounds = bounds
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Bounds As Rectangle
    End Class

    ''' <summary>Prints a view, one area at a time.</summary>
    Public Class BaseViewPrintInfo
        Public Sub New(ByVal args As PrintInfoArgs)
            View = args.View
        End Sub

        Public ReadOnly Property View As BaseView

        Protected Friend Overridable Sub CreateArea(ByVal areaName As String, ByVal graph As IBrickGraphics)
        End Sub
    End Class

    ''' <summary>
    ''' Prints a grid view: its visible columns across the page (their widths shrunk to fit), the
    ''' column headers, a line for each row shown, and the footer's summaries that have a value.
    ''' Y is where the next line prints on the area being printed.
    ''' </summary>
    Public Class GridViewPrintInfo
        Inherits BaseViewPrintInfo

        Private _columns As List(Of PrintColumnInfo)

        Public Sub New(ByVal args As PrintInfoArgs)
            MyBase.New(args)
        End Sub

        Public Shadows ReadOnly Property View As GridView
            Get
                Return DirectCast(MyBase.View, GridView)
            End Get
        End Property

        Public ReadOnly Property AppearancePrint As GridViewAppearances
            Get
                Return View.AppearancePrint
            End Get
        End Property

        Public Property Y As Integer

        ''' <summary>The height of a line of text in the appearance's font.</summary>
        Public Function CalcStyleHeight(ByVal appearance As AppearanceObject) As Integer
            Return CInt(Math.Ceiling(TextLayout.LineHeight(appearance.Font)))
        End Function

        Public ReadOnly Property Columns As List(Of PrintColumnInfo)
            Get
                Return _columns
            End Get
        End Property

        ''' <summary>Lays the visible columns out across the width: their widths on screen, shrunk to fit.</summary>
        Private Sub LayoutColumns(ByVal width As Single)
            _columns = New List(Of PrintColumnInfo)
            Dim visible As List(Of GridColumn) = View.GetVisibleColumns()
            Dim widths As New List(Of Single)
            For Each column As GridColumn In visible
                widths.Add(View.GetColumnScreenWidth(column) * 100.0! / 96.0!)
            Next
            Dim total As Single = widths.Sum()
            Dim scale As Single = If(total > width AndAlso total > 0, width / total, 1.0!)
            Dim x As Single = 0
            For i As Integer = 0 To visible.Count - 1
                Dim w As Single = widths(i) * scale
                _columns.Add(New PrintColumnInfo(visible(i), New Rectangle(CInt(x), 0, CInt(x + w) - CInt(x), 0)))
                x += w
            Next
        End Sub

        Protected Friend Overrides Sub CreateArea(ByVal areaName As String, ByVal graph As IBrickGraphics)
            LayoutColumns(graph.ClientPageSize.Width)
            Y = 0
            Select Case areaName
                Case "DetailHeader"
                    PrintHeader(graph)
                Case "Detail"
                    PrintRows(graph)
                Case "DetailFooter"
                    If View.OptionsView.ShowFooter Then PrintFooterPanel(graph)
            End Select
        End Sub

        ''' <summary>A box of text in the appearance's font.</summary>
        Protected Sub PrintText(ByVal graph As IBrickGraphics, ByVal text As String, ByVal appearance As AppearanceObject, ByVal rect As Rectangle, ByVal alignment As TextAlignment)
            Dim brick As New TextBrick With {.Text = text, .Sides = BorderSide.All, .Font = appearance.Font}
            If appearance.Options.UseBackColor Then brick.BackColor = appearance.BackColor
            brick.Style.TextAlignment = alignment
            graph.DrawBrick(brick, rect)
        End Sub

        Public Overridable Sub PrintHeader(ByVal graph As IBrickGraphics)
            Dim height As Integer = CalcStyleHeight(AppearancePrint.HeaderPanel) + 4
            For Each column As PrintColumnInfo In _columns
                Dim caption As String = If(column.Column.Caption <> "", column.Column.Caption, column.Column.FieldName)
                PrintText(graph, caption, AppearancePrint.HeaderPanel, New Rectangle(column.Bounds.X, Y, column.Bounds.Width, height), TextAlignment.MiddleCenter)
            Next
            Y += height
        End Sub

        Public Overridable Sub PrintRows(ByVal graph As IBrickGraphics)
            For rowHandle As Integer = 0 To View.RowCount - 1
                Dim appearance As AppearanceObject = If(rowHandle Mod 2 = 0, AppearancePrint.EvenRow, AppearancePrint.OddRow)
                Dim height As Integer = CalcStyleHeight(appearance) + 4
                For Each column As PrintColumnInfo In _columns
                    PrintText(graph, View.GetRowCellDisplayText(rowHandle, column.Column), appearance,
                              New Rectangle(column.Bounds.X, Y, column.Bounds.Width, height), TextAlignment.MiddleLeft)
                Next
                Y += height
            Next
        End Sub

        ''' <summary>One line for each summary item of the tallest column; a summary without a value prints nothing.</summary>
        Public Overridable Sub PrintFooterPanel(ByVal graph As IBrickGraphics)
            Dim height As Integer = CalcStyleHeight(AppearancePrint.FooterPanel) + 4
            Dim lines As Integer = 1
            For Each column As PrintColumnInfo In _columns
                Dim items As List(Of GridSummaryItem) = column.Column.Summary.ToList()
                lines = Math.Max(lines, items.Count)
                For line As Integer = 0 To items.Count - 1
                    If View.GetSummaryValue(items(line), column.Column) Is Nothing Then Continue For
                    PrintText(graph, View.GetSummaryDisplayText(items(line), column.Column), AppearancePrint.FooterPanel,
                              New Rectangle(column.Bounds.X, Y + line * height, column.Bounds.Width, height), TextAlignment.MiddleRight)
                Next
            Next
            Y += lines * height
        End Sub
    End Class

    ''' <summary>Prints a banded view: the captions of its bands over their columns' headers.</summary>
    Public Class BandedGridViewPrintInfo
        Inherits GridViewPrintInfo

        Public Sub New(ByVal args As PrintInfoArgs)
            MyBase.New(args)
        End Sub

        Public Shadows ReadOnly Property View As BandedGridView
            Get
                Return DirectCast(MyBase.View, BandedGridView)
            End Get
        End Property

        Public Overrides Sub PrintHeader(ByVal graph As IBrickGraphics)
            Dim height As Integer = CalcStyleHeight(AppearancePrint.BandPanel) + 4
            For Each band As GridBand In View.Bands
                Dim under As List(Of PrintColumnInfo) = Columns.Where(Function(column) DirectCast(column.Column, BandedGridColumn).OwnerBand Is band).ToList()
                If under.Count = 0 Then Continue For
                Dim left As Integer = under.Min(Function(column) column.Bounds.Left)
                PrintText(graph, band.Caption, AppearancePrint.BandPanel, New Rectangle(left, Y, under.Max(Function(column) column.Bounds.Right) - left, height), TextAlignment.MiddleCenter)
            Next
            Y += height
            MyBase.PrintHeader(graph)
        End Sub
    End Class

End Namespace
