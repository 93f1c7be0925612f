' Stand-in for DevExpress.XtraReports.UI of the DevExpress WinForms suite, which can't be had here: XtraReport with
' its bands and controls (labels, table cells, pictures, lines, page breaks, a container for a Windows Forms
' control), data bindings, calculated fields, summaries, FilterString and the print tool that opens the preview.
' CreateDocument takes the rows of DataSource/DataMember (filtered by FilterString, with the calculated fields
' added), lays the report header, one detail band for each row and the report footer on pages (with the page
' header and footer on each page), drawing each control's bound text or image as bricks of the printing system
' (XtraPrinting.vb), which shows, prints and exports them. Positions and sizes are in hundredths of an inch.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing

Namespace DevExpress.XtraReports.UI

#Region "Bindings, summaries, calculated fields"
    ''' <summary>Binds a property of a control ("Text", "Image") to a field of the report's data.</summary>
    Public Class XRBinding
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub

        Public Property PropertyName As String
        Public Property DataSource As Object
        ''' <summary>The field, written "field" or "table.field".</summary>
        Public Property DataMember As String
        ''' <summary>A .NET composite format such as "{0:c2}"; empty shows the value as it is.</summary>
        Public Property FormatString As String
    End Class

    Public Class XRBindingCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRBinding)

        Public Overloads Function Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String) As XRBinding
            Return Add(propertyName, dataSource, dataMember, "")
        End Function

        Public Overloads Function Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String) As XRBinding
            Dim binding As New XRBinding(propertyName, dataSource, dataMember, formatString)
            Add(binding)
            Return binding
        End Function

        Public Sub AddRange(ByVal bindings() As XRBinding)
            For Each binding As XRBinding In bindings
                Add(binding)
            Next
        End Sub

        ''' <summary>The binding of a property, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal propertyName As String) As XRBinding
            Get
                For Each binding As XRBinding In Me
                    If String.Equals(binding.PropertyName, propertyName, StringComparison.OrdinalIgnoreCase) Then Return binding
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Enum SummaryRunning
        None
        Report
    End Enum

    Public Enum SummaryFunc
        Sum
        Count
        Avg
    End Enum

    ''' <summary>
    ''' Makes a label show an aggregate of its bound field over the report's rows: up to the current row in
    ''' the detail band, over all rows in the report footer.
    ''' </summary>
    Public Class XRSummary
        Public Property Running As SummaryRunning = SummaryRunning.None
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property FormatString As String = ""
        Public Property IgnoreNullValues As Boolean = True
    End Class

    Public Enum FieldType
        None
        [String]
        [DateTime]
        [Int32]
        [Decimal]
        [Double]
        [Boolean]
    End Enum

    ''' <summary>A field of the report's data worked out from an expression over the other fields.</summary>
    Public Class CalculatedField
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal dataMember As String, ByVal name As String, ByVal expression As String)
            Me.DataMember = dataMember
            Me.Name = name
            Me.Expression = expression
        End Sub

        Public Property Name As String = ""
        Public Property DisplayName As String = ""
        Public Property DataMember As String = ""
        ''' <summary>Fields in [brackets], 'text' literals, arithmetic, comparisons and Iif(condition, a, b).</summary>
        Public Property Expression As String = ""
        Public Property FieldType As FieldType = FieldType.None

        Friend ReadOnly Property ClrType As Type
            Get
                Select Case FieldType
                    Case FieldType.String : Return GetType(String)
                    Case FieldType.DateTime : Return GetType(Date)
                    Case FieldType.Int32 : Return GetType(Integer)
                    Case FieldType.Decimal : Return GetType(Decimal)
                    Case FieldType.Double : Return GetType(Double)
                    Case FieldType.Boolean : Return GetType(Boolean)
                    Case Else : Return GetType(Object)
                End Select
            End Get
        End Property
    End Class

    Public Class CalculatedFieldCollection
        Inherits System.Collections.ObjectModel.Collection(Of CalculatedField)

        Public Sub AddRange(ByVal fields() As CalculatedField)
            For Each field As CalculatedField In fields
                Add(field)
            Next
        End Sub
    End Class
#End Region

