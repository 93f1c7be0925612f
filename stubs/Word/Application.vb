' Stand-in for Microsoft Word (Microsoft.Office.Interop.Word.Application), which can't be had here.
' CreateObject("Word.Application") finds it by its ProgId. It opens plain-text documents whose merge
' fields are written «FieldName», merges them with a CSV data source, and while Visible shows the
' active document in a plain window.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Word

    <ComVisible(True), ProgId("Word.Application")> _
    Public Class Application

        Private ReadOnly openDocuments As Documents
        Private wordWindow As Form
        Private wordText As TextBox
        Private isVisible As Boolean = False

        Public Sub New()
            openDocuments = New Documents(Me)
        End Sub

        Public ReadOnly Property Documents() As Documents
            Get
                Return openDocuments
            End Get
        End Property

        ''' <summary>
        ''' This property is settable, and Document.Select sets it here; Word's
        ''' Application.Selection is read-only and follows the active window.
        ''' </summary>
        Public Property Selection() As Selection

        Public Property Visible() As Boolean
            Get
                Return isVisible
            End Get
            Set(ByVal value As Boolean)
                isVisible = value
                Show_Active_Document()
            End Set
        End Property

        ''' <summary>
        ''' Shows the last document still open, while Word is visible.
        ''' </summary>
        Friend Sub Show_Active_Document()
            If Not isVisible Then
                If wordWindow IsNot Nothing Then wordWindow.Hide()
                Return
            End If
            If wordWindow Is Nothing OrElse wordWindow.IsDisposed Then
                wordWindow = New Form()
                wordWindow.Size = New Size(640, 480)
                wordText = New TextBox()
                wordText.Multiline = True
                wordText.ReadOnly = True
                wordText.ScrollBars = ScrollBars.Both
                wordText.Dock = DockStyle.Fill
                wordWindow.Controls.Add(wordText)
            End If
            Dim active As Document = openDocuments.Active
            wordWindow.Text = If(active Is Nothing, "Word", active.Name & " - Word")
            wordText.Text = If(active Is Nothing, "", active.Content.Replace(ControlChars.FormFeed, ControlChars.CrLf))
            wordWindow.Show()
        End Sub
    End Class

    Public Class Documents

        Private ReadOnly wordApplication As Application
        Private ReadOnly openDocuments As New List(Of Document)

        Friend Sub New(ByVal app As Application)
            wordApplication = app
        End Sub

        Public Function Open(ByVal FileName As Object) As Document
            Dim path As String = CStr(FileName)
            ' A missing file fails here with the .NET exception from ReadAllText, where Word's
            ' Open fails with a COMException.
            Return Add_Document(New Document(wordApplication, path, IO.File.ReadAllText(path)))
        End Function

        Friend Function Add_Document(ByVal doc As Document) As Document
            openDocuments.Add(doc)
            wordApplication.Show_Active_Document()
            Return doc
        End Function

        Friend Sub Remove_Document(ByVal doc As Document)
            openDocuments.Remove(doc)
            wordApplication.Show_Active_Document()
        End Sub

        Friend ReadOnly Property Active() As Document
            Get
                If openDocuments.Count = 0 Then Return Nothing
                Return openDocuments(openDocuments.Count - 1)
            End Get
        End Property
    End Class

    Public Class Selection

        Friend ReadOnly Document As Document

        Friend Sub New(ByVal doc As Document)
            Document = doc
        End Sub
    End Class
End Namespace
