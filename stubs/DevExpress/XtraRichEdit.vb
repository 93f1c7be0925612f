' Stand-in for DevExpress.XtraRichEdit (and its API.Native document) of the DevExpress WinForms suite, which can't
' be had here: a rich text box that shows the HTML it is given as text. Written from the program's calls; members
' that only set appearance are plain properties.
Imports System.Text.RegularExpressions
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils

Namespace DevExpress.XtraRichEdit

    Public Enum RichEditViewType
        Simple
    End Enum

    Public Enum DocumentCapability
        [Default]
        Disabled
    End Enum

    Public Enum DocumentFormat
        Undefined
        Html
    End Enum

    Public Enum RichEditRulerVisibility
        Auto
        Hidden
    End Enum

    Public Enum RichEditScrollbarVisibility
        Auto
        Hidden
    End Enum

    Public Class RichEditBehaviorOptions
        Public Property Zooming As DocumentCapability
    End Class

    Public Class DocumentSaveOptions
        Public Property CurrentFormat As DocumentFormat
    End Class

    Public Class RulerOptions
        Public Property Visibility As RichEditRulerVisibility
    End Class

    Public Class ScrollbarOptions
        Public Property Visibility As RichEditScrollbarVisibility
    End Class

    Public Class RichEditControlOptions
        Public ReadOnly Property Behavior As New RichEditBehaviorOptions
        Public ReadOnly Property DocumentSaveOptions As New DocumentSaveOptions
        Public ReadOnly Property HorizontalRuler As New RulerOptions
        Public ReadOnly Property VerticalRuler As New RulerOptions
        Public ReadOnly Property HorizontalScrollbar As New ScrollbarOptions
    End Class

    Public Class RichEditAppearance
        Public ReadOnly Property Text As New AppearanceObject
    End Class

    Public Class RichEditControl
        Inherits RichTextBox

        Public Sub New()
            Document = New API.Native.Document(Me)
        End Sub

        Public ReadOnly Property Document As API.Native.Document
        Public ReadOnly Property Options As New RichEditControlOptions
        Public ReadOnly Property Appearance As New RichEditAppearance
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property ActiveViewType As RichEditViewType
    End Class

End Namespace

Namespace DevExpress.XtraRichEdit.API.Native

    ''' <summary>The document of a rich edit control.</summary>
    Public Class Document
        Private ReadOnly _owner As RichEditControl
        Private _htmlText As String = ""

        Friend Sub New(ByVal owner As RichEditControl)
            _owner = owner
        End Sub

        ''' <summary>The document as HTML; setting it shows its text, line breaks kept and tags left out.</summary>
        Public Property HtmlText As String
            Get
                Return _htmlText
            End Get
            Set(ByVal value As String)
                _htmlText = If(value, "")
                Dim text As String = Regex.Replace(_htmlText, "\s*<(br|/p|/div|/tr|/li|/h\d)\b[^>]*>\s*", vbCrLf, RegexOptions.IgnoreCase)
                text = Regex.Replace(text, "<(script|style)\b.*?</\1>|<[^>]*>", "", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                _owner.Text = System.Net.WebUtility.HtmlDecode(text).Trim()
            End Set
        End Property
    End Class

End Namespace