#Region "Controls"
    Public Class XRControlCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRControl)

        Private ReadOnly _owner As XRControl

        Public Sub New(ByVal owner As XRControl)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal controls() As XRControl)
            For Each control As XRControl In controls
                Add(control)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As XRControl)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    ''' <summary>
    ''' A control of a report. Its font and colours, when not set, come from the control it stands in.
    ''' When the report is laid out, MeasureHeight gives the height it takes for the current row and
    ''' PrintBricks draws it.
    ''' </summary>
    Public Class XRControl
        Inherits Component

        Private _font As Font
        Private _foreColor As Color = Color.Empty
        Private _textAlignment As TextAlignment?
        Private _padding As PaddingInfo?

        Public Sub New()
            Controls = New XRControlCollection(Me)
        End Sub

        Public Property Name As String = ""
        Public Overridable Property Text As String = ""
        Public Property Tag As Object
        Public Property Visible As Boolean = True
        Public Property CanGrow As Boolean
        Public Property CanShrink As Boolean
        Public Property WordWrap As Boolean = True
        Public Property KeepTogether As Boolean
        Public Property BackColor As Color = Color.Transparent
        Public Property BorderColor As Color = Color.Black
        Public Property Borders As BorderSide = BorderSide.None
        Public Property BorderWidth As Single = 1
        Public Property LocationFloat As PointFloat
        Public Property SizeF As SizeF = New SizeF(100, 23)

        Public ReadOnly Property Controls As XRControlCollection
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Public Property Parent As XRControl

        ''' <summary>Raised before the control is printed for a row; setting e.Cancel leaves it out.</summary>
        Public Event BeforePrint As PrintEventHandler

        Public Property Font As Font
            Get
                If _font IsNot Nothing Then Return _font
                If Parent IsNot Nothing Then Return Parent.Font
                Dim report As XtraReport = TryCast(Me, XtraReport)
                Return If(report IsNot Nothing, report.DefaultFont, New Font("Times New Roman", 9.75!))
            End Get
            Set(ByVal value As Font)
                _font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                If Not _foreColor.IsEmpty Then Return _foreColor
                If Parent IsNot Nothing Then Return Parent.ForeColor
                Return Color.Black
            End Get
            Set(ByVal value As Color)
                _foreColor = value
            End Set
        End Property

        Public Property TextAlignment As TextAlignment
            Get
                If _textAlignment.HasValue Then Return _textAlignment.Value
                If Parent IsNot Nothing Then Return Parent.TextAlignment
                Return TextAlignment.TopLeft
            End Get
            Set(ByVal value As TextAlignment)
                _textAlignment = value
            End Set
        End Property

        Public Property Padding As PaddingInfo
            Get
                If _padding.HasValue Then Return _padding.Value
                If Parent IsNot Nothing Then Return Parent.Padding
                Return New PaddingInfo(2, 2, 0, 0, 100.0!)
            End Get
            Set(ByVal value As PaddingInfo)
                _padding = value
            End Set
        End Property

