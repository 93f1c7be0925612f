' Stand-in for DevExpress.XtraEditors.Controls of the DevExpress WinForms suite, which can't be had here: the
' item types, collections, enums and event arguments of the editors. Written from the program's calls.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.Data

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        Office2003
    End Enum

    Public Enum ButtonPredefines
        Ellipsis
        Combo
    End Enum

    Public Enum CheckStyles
        Standard
    End Enum

    Public Enum ExceptionMode
        DisplayError
        NoAction
    End Enum

    Public Enum PictureSizeMode
        Clip
        Zoom
    End Enum

    ''' <summary>A button drawn inside an editor (the drop-down arrow, the ellipsis).</summary>
    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Property Kind As ButtonPredefines
    End Class

    ''' <summary>A collection that tells its owner when its items change.</summary>
    Public Class NotifyingCollection(Of T)
        Inherits Collection(Of T)

        Public Event CollectionChanged As EventHandler

        Public Sub AddRange(ByVal newItems As IEnumerable(Of T))
            For Each item As T In newItems
                Items.Add(item)
            Next
            OnCollectionChanged()
        End Sub

        Protected Overridable Sub OnCollectionChanged()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            OnCollectionChanged()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As T)
            MyBase.SetItem(index, item)
            OnCollectionChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            OnCollectionChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnCollectionChanged()
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits NotifyingCollection(Of EditorButton)
    End Class

    ''' <summary>The items a combo box offers.</summary>
    Public Class ComboBoxItemCollection
        Inherits NotifyingCollection(Of Object)
    End Class

    ''' <summary>One choice of a radio group: the value it stands for and the text shown.</summary>
    Public Class RadioGroupItem
        Public Sub New(ByVal value As Object, ByVal description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public Property Value As Object
        Public Property Description As String
    End Class

    Public Class RadioGroupItemCollection
        Inherits NotifyingCollection(Of RadioGroupItem)
    End Class

    ''' <summary>A column of a lookup's drop-down list.</summary>
    Public Class LookUpColumnInfo
        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer, ByVal formatType As FormatType, ByVal formatString As String, ByVal visible As Boolean, ByVal alignment As HorzAlignment)
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment, ColumnSortOrder.None)
        End Sub

        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer, ByVal formatType As FormatType, ByVal formatString As String, ByVal visible As Boolean, ByVal alignment As HorzAlignment, ByVal sortOrder As ColumnSortOrder)
            Me.FieldName = fieldName
            Me.Caption = caption
            Me.Width = width
            Me.FormatType = formatType
            Me.FormatString = formatString
            Me.Visible = visible
            Me.Alignment = alignment
            Me.SortOrder = sortOrder
        End Sub

        Public Property FieldName As String
        Public Property Caption As String
        Public Property Width As Integer
        Public Property FormatType As FormatType
        Public Property FormatString As String
        Public Property Visible As Boolean
        Public Property Alignment As HorzAlignment
        Public Property SortOrder As ColumnSortOrder
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits NotifyingCollection(Of LookUpColumnInfo)
    End Class

    ''' <summary>Raised after an item of a checked list changed its check state.</summary>
    Public Class ItemCheckEventArgs
        Inherits EventArgs

        Public Sub New(ByVal index As Integer, ByVal state As CheckState)
            Me.Index = index
            Me.State = state
        End Sub

        Public ReadOnly Property Index As Integer
        Public ReadOnly Property State As CheckState
    End Class

    ''' <summary>The value an in-place editor is about to post, which the handler may refuse.</summary>
    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs

        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class

End Namespace
