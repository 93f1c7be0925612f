' Stand-in for the preview of DevExpress.XtraPrinting (DevExpress.XtraPrinting.Control and .Preview), which can't be
' had here: PrintControl shows a printing system's pages, the preview form wraps it with a tool bar (print, zoom,
' pages, PDF export, watermark, close) whose commands follow PrintingSystem.SetCommandVisibility, and the bar and item
' types that the program's print form declares, whose preview bars run their items' commands on its PrintControl.
Imports System.ComponentModel
Imports DevExpress.XtraPrinting.Control

Namespace DevExpress.XtraPrinting.Control

    ''' <summary>Shows the pages of its printing system one below the other, at its Zoom.</summary>
    Public Class PrintControl
        Inherits ScrollableControl

        Private Const Gap As Integer = 12
        Private _printingSystem As PrintingSystemBase
        Private _zoom As Single = 1.0!

        Public Sub New()
            DoubleBuffered = True
            AutoScroll = True
            BackColor = SystemColors.AppWorkspace
        End Sub

        Public Property PrintingSystem As PrintingSystemBase
            Get
                Return _printingSystem
            End Get
            Set(ByVal value As PrintingSystemBase)
                If _printingSystem IsNot Nothing Then RemoveHandler _printingSystem.DocumentChanged, AddressOf OnDocumentChanged
                _printingSystem = value
                If _printingSystem IsNot Nothing Then AddHandler _printingSystem.DocumentChanged, AddressOf OnDocumentChanged
                UpdateLayout()
            End Set
        End Property

        ''' <summary>1 shows the pages at their printed size.</summary>
        Public Property Zoom As Single
            Get
                Return _zoom
            End Get
            Set(ByVal value As Single)
                _zoom = Math.Max(0.1!, Math.Min(5.0!, value))
                UpdateLayout()
            End Set
        End Property

        Public ReadOnly Property PageCount As Integer
            Get
                Return If(_printingSystem Is Nothing, 0, _printingSystem.Pages.Count)
            End Get
        End Property

        ''' <summary>The page at the top of the view.</summary>
        Public Property SelectedPageIndex As Integer
            Get
                For i As Integer = 0 To PageCount - 1
                    If PageTop(i) + PageSize(i).Height / 2 > -AutoScrollPosition.Y Then Return i
                Next
                Return Math.Max(0, PageCount - 1)
            End Get
            Set(ByVal value As Integer)
                If PageCount = 0 Then Return
                value = Math.Max(0, Math.Min(PageCount - 1, value))
                AutoScrollPosition = New Point(-AutoScrollPosition.X, PageTop(value) - Gap)
                Invalidate()
            End Set
        End Property

        Private Sub OnDocumentChanged(ByVal sender As Object, ByVal e As EventArgs)
            UpdateLayout()
        End Sub

        ''' <summary>Pixels per hundredth of an inch.</summary>
        Private ReadOnly Property PixelsPerUnit As Single
            Get
                Using g As Graphics = CreateGraphics()
                    Return g.DpiX / 100.0! * _zoom
                End Using
            End Get
        End Property

        Private Function PageSize(ByVal index As Integer) As Size
            Dim size As SizeF = _printingSystem.Pages(index).PageSize
            Return New Size(CInt(size.Width * PixelsPerUnit), CInt(size.Height * PixelsPerUnit))
        End Function

        Private Function PageTop(ByVal index As Integer) As Integer
            Dim top As Integer = Gap
            For i As Integer = 0 To index - 1
                top += PageSize(i).Height + Gap
            Next
            Return top
        End Function

        Private Sub UpdateLayout()
            Dim width As Integer = 0
            For i As Integer = 0 To PageCount - 1
                width = Math.Max(width, PageSize(i).Width)
            Next
            AutoScrollMinSize = New Size(width + 2 * Gap, If(PageCount = 0, 0, PageTop(PageCount - 1) + PageSize(PageCount - 1).Height + Gap))
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If PageCount = 0 Then Return
            Dim scale As Single = PixelsPerUnit
            For i As Integer = 0 To PageCount - 1
                Dim size As Size = PageSize(i)
                Dim left As Integer = Math.Max(Gap, (ClientSize.Width - size.Width) \ 2) + AutoScrollPosition.X
                Dim top As Integer = PageTop(i) + AutoScrollPosition.Y
                Dim bounds As New Rectangle(left, top, size.Width, size.Height)
                If Not bounds.IntersectsWith(e.ClipRectangle) Then Continue For
                e.Graphics.FillRectangle(Brushes.White, bounds)
                e.Graphics.DrawRectangle(Pens.Gray, bounds)
                Dim state = e.Graphics.Save()
                e.Graphics.SetClip(bounds)
                e.Graphics.TranslateTransform(left, top)
                e.Graphics.ScaleTransform(scale, scale)
                _printingSystem.Pages(i).Draw(New GdiPageCanvas(e.Graphics), _printingSystem.Watermark)
                e.Graphics.Restore(state)
            Next
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            Invalidate()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraPrinting.Preview

    ''' <summary>
    ''' The preview window: a tool bar over a PrintControl. Each command's button shows only while the
    ''' printing system leaves the command visible.
    ''' </summary>
    Public Class PrintPreviewFormEx
        Inherits Form

        Private ReadOnly _bar As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden}
        Private ReadOnly _pageLabel As New ToolStripLabel
        Private _printingSystem As PrintingSystemBase

        Public Sub New()
            Text = "Preview"
            Size = New Size(800, 700)
            StartPosition = FormStartPosition.CenterParent
            ShowInTaskbar = False
            PrintControl.Dock = DockStyle.Fill
            Controls.Add(PrintControl)
            Controls.Add(_bar)
            AddCommand("Print...", PrintingSystemCommand.Print, AddressOf PrintWithDialog)
            AddCommand("Quick Print", PrintingSystemCommand.PrintDirect, Sub() PrintingSystem.Print())
            AddCommand("Zoom In", PrintingSystemCommand.ZoomIn, Sub() PrintControl.Zoom *= 1.25!)
            AddCommand("Zoom Out", PrintingSystemCommand.ZoomOut, Sub() PrintControl.Zoom /= 1.25!)
            AddCommand("First", PrintingSystemCommand.ShowFirstPage, Sub() GoToPage(0))
            AddCommand("Previous", PrintingSystemCommand.ShowPrevPage, Sub() GoToPage(PrintControl.SelectedPageIndex - 1))
            AddCommand("Next", PrintingSystemCommand.ShowNextPage, Sub() GoToPage(PrintControl.SelectedPageIndex + 1))
            AddCommand("Last", PrintingSystemCommand.ShowLastPage, Sub() GoToPage(PrintControl.PageCount - 1))
            AddCommand("PDF...", PrintingSystemCommand.ExportPdf, AddressOf ExportPdf)
            AddCommand("Watermark...", PrintingSystemCommand.Watermark, AddressOf EditWatermark)
            AddCommand("Close", PrintingSystemCommand.ClosePreview, AddressOf Close)
            _bar.Items.Add(_pageLabel)
        End Sub

        Public ReadOnly Property PrintControl As New PrintControl

        ''' <summary>Whether the window keeps its size and place for next time; this preview keeps none.</summary>
        Public Property SaveState As Boolean = True

        Public Property PrintingSystem As PrintingSystemBase
            Get
                Return _printingSystem
            End Get
            Set(ByVal value As PrintingSystemBase)
                _printingSystem = value
                PrintControl.PrintingSystem = value
                If value IsNot Nothing Then Text = "Preview - " & value.DocumentName
            End Set
        End Property

        Private Sub AddCommand(ByVal caption As String, ByVal command As PrintingSystemCommand, ByVal action As Action)
            Dim button As New ToolStripButton(caption) With {.Tag = command}
            AddHandler button.Click,
                Sub()
                    Try
                        action()
                    Catch ex As Exception
                        ' No printer, or a file that can't be written: the preview stays open.
                        MessageBox.Show(Me, ex.Message, caption.TrimEnd("."c), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End Sub
            _bar.Items.Add(button)
        End Sub

        ''' <summary>The tool bar button of a command, if it has one.</summary>
        Public Function CommandButton(ByVal command As PrintingSystemCommand) As ToolStripItem
            For Each item As ToolStripItem In _bar.Items
                If TypeOf item.Tag Is PrintingSystemCommand AndAlso CType(item.Tag, PrintingSystemCommand) = command Then Return item
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            ' Button visibility is read from the printing system only here, when the form loads,
            ' so a later SetCommandVisibility call leaves the bar as it was in this stub, while
            ' DevExpress updates the preview's buttons as visibility changes.
            UpdateCommands()
        End Sub

        Private Sub UpdateCommands()
            For Each item As ToolStripItem In _bar.Items
                If TypeOf item.Tag Is PrintingSystemCommand Then
                    item.Visible = _printingSystem Is Nothing OrElse
                        _printingSystem.GetCommandVisibility(CType(item.Tag, PrintingSystemCommand)) <> CommandVisibility.None
                End If
            Next
            _pageLabel.Text = PrintControl.PageCount & If(PrintControl.PageCount = 1, " page", " pages")
        End Sub

        Private Sub GoToPage(ByVal index As Integer)
            PrintControl.SelectedPageIndex = index
        End Sub

        Private Sub PrintWithDialog()
            Using document As System.Drawing.Printing.PrintDocument = PrintingSystem.CreatePrintDocument(), dialog As New PrintDialog With {.Document = document, .UseEXDialog = True}
                If dialog.ShowDialog(Me) = DialogResult.OK Then document.Print()
            End Using
        End Sub

        Private Sub ExportPdf()
            Using dialog As New SaveFileDialog With {.Filter = "PDF files (*.pdf)|*.pdf", .FileName = PrintingSystem.DocumentName & ".pdf"}
                If dialog.ShowDialog(Me) = DialogResult.OK Then PrintingSystem.ExportToPdf(dialog.FileName)
            End Using
        End Sub

        Private Sub EditWatermark()
            PrintingSystem.Watermark.Text = Microsoft.VisualBasic.Interaction.InputBox("Watermark text:", "Watermark", PrintingSystem.Watermark.Text)
            PrintControl.Invalidate()
        End Sub
    End Class

    ''' <summary>
    ''' Links preview bar items to the PrintControl whose commands they run: each preview bar of its
    ''' Bars shows its items as buttons, and a button runs its item's command on the control's pages.
    ''' </summary>
    Public Class PrintBarManager
        Inherits XtraBars.BarManager

        Private WithEvents _bars As New XtraEditors.Controls.NotifyingCollection(Of XtraBars.Bar)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property PrintControl As PrintControl

        Public ReadOnly Property Bars As XtraEditors.Controls.NotifyingCollection(Of XtraBars.Bar)
            Get
                Return _bars
            End Get
        End Property

        Private Sub _bars_CollectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _bars.CollectionChanged
            For Each bar As XtraBars.Bar In _bars
                If TypeOf bar Is PreviewBar Then DirectCast(bar, PreviewBar).Manager = Me
            Next
        End Sub

        ''' <summary>Runs a command on the pages that PrintControl shows.</summary>
        Friend Sub ExecCommand(ByVal command As PrintingSystemCommand)
            Dim ps As PrintingSystemBase = PrintControl?.PrintingSystem
            If ps Is Nothing Then Return
            ' Commands not listed here, Watermark among them, do nothing in this stub, while
            ' DevExpress's preview bar manager runs them through the printing system.
            Select Case command
                Case PrintingSystemCommand.Print
                    Using document As System.Drawing.Printing.PrintDocument = ps.CreatePrintDocument(), dialog As New PrintDialog With {.Document = document, .UseEXDialog = True}
                        If dialog.ShowDialog(PrintControl.FindForm()) = DialogResult.OK Then document.Print()
                    End Using
                Case PrintingSystemCommand.PrintDirect : ps.Print()
                Case PrintingSystemCommand.ZoomIn : PrintControl.Zoom *= 1.25!
                Case PrintingSystemCommand.ZoomOut : PrintControl.Zoom /= 1.25!
                Case PrintingSystemCommand.ShowFirstPage : PrintControl.SelectedPageIndex = 0
                Case PrintingSystemCommand.ShowPrevPage : PrintControl.SelectedPageIndex -= 1
                Case PrintingSystemCommand.ShowNextPage : PrintControl.SelectedPageIndex += 1
                Case PrintingSystemCommand.ShowLastPage : PrintControl.SelectedPageIndex = PrintControl.PageCount - 1
                Case PrintingSystemCommand.ExportPdf
                    Using dialog As New SaveFileDialog With {.Filter = "PDF files (*.pdf)|*.pdf", .FileName = ps.DocumentName & ".pdf"}
                        If dialog.ShowDialog(PrintControl.FindForm()) = DialogResult.OK Then ps.ExportToPdf(dialog.FileName)
                    End Using
                Case PrintingSystemCommand.ClosePreview : PrintControl.FindForm()?.Close()
            End Select
        End Sub
    End Class

    ''' <summary>A preview tool bar: shown in its StandaloneBarDockControl, a button for each command item given to it.</summary>
    Public Class PreviewBar
        Inherits XtraBars.Bar

        Private ReadOnly _items As New List(Of XtraBars.BarItem)
        Private WithEvents _toolStrip As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.None, .AutoSize = True}
        Private _dockControl As XtraBars.StandaloneBarDockControl

        Public Property BarName As String = ""
        Public Property Text As String = ""
        Friend Property Manager As PrintBarManager

        Public Overrides Property StandaloneBarDockControl As XtraBars.StandaloneBarDockControl
            Get
                Return _dockControl
            End Get
            Set(ByVal value As XtraBars.StandaloneBarDockControl)
                _dockControl?.Controls.Remove(_toolStrip)
                _dockControl = value
                value?.Controls.Add(_toolStrip)
            End Set
        End Property

        Public Sub AddItems(ByVal items() As XtraBars.BarItem)
            _items.AddRange(items)
            ShowItems()
        End Sub

        ' Shown again when the bar first shows, as the items' captions may be set after they are added.
        Private Sub ShowItems() Handles _toolStrip.HandleCreated
            _toolStrip.Items.Clear()
            For Each item As XtraBars.BarItem In _items
                Dim command As PrintPreviewBarItem = TryCast(item, PrintPreviewBarItem)
                ' Only PrintPreviewBarItem items get a button here, so static, sub, zoom and
                ' progress items added to the bar show nothing in this stub, unlike DevExpress,
                ' where each of these item kinds appears on the bar.
                If command Is Nothing Then Continue For
                Dim button As New ToolStripButton(command.Caption)
                AddHandler button.Click,
                    Sub()
                        Try
                            Manager?.ExecCommand(command.Command)
                        Catch ex As Exception
                            ' No printer, or a file that can't be written: the form stays open.
                            MessageBox.Show(_toolStrip.FindForm(), ex.Message, command.Caption.TrimEnd("."c), MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try
                    End Sub
                _toolStrip.Items.Add(button)
            Next
        End Sub
    End Class

    ''' <summary>A preview tool bar button that runs one printing-system command.</summary>
    Public Class PrintPreviewBarItem
        Inherits XtraBars.BarButtonItem

        Public Property Command As PrintingSystemCommand
        ''' <summary>
        ''' Kept but never read: the button that ShowItems makes for the item stays clickable and
        ''' runs its command when this is False, unlike DevExpress, where a disabled bar item can't
        ''' be clicked.
        ''' </summary>
        Public Property Enabled As Boolean = True
    End Class

    Public Class PrintPreviewBarCheckItem
        Inherits PrintPreviewBarItem

        ''' <summary>
        ''' Kept but never read: the item shows as a plain button in this stub, not in the pressed
        ''' state that DevExpress gives a checked item.
        ''' </summary>
        Public Property Checked As Boolean
    End Class

    Public Class PrintPreviewStaticItem
        Inherits XtraBars.BarStaticItem

    End Class

    Public Class PrintPreviewSubItem
        Inherits XtraBars.BarItem

        Public Property Command As PrintingSystemCommand
    End Class

    Public Class ProgressBarEditItem
        Inherits XtraBars.BarItem
    End Class

    Public Class ZoomBarEditItem
        Inherits XtraBars.BarItem

        Public Property EditValue As Object
    End Class

    Public Class PrintPreviewRepositoryItemComboBox
        Inherits XtraEditors.Repository.RepositoryItemComboBox
    End Class

End Namespace
