' Stand-in for a Word document (Microsoft.Office.Interop.Word._Document and Document), which can't
' be had here: the text of a document file, its mail merge, and the file it was read from or
' written to.
Namespace Microsoft.Office.Interop.Word

    Public Interface _Document
        Property Saved() As Boolean
        ReadOnly Property MailMerge() As MailMerge
        Sub [Select]()
        Sub Close(Optional ByVal SaveChanges As Object = Nothing)
    End Interface

    Public Class Document
        Implements _Document

        Private ReadOnly wordApplication As Application
        Private ReadOnly documentMerge As MailMerge
        Friend ReadOnly FullName As String
        Friend ReadOnly Content As String

        Friend Sub New(ByVal app As Application, ByVal path As String, ByVal text As String)
            wordApplication = app
            FullName = path
            Content = text
            documentMerge = New MailMerge(app, Me)
        End Sub

        Friend ReadOnly Property Name() As String
            Get
                Return IO.Path.GetFileName(FullName)
            End Get
        End Property

        Public Property Saved() As Boolean Implements _Document.Saved

        Public ReadOnly Property MailMerge() As MailMerge Implements _Document.MailMerge
            Get
                Return documentMerge
            End Get
        End Property

        Public Sub [Select]() Implements _Document.Select
            wordApplication.Selection = New Selection(Me)
        End Sub

        ''' <summary>
        ''' Closes the document. It is kept as a file already, so SaveChanges changes nothing.
        ''' </summary>
        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing) Implements _Document.Close
            wordApplication.Documents.Remove_Document(Me)
        End Sub
    End Class
End Namespace
