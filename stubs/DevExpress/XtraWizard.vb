' Stand-in for DevExpress.XtraWizard of the DevExpress WinForms suite, which can't be had here: a wizard that
' shows one page at a time under a header with the page's title and description, and steps through its Pages with
' Back, Next (Finish on the last page) and Cancel buttons. Written from the program's calls; members that only set
' appearance are plain properties.
Imports System.ComponentModel

Namespace DevExpress.XtraWizard

    ''' <summary>A page of a wizard; its Text is its title.</summary>
    Public Class BaseWizardPage
        Inherits Panel

        Private _allowNext As Boolean = True
        Private _allowBack As Boolean = True

        ''' <summary>Whether Next (or Finish) is enabled while this page is shown.</summary>
        Public Property AllowNext As Boolean
            Get
                Return _allowNext
            End Get
            Set(ByVal value As Boolean)
                _allowNext = value
                TryCast(Parent, WizardControl)?.UpdateButtons()
            End Set
        End Property

        Public Property AllowBack As Boolean
            Get
                Return _allowBack
            End Get
            Set(ByVal value As Boolean)
                _allowBack = value
                TryCast(Parent, WizardControl)?.UpdateButtons()
            End Set
        End Property

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
                TryCast(Parent, WizardControl)?.UpdateButtons()
            End Set
        End Property

        Friend Overridable ReadOnly Property Description As String
            Get
                Return ""
            End Get
        End Property
    End Class

    Public Class WizardPage
        Inherits BaseWizardPage

        Public Property DescriptionText As String = ""

        Friend Overrides ReadOnly Property Description As String
            Get
                Return DescriptionText
            End Get
        End Property
    End Class

    ''' <summary>The first page, showing its introduction text.</summary>
    Public Class WelcomeWizardPage
        Inherits BaseWizardPage

        Private ReadOnly _introduction As New Label With {.Dock = DockStyle.Fill, .Padding = New Padding(12)}

        Public Sub New()
            Controls.Add(_introduction)
        End Sub

        Public Property IntroductionText As String
            Get
                Return _introduction.Text
            End Get
            Set(ByVal value As String)
                _introduction.Text = value
            End Set
        End Property
    End Class

    ''' <summary>The last page; Next becomes Finish on it.</summary>
    Public Class CompletionWizardPage
        Inherits BaseWizardPage
    End Class

    Public Class WizardPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseWizardPage)

        Private ReadOnly _owner As WizardControl

        Friend Sub New(ByVal owner As WizardControl)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal pages As BaseWizardPage())
            For Each page As BaseWizardPage In pages
                Add(page)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseWizardPage)
            MyBase.InsertItem(index, item)
            _owner.PageAdded(item)
        End Sub
    End Class

    ''' <summary>Raised before a page is shown: Page is the page about to be shown, and Cancel keeps the current one.</summary>
    Public Class WizardPageChangingEventArgs
        Inherits CancelEventArgs

        Public Sub New(ByVal prevPage As BaseWizardPage, ByVal page As BaseWizardPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub

        Public ReadOnly Property PrevPage As BaseWizardPage
        Public ReadOnly Property Page As BaseWizardPage
    End Class

    Public Class WizardControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _pages As WizardPageCollection
        Private _selectedPage As BaseWizardPage
        Private ReadOnly _header As New Panel With {.Height = 64, .BackColor = Color.White}
        Private ReadOnly _title As New Label With {.Location = New Point(12, 10), .AutoSize = True, .Font = New Font(SystemFonts.DefaultFont, FontStyle.Bold)}
        Private ReadOnly _description As New Label With {.Location = New Point(24, 34), .AutoSize = True}
        Private ReadOnly _image As New PictureBox With {.Dock = DockStyle.Right, .Width = 64, .SizeMode = PictureBoxSizeMode.Zoom}
        Private ReadOnly _footer As New Panel With {.Height = 44}
        Private WithEvents _back As New Button With {.Text = "< Back", .Size = New Size(75, 23)}
        Private WithEvents _next As New Button With {.Text = "Next >", .Size = New Size(75, 23)}
        Private WithEvents _cancel As New Button With {.Text = "Cancel", .Size = New Size(75, 23)}

        Public Sub New()
            _pages = New WizardPageCollection(Me)
            _header.Controls.AddRange(New Control() {_title, _description, _image})
            _footer.Controls.AddRange(New Control() {_back, _next, _cancel})
            Controls.Add(_header)
            Controls.Add(_footer)
        End Sub

        Public Event SelectedPageChanging(ByVal sender As Object, ByVal e As WizardPageChangingEventArgs)
        Public Event CancelClick(ByVal sender As Object, ByVal e As CancelEventArgs)
        Public Event FinishClick(ByVal sender As Object, ByVal e As CancelEventArgs)

        Public ReadOnly Property Pages As WizardPageCollection
            Get
                Return _pages
            End Get
        End Property

        Public Property HeaderImage As Image
            Get
                Return _image.Image
            End Get
            Set(ByVal value As Image)
                _image.Image = value
            End Set
        End Property

        ''' <summary>The page shown; setting it raises SelectedPageChanging as the buttons do.</summary>
        Public Property SelectedPage As BaseWizardPage
            Get
                Return _selectedPage
            End Get
            Set(ByVal value As BaseWizardPage)
                If value Is _selectedPage Then Return
                Dim e As New WizardPageChangingEventArgs(_selectedPage, value)
                RaiseEvent SelectedPageChanging(Me, e)
                If Not e.Cancel Then ShowPage(value)
            End Set
        End Property

        Friend Sub PageAdded(ByVal page As BaseWizardPage)
            If page.Parent IsNot Me Then Controls.Add(page)
            If _selectedPage Is Nothing Then ShowPage(page) Else page.Visible = False
        End Sub

        Private Sub ShowPage(ByVal page As BaseWizardPage)
            _selectedPage = page
            For Each other As BaseWizardPage In _pages
                other.Visible = (other Is page)
            Next
            UpdateButtons()
            PerformLayout()
        End Sub

        Private ReadOnly Property IsLastPage As Boolean
            Get
                Return TypeOf _selectedPage Is CompletionWizardPage OrElse _pages.IndexOf(_selectedPage) = _pages.Count - 1
            End Get
        End Property

        Friend Sub UpdateButtons()
            If _selectedPage Is Nothing Then Return
            _title.Text = _selectedPage.Text
            _description.Text = _selectedPage.Description
            _back.Enabled = _selectedPage.AllowBack AndAlso _pages.IndexOf(_selectedPage) > 0
            _next.Enabled = _selectedPage.AllowNext
            _next.Text = If(IsLastPage, "Finish", "Next >")
        End Sub

        ''' <summary>
        ''' Finish and Cancel only raise FinishClick and CancelClick in this stub, and the e.Cancel
        ''' the handlers set is never read afterwards. In DevExpress, a wizard placed on a form
        ''' closes that form after these events unless a handler sets e.Cancel.
        ''' </summary>
        Private Sub _next_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _next.Click
            If IsLastPage Then
                RaiseEvent FinishClick(Me, New CancelEventArgs())
            Else
                SelectedPage = _pages(_pages.IndexOf(_selectedPage) + 1)
            End If
        End Sub

        Private Sub _back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _back.Click
            SelectedPage = _pages(_pages.IndexOf(_selectedPage) - 1)
        End Sub

        Private Sub _cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _cancel.Click
            RaiseEvent CancelClick(Me, New CancelEventArgs())
        End Sub

        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            _header.SetBounds(0, 0, Width, _header.Height)
            _footer.SetBounds(0, Height - _footer.Height, Width, _footer.Height)
            _cancel.Location = New Point(Width - 87, 10)
            _next.Location = New Point(Width - 172, 10)
            _back.Location = New Point(Width - 252, 10)
            If _selectedPage IsNot Nothing Then
                _selectedPage.SetBounds(0, _header.Height, Width, Math.Max(0, Height - _header.Height - _footer.Height))
            End If
            MyBase.OnLayout(levent)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            UpdateButtons()
        End Sub
    End Class

End Namespace