#Region "Place and size"
        Public Property LeftF As Single
            Get
                Return LocationFloat.X
            End Get
            Set(ByVal value As Single)
                LocationFloat = New PointFloat(value, LocationFloat.Y)
            End Set
        End Property

        Public Property TopF As Single
            Get
                Return LocationFloat.Y
            End Get
            Set(ByVal value As Single)
                LocationFloat = New PointFloat(LocationFloat.X, value)
            End Set
        End Property

        Public Overridable Property WidthF As Single
            Get
                Return SizeF.Width
            End Get
            Set(ByVal value As Single)
                SizeF = New SizeF(value, SizeF.Height)
            End Set
        End Property

        Public Overridable Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(ByVal value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property

        Public Property Location As Point
            Get
                Return New Point(CInt(LeftF), CInt(TopF))
            End Get
            Set(ByVal value As Point)
                LocationFloat = New PointFloat(value.X, value.Y)
            End Set
        End Property

        Public Property Size As Size
            Get
                Return New Size(CInt(WidthF), CInt(HeightF))
            End Get
            Set(ByVal value As Size)
                SizeF = New SizeF(value.Width, value.Height)
            End Set
        End Property

        Public ReadOnly Property BoundsF As RectangleF
            Get
                Return New RectangleF(LeftF, TopF, WidthF, HeightF)
            End Get
        End Property
#End Region

        ''' <summary>The band the control stands in.</summary>
        Public ReadOnly Property Band As Band
            Get
                Dim control As XRControl = Me
                While control IsNot Nothing AndAlso Not TypeOf control Is Band
                    control = control.Parent
                End While
                Return CType(control, Band)
            End Get
        End Property

        ''' <summary>The report the control belongs to.</summary>
        Public ReadOnly Property RootReport As XtraReport
            Get
                Dim control As XRControl = Me
                While control IsNot Nothing AndAlso Not TypeOf control Is XtraReport
                    control = control.Parent
                End While
                Return CType(control, XtraReport)
            End Get
        End Property

        ''' <summary>Raises BeforePrint and answers whether the control is to be printed.</summary>
        Protected Friend Overridable Function OnBeforePrint() As Boolean
            Dim e As New PrintEventArgs()
            RaiseEvent BeforePrint(Me, e)
            Return Visible AndAlso Not e.Cancel
        End Function

        ''' <summary>The value of a bound property for the report's current row (Nothing when not bound).</summary>
        Protected Function GetBoundValue(ByVal propertyName As String) As Object
            Dim binding As XRBinding = DataBindings(propertyName)
            If binding Is Nothing OrElse RootReport Is Nothing Then Return Nothing
            Return RootReport.GetCurrentColumnValue(binding.DataMember)
        End Function

        ''' <summary>The text the control prints for the current row: its bound, formatted value or its Text.</summary>
        Protected Friend Overridable Function GetPrintText() As String
            Dim binding As XRBinding = DataBindings("Text")
            If binding Is Nothing Then Return Text
            Return FormatValue(GetBoundValue("Text"), binding.FormatString)
        End Function

        Protected Shared Function FormatValue(ByVal value As Object, ByVal formatString As String) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If String.IsNullOrEmpty(formatString) Then Return Convert.ToString(value)
            Return String.Format(formatString, value)
        End Function

        ''' <summary>The style of the control's bricks.</summary>
        Protected Function CreateStyle() As BrickStyle
            Return New BrickStyle With {
                .Font = Font, .ForeColor = ForeColor, .BackColor = BackColor, .BorderColor = BorderColor,
                .BorderWidth = BorderWidth, .Sides = Borders, .TextAlignment = TextAlignment, .Padding = Padding,
                .WordWrap = WordWrap}
        End Function

        ''' <summary>The height the control takes when printed at the given width for the current row.</summary>
        Protected Friend Overridable Function MeasureHeight(ByVal width As Single) As Single
            Return HeightF
        End Function

        ''' <summary>Draws the control at bounds (in its band's coordinates): its frame, then its child controls.</summary>
        Protected Friend Overridable Sub PrintBricks(ByVal graph As IBrickGraphics, ByVal bounds As RectangleF)
            If BackColor.A > 0 OrElse Borders <> BorderSide.None Then
                graph.DrawBrick(New VisualBrick With {.Style = CreateStyle()}, bounds)
            End If
            For Each child As XRControl In Controls
                If child.OnBeforePrint() Then
                    child.PrintBricks(graph, New RectangleF(bounds.X + child.LeftF, bounds.Y + child.TopF, child.WidthF, child.MeasureHeight(child.WidthF)))
                End If
            Next
        End Sub
    End Class

    ''' <summary>Text, or a bound field's value; it grows to show all its text when CanGrow.</summary>
    Public Class XRLabel
        Inherits XRControl

        Public Sub New()
            CanGrow = True
        End Sub

        Public Property Multiline As Boolean
        Public Property Summary As New XRSummary

        Protected Friend Overrides Function GetPrintText() As String
            If Summary.Running = SummaryRunning.None Then Return MyBase.GetPrintText()
            Dim binding As XRBinding = DataBindings("Text")
            If binding Is Nothing OrElse RootReport Is Nothing Then Return Text
            Dim format As String = If(Summary.FormatString <> "", Summary.FormatString, binding.FormatString)
            Return FormatValue(RootReport.Summarise(binding.DataMember, Summary), format)
        End Function

        Protected Friend Overrides Function MeasureHeight(ByVal width As Single) As Single
            Dim text As String = GetPrintText()
            If CanShrink AndAlso String.IsNullOrEmpty(text) Then Return 0
            If Not CanGrow Then Return HeightF
            Dim inner As RectangleF = Padding.Deflate(New RectangleF(0, 0, width, HeightF))
            Dim needed As Single = TextLayout.WrapLines(text, Font, inner.Width, WordWrap).Count * TextLayout.LineHeight(Font) + (HeightF - inner.Height)
            Return Math.Max(HeightF, needed)
        End Function

        Protected Friend Overrides Sub PrintBricks(ByVal graph As IBrickGraphics, ByVal bounds As RectangleF)
            If bounds.Height <= 0 Then Return
            graph.DrawBrick(New TextBrick With {.Style = CreateStyle(), .Text = GetPrintText()}, bounds)
        End Sub
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRTableCellCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRTableCell)

        Public Sub AddRange(ByVal cells() As XRTableCell)
            For Each cell As XRTableCell In cells
                Add(cell)
            Next
        End Sub
    End Class

    ''' <summary>A row of cells side by side, each as wide as its WidthF; the row is as tall as its tallest cell.</summary>
    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New XRTableCellCollection

        Private Function PrintedCells() As List(Of XRTableCell)
            Dim result As New List(Of XRTableCell)
            For Each cell As XRTableCell In Cells
                If cell.Parent Is Nothing Then cell.Parent = Me
                result.Add(cell)
            Next
            Return result
        End Function

        Protected Friend Overrides Function MeasureHeight(ByVal width As Single) As Single
            Dim height As Single = HeightF
            For Each cell As XRTableCell In PrintedCells()
                cell.HeightF = HeightF
                height = Math.Max(height, cell.MeasureHeight(cell.WidthF))
            Next
            Return height
        End Function

        Protected Friend Overrides Sub PrintBricks(ByVal graph As IBrickGraphics, ByVal bounds As RectangleF)
            If BackColor.A > 0 OrElse Borders <> BorderSide.None Then graph.DrawBrick(New VisualBrick With {.Style = CreateStyle()}, bounds)
            Dim x As Single = bounds.X
            For Each cell As XRTableCell In PrintedCells()
                If cell.OnBeforePrint() Then cell.PrintBricks(graph, New RectangleF(x, bounds.Y, cell.WidthF, bounds.Height))
                x += cell.WidthF
            Next
        End Sub
    End Class

    Public Class XRTableRowCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRTableRow)

        Public Sub AddRange(ByVal rows() As XRTableRow)
            For Each row As XRTableRow In rows
                Add(row)
            Next
        End Sub
    End Class

    ''' <summary>Rows of cells, one below the other.</summary>
    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As New XRTableRowCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Function PrintedRows() As List(Of XRTableRow)
            Dim result As New List(Of XRTableRow)
            For Each row As XRTableRow In Rows
                If row.Parent Is Nothing Then row.Parent = Me
                If row.OnBeforePrint() Then result.Add(row)
            Next
            Return result
        End Function

        Protected Friend Overrides Function MeasureHeight(ByVal width As Single) As Single
            Dim height As Single = 0
            For Each row As XRTableRow In PrintedRows()
                height += row.MeasureHeight(width)
            Next
            Return height
        End Function

        Protected Friend Overrides Sub PrintBricks(ByVal graph As IBrickGraphics, ByVal bounds As RectangleF)
            Dim y As Single = bounds.Y
            For Each row As XRTableRow In PrintedRows()
                Dim height As Single = row.MeasureHeight(bounds.Width)
                row.PrintBricks(graph, New RectangleF(bounds.X, y, bounds.Width, height))
                y += height
            Next
        End Sub
    End Class

    ''' <summary>A picture: its Image, the file at ImageUrl, or a bound field holding image bytes or a file name.</summary>
    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
        Public Property ImageUrl As String = ""
        Public Property Sizing As ImageSizeMode = ImageSizeMode.Normal

        ''' <summary>The picture for the current row.</summary>
        Protected Function GetPrintImage() As Image
            Dim value As Object = GetBoundValue("Image")
            If value Is Nothing Then value = GetBoundValue("ImageUrl")
            If value Is Nothing AndAlso Image IsNot Nothing Then Return Image
            If value Is Nothing AndAlso ImageUrl <> "" Then value = ImageUrl
            Try
                If TypeOf value Is Image Then Return CType(value, Image)
                If TypeOf value Is Byte() AndAlso CType(value, Byte()).Length > 0 Then Return Image.FromStream(New System.IO.MemoryStream(CType(value, Byte())))
                If TypeOf value Is String AndAlso System.IO.File.Exists(CStr(value)) Then Return Image.FromFile(CStr(value))
            Catch ex As ArgumentException
                ' Bytes that are no picture print nothing.
            End Try
            Return Nothing
        End Function

        Protected Friend Overrides Sub PrintBricks(ByVal graph As IBrickGraphics, ByVal bounds As RectangleF)
            graph.DrawBrick(New ImageBrick With {.Style = CreateStyle(), .Image = GetPrintImage(), .SizeMode = Sizing}, bounds)
        End Sub
    End Class

    ''' <summary>A straight line.</summary>
    Public Class XRLine
        Inherits XRControl

        Public Property LineWidth As Integer = 1

        Protected Friend Overrides Sub PrintBricks(ByVal graph As IBrickGraphics, ByVal bounds As RectangleF)
            graph.DrawBrick(New LineBrick With {.Style = CreateStyle(), .LineWidth = LineWidth, .ForeColor = ForeColor}, bounds)
        End Sub
    End Class

    ''' <summary>What follows it in its band starts on a new page.</summary>
    Public Class XRPageBreak
        Inherits XRControl

        Public Sub New()
            SizeF = New SizeF(100, 2)
        End Sub

        Protected Friend Overrides Function MeasureHeight(ByVal width As Single) As Single
            Return 0
        End Function

        Protected Friend Overrides Sub PrintBricks(ByVal graph As IBrickGraphics, ByVal bounds As RectangleF)
        End Sub
    End Class

    ''' <summary>
    ''' Prints a Windows Forms control: a control that prints itself (IPrintable, such as a grid) draws its
    ''' areas and takes the height they need; any other control prints as a picture of itself.
    ''' </summary>
    Public Class WinControlContainer
        Inherits XRControl

        Private _printed As List(Of Brick)
        Private _printedHeight As Single

        Public Property WinControl As System.Windows.Forms.Control

        Private Sub Render(ByVal width As Single)
            _printed = New List(Of Brick)
            _printedHeight = 0
            If WinControl Is Nothing Then Return
            Dim printable As IPrintable = TryCast(WinControl, IPrintable)
            If printable IsNot Nothing Then
                For Each area As String In {"DetailHeader", "Detail", "DetailFooter"}
                    Dim graph As New BrickGraphics(New SizeF(width, HeightF))
                    printable.CreateArea(area, graph)
                    For Each b As Brick In graph.Bricks
                        b.Rect = New RectangleF(b.Rect.X, b.Rect.Y + _printedHeight, b.Rect.Width, b.Rect.Height)
                        _printed.Add(b)
                    Next
                    _printedHeight += graph.Bottom
                Next
            Else
                Dim picture As New Bitmap(Math.Max(1, WinControl.Width), Math.Max(1, WinControl.Height))
                Using g As Graphics = Graphics.FromImage(picture)
                    DrawControl(WinControl, g, Point.Empty)
                End Using
                ' Screen pixels are 1/96 inch; the picture is made narrower if it is wider than the container.
                Dim size As New SizeF(picture.Width * 100.0! / 96.0!, picture.Height * 100.0! / 96.0!)
                If size.Width > width Then size = New SizeF(width, size.Height * width / size.Width)
                _printed.Add(New ImageBrick With {.Image = picture, .SizeMode = ImageSizeMode.StretchImage, .Rect = New RectangleF(PointF.Empty, size)})
                _printedHeight = size.Height
            End If
        End Sub

        ''' <summary>Draws a control as it shows, with its child controls over it.</summary>
        Private Shared Sub DrawControl(ByVal control As System.Windows.Forms.Control, ByVal g As Graphics, ByVal location As Point)
            If control.Width <= 0 OrElse control.Height <= 0 Then Return
            Using picture As New Bitmap(control.Width, control.Height)
                control.DrawToBitmap(picture, New Rectangle(0, 0, control.Width, control.Height))
                g.DrawImage(picture, location)
            End Using
            For i As Integer = control.Controls.Count - 1 To 0 Step -1
                Dim child As System.Windows.Forms.Control = control.Controls(i)
                If child.Visible Then DrawControl(child, g, New Point(location.X + child.Left, location.Y + child.Top))
            Next
        End Sub

        Protected Friend Overrides Function MeasureHeight(ByVal width As Single) As Single
            Render(width)
            Return _printedHeight
        End Function

        Protected Friend Overrides Sub PrintBricks(ByVal graph As IBrickGraphics, ByVal bounds As RectangleF)
            If _printed Is Nothing Then Render(bounds.Width)
            For Each b As Brick In _printed
                graph.DrawBrick(b, New RectangleF(bounds.X + b.Rect.X, bounds.Y + b.Rect.Y, b.Rect.Width, b.Rect.Height))
            Next
            _printed = Nothing
        End Sub
    End Class
#End Region

#Region "Bands"
    Public Enum BandKind
        TopMargin
        ReportHeader
        PageHeader
        Detail
        ReportFooter
        PageFooter
        BottomMargin
    End Enum

    Public Enum PageBreak
        None
        BeforeBand
        AfterBand
    End Enum

    ''' <summary>
    ''' A strip of the report, as wide as the page inside its margins, whose controls are printed together.
    ''' Controls below one that grows or shrinks move down or up with it.
    ''' </summary>
    Public MustInherit Class Band
        Inherits XRControl

        Public Sub New()
            SizeF = New SizeF(0, 100)
        End Sub

        Public MustOverride ReadOnly Property BandKind As BandKind
        Public Property PageBreak As PageBreak = PageBreak.None

        ''' <summary>
        ''' Lays the band out for the current row: its bricks in band coordinates, its height, and the places
        ''' where its page breaks cut it.
        ''' </summary>
        Protected Friend Overridable Function Render(ByVal width As Single) As BandContent
            Dim content As New BandContent
            Dim graph As New BrickGraphics(New SizeF(width, HeightF))
            Dim printed As New List(Of XRControl)
            For Each control As XRControl In Controls
                If control.OnBeforePrint() Then printed.Add(control)
            Next
            printed.Sort(Function(a, b) a.TopF.CompareTo(b.TopF))
            ' Each control moves with the controls just above it (above it, beside it sideways, with no
            ' control between them): by the largest move plus growth (or shrinking) among them.
            Dim heights As New Dictionary(Of XRControl, Single)
            Dim shifts As New Dictionary(Of XRControl, Single)
            Dim bottom As Single = 0
            Dim lastBottom As Single = 0
            For Each control As XRControl In printed
                Dim shift As Single = Single.MinValue
                For Each above As XRControl In heights.Keys
                    If IsAbove(above, control) AndAlso Not heights.Keys.Any(Function(between) IsAbove(above, between) AndAlso IsAbove(between, control) AndAlso Overlaps(between, above)) Then
                        shift = Math.Max(shift, shifts(above) + heights(above) - above.HeightF)
                    End If
                Next
                If shift = Single.MinValue Then shift = 0
                heights(control) = control.MeasureHeight(control.WidthF)
                shifts(control) = shift
                bottom = Math.Max(bottom, control.TopF + shift + heights(control))
                lastBottom = Math.Max(lastBottom, control.TopF + control.HeightF)
            Next
            For Each control As XRControl In printed
                Dim top As Single = control.TopF + shifts(control)
                If TypeOf control Is XRPageBreak Then
                    content.Breaks.Add(top)
                Else
                    control.PrintBricks(graph, New RectangleF(control.LeftF, top, control.WidthF, heights(control)))
                End If
            Next
            content.Bricks.AddRange(graph.Bricks)
            ' The band keeps the space it had below its lowest control.
            content.Height = Math.Max(0, If(printed.Count = 0, HeightF, bottom + Math.Max(0, HeightF - lastBottom)))
            Return content
        End Function
    End Class

    Friend Module BandLayout
        ''' <summary>Whether two controls share some of their width.</summary>
        Friend Function Overlaps(ByVal a As XRControl, ByVal b As XRControl) As Boolean
            Return a.LeftF < b.LeftF + b.WidthF AndAlso b.LeftF < a.LeftF + a.WidthF
        End Function

        ''' <summary>Whether a ends above where b starts and shares some of its width.</summary>
        Friend Function IsAbove(ByVal a As XRControl, ByVal b As XRControl) As Boolean
            Return a IsNot b AndAlso a.TopF + a.HeightF <= b.TopF AndAlso Overlaps(a, b)
        End Function
    End Module

    ''' <summary>A band laid out for one row.</summary>
    Public Class BandContent
        Public ReadOnly Property Bricks As New List(Of Brick)
        Public Property Height As Single
        Public ReadOnly Property Breaks As New List(Of Single)
    End Class

    Public Class DetailBand
        Inherits Band
        Public Overrides ReadOnly Property BandKind As BandKind
            Get
                Return BandKind.Detail
            End Get
        End Property
    End Class

    Public Class ReportHeaderBand
        Inherits Band
        Public Overrides ReadOnly Property BandKind As BandKind
            Get
                Return BandKind.ReportHeader
            End Get
        End Property
    End Class

    Public Class ReportFooterBand
        Inherits Band
        Public Overrides ReadOnly Property BandKind As BandKind
            Get
                Return BandKind.ReportFooter
            End Get
        End Property
    End Class

    Public Class PageHeaderBand
        Inherits Band
        Public Overrides ReadOnly Property BandKind As BandKind
            Get
                Return BandKind.PageHeader
            End Get
        End Property
    End Class

    Public Class PageFooterBand
        Inherits Band
        Public Overrides ReadOnly Property BandKind As BandKind
            Get
                Return BandKind.PageFooter
            End Get
        End Property
    End Class

    ''' <summary>The band over the top margin: its height is the report's top margin.</summary>
    Public Class TopMarginBand
        Inherits Band
        Public Overrides ReadOnly Property BandKind As BandKind
            Get
                Return BandKind.TopMargin
            End Get
        End Property
    End Class

    ''' <summary>The band over the bottom margin: its height is the report's bottom margin.</summary>
    Public Class BottomMarginBand
        Inherits Band
        Public Overrides ReadOnly Property BandKind As BandKind
            Get
                Return BandKind.BottomMargin
            End Get
        End Property
    End Class

    Public Class BandCollection
        Inherits System.Collections.ObjectModel.Collection(Of Band)

        Private ReadOnly _owner As XtraReport

        Public Sub New(ByVal owner As XtraReport)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal bands() As Band)
            For Each band As Band In bands
                Add(band)
            Next
        End Sub

        ''' <summary>The report's band of a kind, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal kind As BandKind) As Band
            Get
                For Each band As Band In Me
                    If band.BandKind = kind Then Return band
                Next
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Band)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class
#End Region

    ''' <summary>
    ''' A report: bands of controls laid out over the rows of its data on the pages of its printing system.
    ''' </summary>
    Public Class XtraReport
        Inherits XRControl
        Implements ISupportInitialize

        Private _printingSystem As PrintingSystemBase
        Private _rows As IList = New List(Of Object)
        Private _rowIndex As Integer = -1
        Private _table As DataTable

        Public Sub New()
            Bands = New BandCollection(Me)
            Margins = New Margins(100, 100, 100, 100)
        End Sub

        Public ReadOnly Property Bands As BandCollection
        Public ReadOnly Property CalculatedFields As New CalculatedFieldCollection
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        ''' <summary>An adapter whose Fill loads DataSource before the document is made (a data adapter or a typed TableAdapter).</summary>
        Public Property DataAdapter As Object
        ''' <summary>A filter on the rows, written like "[field] = 5".</summary>
        Public Property FilterString As String = ""
        Public Property Version As String = ""
        Public Property DisplayName As String = ""
        Public Property DefaultFont As Font = New Font("Times New Roman", 9.75!)

        ''' <summary>The report itself.</summary>
        Public ReadOnly Property Report As XtraReport
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property PrintingSystem As PrintingSystemBase
            Get
                If _printingSystem Is Nothing Then
                    _printingSystem = New PrintingSystem()
                    _printingSystem.DocumentName = If(DisplayName <> "", DisplayName, If(Name <> "", Name, Me.GetType().Name))
                End If
                Return _printingSystem
            End Get
        End Property

        Public ReadOnly Property Pages As PageList
            Get
                Return PrintingSystem.Pages
            End Get
        End Property

        Public Property Watermark As PageWatermark
            Get
                Return PrintingSystem.Watermark
            End Get
            Set(ByVal value As PageWatermark)
                PrintingSystem.Watermark = value
            End Set
        End Property

        Public Property Margins As Margins
            Get
                Return PrintingSystem.PageSettings.Margins
            End Get
            Set(ByVal value As Margins)
                PrintingSystem.PageSettings.Margins = value
            End Set
        End Property

        Public Property Landscape As Boolean
            Get
                Return PrintingSystem.PageSettings.Landscape
            End Get
            Set(ByVal value As Boolean)
                PrintingSystem.PageSettings.Landscape = value
            End Set
        End Property

        Public Property PaperKind As PaperKind
            Get
                Return PrintingSystem.PageSettings.PaperKind
            End Get
            Set(ByVal value As PaperKind)
                PrintingSystem.PageSettings.PaperKind = value
            End Set
        End Property

        Public ReadOnly Property PageWidth As Integer
            Get
                Return CInt(PrintingSystem.PageSettings.PageSize.Width)
            End Get
        End Property

        Public ReadOnly Property PageHeight As Integer
            Get
                Return CInt(PrintingSystem.PageSettings.PageSize.Height)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

