' Stand-in for DevExpress.XtraTab of the DevExpress WinForms suite, which can't be had here: a tab control and its
' pages, on the Windows Forms TabControl. Written from the program's calls; members that only set appearance
' are plain properties.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private _selectedTabPage As XtraTabPage
        Private _showTabHeader As DefaultBoolean = DefaultBoolean.Default

        Public Shadows ReadOnly Property Appearance As New AppearanceObject

        ''' <summary>The page shown; a page chosen before it is added is shown once it is added.</summary>
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                _selectedTabPage = value
                If TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property

        ''' <summary>False hides the tabs, so that the program alone chooses the page.</summary>
        Public Property ShowTabHeader As DefaultBoolean
            Get
                Return _showTabHeader
            End Get
            Set(ByVal value As DefaultBoolean)
                _showTabHeader = value
                If value = DefaultBoolean.False Then
                    MyBase.Appearance = TabAppearance.FlatButtons
                    ItemSize = New Size(0, 1)
                    SizeMode = TabSizeMode.Fixed
                End If
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control Is _selectedTabPage Then SelectedTab = _selectedTabPage
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPageAppearance
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Public ReadOnly Property Appearance As New XtraTabPageAppearance
    End Class

End Namespace
