' Stand-in for DevExpress.XtraBars of the DevExpress WinForms suite, which can't be had here: the tool bar types
' that the forms declare. No code of the program sets them up, so they are bare types to build on.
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

    Public Class Bar
    End Class

    Public Class BarItem
        Inherits Component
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

    Public Class StandaloneBarDockControl
        Inherits Control
    End Class

End Namespace