#Region "Data"
        ''' <summary>The rows the detail band is printed for (the index of the current one is CurrentRowIndex).</summary>
        Public ReadOnly Property RowCount As Integer
            Get
                Return _rows.Count
            End Get
        End Property

        Public ReadOnly Property CurrentRowIndex As Integer
            Get
                Return _rowIndex
            End Get
        End Property

        ''' <summary>The row being printed (a DataRowView of the report's data, or what GetReportRows gave).</summary>
        Public Function GetCurrentRow() As Object
            If _rowIndex < 0 OrElse _rowIndex >= _rows.Count Then Return Nothing
            Return _rows(_rowIndex)
        End Function

        ''' <summary>A field's value in the current row ("field" or "table.field"); Nothing when there is none.</summary>
        Public Function GetCurrentColumnValue(ByVal fieldName As String) As Object
            Return GetColumnValue(GetCurrentRow(), fieldName)
        End Function

        Private Function GetColumnValue(ByVal row As Object, ByVal fieldName As String) As Object
            Dim view As DataRowView = TryCast(row, DataRowView)
            If view Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Dim column As String = ColumnName(view.Row.Table, fieldName)
            If column Is Nothing Then Return Nothing
            Return view(column)
        End Function

        Private Shared Function ColumnName(ByVal table As DataTable, ByVal fieldName As String) As String
            If table.Columns.Contains(fieldName) Then Return fieldName
            Dim dot As Integer = fieldName.LastIndexOf("."c)
            If dot >= 0 AndAlso table.Columns.Contains(fieldName.Substring(dot + 1)) Then Return fieldName.Substring(dot + 1)
            Return Nothing
        End Function

        ''' <summary>A summary of a field over the rows up to the current one.</summary>
        Friend Function Summarise(ByVal fieldName As String, ByVal summary As XRSummary) As Object
            Dim total As Decimal = 0
            Dim count As Integer = 0
            For i As Integer = 0 To Math.Min(_rowIndex, _rows.Count - 1)
                Dim value As Object = GetColumnValue(_rows(i), fieldName)
                If value Is Nothing OrElse IsDBNull(value) Then
                    If summary.IgnoreNullValues Then Continue For
                    value = 0
                End If
                count += 1
                If summary.Func <> SummaryFunc.Count Then total += Convert.ToDecimal(value)
            Next
            Select Case summary.Func
                Case SummaryFunc.Count : Return count
                Case SummaryFunc.Avg : Return If(count = 0, 0D, total / count)
                Case Else : Return total
            End Select
        End Function

        ''' <summary>The table the report's data comes from: DataSource with DataMember, a DataSet's first table by default.</summary>
        Protected Function GetDataTable() As DataTable
            Dim source As Object = DataSource
            If TypeOf source Is BindingSource Then
                Dim binding As BindingSource = CType(source, BindingSource)
                If TypeOf binding.List Is DataView Then Return CType(binding.List, DataView).Table
                source = binding.DataSource
            End If
            If TypeOf source Is DataView Then Return CType(source, DataView).Table
            If TypeOf source Is DataTable Then Return CType(source, DataTable)
            If TypeOf source Is DataSet Then
                Dim ds As DataSet = CType(source, DataSet)
                If DataMember <> "" AndAlso ds.Tables.Contains(DataMember) Then Return ds.Tables(DataMember)
                If ds.Tables.Count > 0 Then Return ds.Tables(0)
            End If
            Return Nothing
        End Function

        ''' <summary>Loads DataSource through DataAdapter, if the report has one.</summary>
        Private Sub FillDataSource()
            If DataAdapter Is Nothing OrElse DataSource Is Nothing Then Return
            If TypeOf DataAdapter Is IDataAdapter AndAlso TypeOf DataSource Is DataSet Then
                CType(DataAdapter, IDataAdapter).Fill(CType(DataSource, DataSet))
                Return
            End If
            Dim table As DataTable = GetDataTable()
            If table IsNot Nothing Then CallByName(DataAdapter, "Fill", CallType.Method, table)
        End Sub

        ''' <summary>
        ''' The rows the detail band is printed for: the rows of the report's data, with the calculated
        ''' fields added and FilterString applied; one empty row when the report has no data.
        ''' </summary>
        Protected Overridable Function GetReportRows() As IList
            Dim source As DataTable = GetDataTable()
            If source Is Nothing Then
                _table = Nothing
                Return New List(Of Object) From {Nothing}
            End If
            _table = source.Copy()
            For Each field As CalculatedField In CalculatedFields
                If field.Name = "" OrElse _table.Columns.Contains(field.Name) Then Continue For
                _table.Columns.Add(field.Name, field.ClrType, Criteria(field.Expression))
            Next
            Dim view As New DataView(_table) With {.RowFilter = Criteria(FilterString)}
            Dim rows As New List(Of Object)
            For Each row As DataRowView In view
                rows.Add(row)
            Next
            Return rows
        End Function

        ''' <summary>A report expression written as a DataColumn expression.</summary>
        Private Shared Function Criteria(ByVal expression As String) As String
            If String.IsNullOrEmpty(expression) Then Return ""
            Return expression.Replace("==", "=").Replace("!=", "<>").Replace("&&", " AND ").Replace("||", " OR ")
        End Function
#End Region

#Region "Document"
        ''' <summary>Lays the report out on the pages of its printing system.</summary>
        Public Sub CreateDocument()
            CreateDocument(False)
        End Sub

        ''' <summary>Lays the report out; the pages are always made before this returns.</summary>
        Public Sub CreateDocument(ByVal buildPagesInBackground As Boolean)
            If Not OnBeforePrint() Then Return
            FillDataSource()
            _rows = GetReportRows()
            Dim ps As PrintingSystemBase = PrintingSystem
            ps.ClearContent()
            Dim width As Single = ps.PageSettings.ClientPageSize.Width
            Dim composer As New PageComposer(ps)
            Dim pageHeader As Band = Bands(BandKind.PageHeader)
            Dim pageFooter As Band = Bands(BandKind.PageFooter)
            If pageHeader IsNot Nothing AndAlso pageHeader.Visible Then composer.ReservedTop = pageHeader.HeightF
            If pageFooter IsNot Nothing AndAlso pageFooter.Visible Then composer.ReservedBottom = pageFooter.HeightF
            AddHandler composer.PageOpened,
                Sub(page As Page)
                    If pageHeader IsNot Nothing AndAlso pageHeader.OnBeforePrint() Then composer.PlaceAt(pageHeader.Render(width).Bricks, 0)
                    If pageFooter IsNot Nothing AndAlso pageFooter.OnBeforePrint() Then
                        composer.PlaceAt(pageFooter.Render(width).Bricks, ps.PageSettings.ClientPageSize.Height - pageFooter.HeightF)
                    End If
                End Sub

            _rowIndex = If(_rows.Count > 0, 0, -1)
            composer.NewPage()
            PlaceBand(composer, Bands(BandKind.ReportHeader), width)
            Dim detail As Band = Bands(BandKind.Detail)
            For i As Integer = 0 To _rows.Count - 1
                _rowIndex = i
                PlaceBand(composer, detail, width)
            Next
            _rowIndex = _rows.Count - 1
            PlaceBand(composer, Bands(BandKind.ReportFooter), width)
            composer.Finish()
            ps.OnDocumentChanged()
        End Sub

        Private Sub PlaceBand(ByVal composer As PageComposer, ByVal band As Band, ByVal width As Single)
            If band Is Nothing OrElse Not band.OnBeforePrint() Then Return
            If band.PageBreak = PageBreak.BeforeBand AndAlso composer.Y > 0 Then composer.NewPage()
            Dim content As BandContent = band.Render(width)
            ' The band is cut at its page breaks; each piece after a break starts a new page.
            Dim cuts As New List(Of Single)(content.Breaks)
            cuts.Add(content.Height)
            ' Only bricks not yet placed are cut from: placing moves a brick onto the page.
            Dim remaining As New List(Of Brick)(content.Bricks)
            Dim top As Single = 0
            For i As Integer = 0 To cuts.Count - 1
                Dim cut As Single = Math.Max(top, cuts(i))
                Dim last As Boolean = (i = cuts.Count - 1)
                Dim piece As List(Of Brick) = remaining.Where(Function(b) last OrElse b.Rect.Top < cut).ToList()
                remaining = remaining.Except(piece).ToList()
                For Each b As Brick In piece
                    b.Rect = New RectangleF(b.Rect.X, b.Rect.Y - top, b.Rect.Width, b.Rect.Height)
                Next
                If i > 0 Then composer.BreakPage()
                composer.Place(piece, cut - top)
                top = cut
            Next
            If band.PageBreak = PageBreak.AfterBand Then composer.BreakPage()
        End Sub

        ''' <summary>Makes the document and writes it as a PDF file.</summary>
        Public Sub ExportToPdf(ByVal path As String)
            CreateDocument()
            PrintingSystem.ExportToPdf(path)
        End Sub

        Public Sub ExportToPdf(ByVal stream As System.IO.Stream)
            CreateDocument()
            PrintingSystem.ExportToPdf(stream)
        End Sub

        ''' <summary>Makes the document and prints it on the default printer.</summary>
        Public Sub Print()
            CreateDocument()
            PrintingSystem.Print()
        End Sub

        Public Sub ShowPreviewDialog()
            Dim tool As New ReportPrintTool(Me)
            tool.ShowPreviewDialog()
        End Sub

        Public Sub ShowPreview()
            Dim tool As New ReportPrintTool(Me)
            tool.ShowPreview()
        End Sub
#End Region

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _printingSystem IsNot Nothing Then _printingSystem.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>Shows a report in the preview window, or prints it.</summary>
    Public Class ReportPrintTool
        Implements IDisposable

        Private _previewForm As Preview.PrintPreviewFormEx

        Public Sub New(ByVal report As XtraReport)
            Me.Report = report
        End Sub

        Public ReadOnly Property Report As XtraReport

        Public ReadOnly Property PrintingSystem As PrintingSystemBase
            Get
                Return Report.PrintingSystem
            End Get
        End Property

        Public ReadOnly Property PreviewForm As Preview.PrintPreviewFormEx
            Get
                If _previewForm Is Nothing Then _previewForm = New Preview.PrintPreviewFormEx With {.PrintingSystem = PrintingSystem}
                Return _previewForm
            End Get
        End Property

        Private Sub EnsureDocument()
            If PrintingSystem.Pages.Count = 0 Then Report.CreateDocument()
        End Sub

        Public Sub ShowPreviewDialog()
            EnsureDocument()
            PreviewForm.ShowDialog()
        End Sub

        Public Sub ShowPreview()
            EnsureDocument()
            PreviewForm.Show()
        End Sub

        Public Sub Print(Optional ByVal printerName As String = "")
            EnsureDocument()
            PrintingSystem.Print(printerName)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If _previewForm IsNot Nothing Then _previewForm.Dispose()
        End Sub
    End Class

End Namespace
