' Stand-in for DevExpress.LookAndFeel of the DevExpress WinForms suite, which can't be had here: skins and themes
' are appearance only, so these are plain settings. Written from the program's calls.
Imports System.ComponentModel

Namespace DevExpress.LookAndFeel

    ''' <summary>The look of one control: its own skin, or the program's default.</summary>
    Public Class UserLookAndFeel
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
        Public Property SkinName As String = ""
    End Class

    ''' <summary>The program-wide look that controls with UseDefaultLookAndFeel follow.</summary>
    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

End Namespace
