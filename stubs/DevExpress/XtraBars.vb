' Stand-in for DevExpress.XtraBars of the DevExpress WinForms suite, which can't be had here: the tool bar types
' that the forms declare, and the bar of buttons that the main window's calendar page shows on its dock.
' Written from the program's calls.
Imports System.ComponentModel

Namespace DevExpress.XtraBars

    Public Class BarManager
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    ''' <summary>
    ''' A tool bar: on its StandaloneBarDockControl it shows a button for each item added, which
    ''' raises the item's ItemClick.
    ''' </summary>
    Public Class Bar
        Private ReadOnly _toolStrip As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.None, .AutoSize = True}
        Private _dockControl As StandaloneBarDockControl

        Public Overridable Property StandaloneBarDockControl As StandaloneBarDockControl
            Get
                Return _dockControl
            End Get
            Set(ByVal value As StandaloneBarDockControl)
                _dockControl?.Controls.Remove(_toolStrip)
                _dockControl = value
                value?.Controls.Add(_toolStrip)
            End Set
        End Property

        Public Sub AddItem(ByVal item As BarItem)
            Dim button As New ToolStripButton(item.Caption)
            AddHandler button.Click, Sub(sender, e) item.PerformClick()
            _toolStrip.Items.Add(button)
        End Sub
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class BarItem
        Inherits Component

        Public Overridable Property Caption As String

        Public Event ItemClick As ItemClickEventHandler

        Public Overridable Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem
    End Class

    Public Class BarToolbarsListItem
        Inherits BarItem
    End Class

    Public Class BarDockControl
        Inherits Control
    End Class

    ''' <summary>The place of bars outside the form's edges: its bars stand side by side, in the order they came.</summary>
    Public Class StandaloneBarDockControl
        Inherits Control

        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim left As Integer = 0
            For Each bar As Control In Controls
                bar.Location = New Point(left, 0)
                left += bar.Width
            Next
        End Sub
    End Class

End Namespace
