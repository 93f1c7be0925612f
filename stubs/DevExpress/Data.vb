' Stand-in for DevExpress.Data of the DevExpress WinForms suite, which can't be had here: the sort, summary and
' unbound-column enums and the custom summary event that the grids raise. Written from the program's calls.

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None
        Ascending
    End Enum

    Public Enum SummaryItemType
        None
        Sum
        Custom
    End Enum

    Public Enum UnboundColumnType
        Bound
        [Decimal]
    End Enum

    Public Enum CustomSummaryProcess
        Start
        Calculate
        Finalize
    End Enum

    ''' <summary>
    ''' One step of a custom summary: Start, then Calculate for each row with its FieldValue, then
    ''' Finalize. The handler keeps its running result in TotalValue.
    ''' </summary>
    Public Class CustomSummaryEventArgs
        Inherits EventArgs

        Public Sub New(ByVal summaryProcess As CustomSummaryProcess, ByVal item As Object, ByVal fieldValue As Object, ByVal totalValue As Object)
            Me.SummaryProcess = summaryProcess
            Me.Item = item
            Me.FieldValue = fieldValue
            Me.TotalValue = totalValue
        End Sub

        Public ReadOnly Property SummaryProcess As CustomSummaryProcess
        ''' <summary>The summary item being calculated.</summary>
        Public ReadOnly Property Item As Object
        Public ReadOnly Property FieldValue As Object
        Public Property TotalValue As Object
    End Class

    Public Delegate Sub CustomSummaryEventHandler(ByVal sender As Object, ByVal e As CustomSummaryEventArgs)

End Namespace
