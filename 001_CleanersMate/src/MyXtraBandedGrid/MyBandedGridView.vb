' Customizes how a DevExpress banded grid view prints, so that the printed footer carries an extra
' multi-line text block. The registrator gives the view its name and creates MyBandedGridView
' instances with the standard banded view info. The view returns MyXtraBandedGridViewPrintInfo
' whenever print info is created. That print info lets the base footer print first, then draws a
' text brick over it beside the qitLocation column, built from gblgrdFooterTags and
' gblgrdFooterCount.
Imports System.Drawing
Imports DevExpress

Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid.ViewInfo
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Registrator
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Printing
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting

Namespace MyXtraBandedGrid
''' <summary>
''' The banded view of the quote lines. It prints through MyXtraBandedGridViewPrintInfo, which
''' adds the bulk discount labels to the printed footer.
''' </summary>
Public Class MyBandedGridView
    Inherits BandedGridView

    Public Sub New()
    End Sub

    Public Sub New(ByVal ownerGrid As GridControl)
        MyBase.New(ownerGrid)
    End Sub

    ''' <summary>
    ''' Returning the subclass here is what sends footer printing through the PrintFooterPanel
    ''' override below.
    ''' </summary>
    Protected Overrides Function CreatePrintInfoInstance(ByVal args As PrintInfoArgs) As BaseViewPrintInfo
        Return New MyXtraBandedGridViewPrintInfo(args)
    End Function
End Class

Public Class MyBandedGridInfoRegistrator
    Inherits BandedGridInfoRegistrator

    Public Overrides ReadOnly Property ViewName() As String
        Get
            Return "MyBandedGridView"
        End Get
    End Property

    ''' <summary>
    ''' The standard banded view info is cast and reused, so only printing differs from a plain
    ''' banded view.
    ''' </summary>
    Public Overrides Function CreateViewInfo(ByVal view As DevExpress.XtraGrid.Views.Base.BaseView) As DevExpress.XtraGrid.Views.Base.ViewInfo.BaseViewInfo
        Return New BandedGridViewInfo(CType(view, BandedGridView))
    End Function

    Public Overrides Function CreateView(ByVal grid As GridControl) As DevExpress.XtraGrid.Views.Base.BaseView
        Return New MyBandedGridView(grid)
    End Function
End Class

Public Class MyXtraBandedGridViewPrintInfo
    Inherits DevExpress.XtraGrid.Views.Printing.BandedGridViewPrintInfo

    Public Sub New(ByVal args As PrintInfoArgs)
        MyBase.New(args)
    End Sub

    Public ReadOnly Property FooterPanelHeight() As Integer
        Get
            ' Four units of padding are added to the style height, so a style height of 14 gives
            ' 18 per footer line.
            Return CalcStyleHeight(AppearancePrint.FooterPanel) + 4
        End Get
    End Property

    Public Overrides Sub PrintFooterPanel(ByVal graph As DevExpress.XtraPrinting.IBrickGraphics)
        MyBase.PrintFooterPanel(graph)
        ' This runs after the base footer, so the brick is drawn on top of the footer cells
        ' already printed.
        CustomDrawFooterCells(graph)
    End Sub

    Private Sub CustomDrawFooterCells(ByVal graph As DevExpress.XtraPrinting.IBrickGraphics)
        If View.OptionsPrint.PrintFooter = False Then Return

        Try
            Dim pci As PrintColumnInfo
            For Each pci In Columns
                If pci.Column.FieldName = "qitLocation" Then
                    Dim rect As Rectangle = pci.Bounds
                    rect.Width += 100
                    ' The block is one footer line tall per tag and sits directly above Y: with a
                    ' height of 18 and gblgrdFooterCount of 3, it is 54 high and starts 54 above
                    ' Y.
                    rect.Height = FooterPanelHeight * gblgrdFooterCount
                    rect.Y = Y - FooterPanelHeight * gblgrdFooterCount

                    Dim s As String = String.Empty
                    ' Parts must hold at least gblgrdFooterCount entries, or the indexing below
                    ' throws. With tags "A,B,C" and a count of 2, the text is "A", a line break,
                    ' then "B", and C is left out.
                    Dim Parts() As String = gblgrdFooterTags.Split(",")
                    Dim i As Integer
                    For i = 0 To gblgrdFooterCount - 1
                        If i = gblgrdFooterCount - 1 Then
                            s = s & Parts(i)
                        Else
                            s = s & Parts(i) & vbCrLf
                        End If
                    Next

                    Dim tb As New TextBrick
                    tb.Sides = BorderSide.Top
                    tb.Rect = rect
                    tb.Text = s
                    tb.Style.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
                    graph.DrawBrick(tb, tb.Rect)
                End If
            Next
        Catch ex As Exception
            ' The exception is shown to the user and not rethrown, so the base footer printed
            ' above stays in place.
            MessageBox.Show(ex.Message, "Error Printing Custom Footer Cells")
        End Try
    End Sub

End Class
End Namespace
