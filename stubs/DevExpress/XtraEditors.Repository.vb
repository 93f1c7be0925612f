' Stand-in for DevExpress.XtraEditors.Repository of the DevExpress WinForms suite, which can't be had here: the
' repository items, which are both the Properties of the editors and the column editors of the grids.
' Written from the program's calls; members that only set appearance are plain properties.
Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' The settings of an editor. An editor keeps one as its Properties; a grid column shares one
    ''' with the in-place editors that CreateEditor makes. EditValueChanged is raised with the
    ''' editor as sender whenever an editor that uses these settings changes its value.
    ''' </summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private _initializing As Boolean

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property BorderStyle As BorderStyles = BorderStyles.Default
        Public Property NullText As String = ""
        Public ReadOnly Property Appearance As New Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Event EditValueChanged As EventHandler
        ''' <summary>Raised when a setting that the editor shows (items, data source, caption) changes.</summary>
        Public Event PropertiesChanged As EventHandler

        ''' <summary>Set while a grid gives its in-place editor the cell's value, which is no change by the user.</summary>
        Friend EditValueChangedLocked As Boolean

        Friend Sub RaiseEditValueChanged(ByVal editor As Object, ByVal e As EventArgs)
            If Not EditValueChangedLocked Then RaiseEvent EditValueChanged(editor, e)
        End Sub

        Protected Sub OnPropertiesChanged()
            If Not _initializing Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>An editor of this kind that uses these settings, for in-place editing.</summary>
        Public Overridable Function CreateEditor() As Control
            Return Nothing
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            OnPropertiesChanged()
        End Sub
    End Class

    ''' <summary>The repository items of a grid, found by name.</summary>
    Public Class RepositoryItemCollection
        Inherits NotifyingCollection(Of RepositoryItem)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As RepositoryItem
            Get
                For Each repositoryItem As RepositoryItem In Me
                    If repositoryItem.Name = name Then Return repositoryItem
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property BeepOnError As Boolean
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Public ReadOnly Property Mask As New MaskProperties

        Public Overrides Function CreateEditor() As Control
            Return New TextEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public ReadOnly Property Buttons As New EditorButtonCollection
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Private WithEvents _items As New ComboBoxItemCollection

        Public ReadOnly Property Items As ComboBoxItemCollection
            Get
                Return _items
            End Get
        End Property

        Private Sub _items_CollectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _items.CollectionChanged
            OnPropertiesChanged()
        End Sub

        Public Overrides Function CreateEditor() As Control
            Return New ComboBoxEdit(Me)
        End Function
    End Class

    ''' <summary>
    ''' A lookup: the editor shows the DisplayMember of a DataSource row and its value is that row's
    ''' ValueMember.
    ''' </summary>
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit

        Private _dataSource As Object
        Private _displayMember As String = ""
        Private _valueMember As String = ""

        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property ShowHeader As Boolean = True

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(ByVal value As String)
                _displayMember = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(ByVal value As String)
                _valueMember = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>The DataSource row (a DataRowView for a data table) whose ValueMember is the key, or Nothing.</summary>
        Public Function GetDataSourceRowByKeyValue(ByVal keyValue As Object) As Object
            If keyValue Is Nothing OrElse IsDBNull(keyValue) OrElse _dataSource Is Nothing Then Return Nothing
            For Each row As Object In ListBindingHelper.GetList(_dataSource)
                Dim value As Object = TypeDescriptor.GetProperties(row).Find(_valueMember, True)?.GetValue(row)
                If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso (value.Equals(keyValue) OrElse value.ToString() = keyValue.ToString()) Then
                    Return row
                End If
            Next
            Return Nothing
        End Function

        Public Overrides Function CreateEditor() As Control
            Return New LookUpEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property VistaTimeProperties As New RepositoryItemTimeEdit
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemButtonEdit

        Public Property ShowSystemColors As Boolean = True
        Public Property ShowWebColors As Boolean = True
    End Class

    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemLookUpEdit
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String = ""

        Public Property CheckStyle As CheckStyles = CheckStyles.Standard

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Overrides Function CreateEditor() As Control
            Return New CheckEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Private WithEvents _items As New RadioGroupItemCollection

        Public ReadOnly Property Items As RadioGroupItemCollection
            Get
                Return _items
            End Get
        End Property

        Private Sub _items_CollectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _items.CollectionChanged
            OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private _sizeMode As PictureSizeMode = PictureSizeMode.Clip

        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(ByVal value As PictureSizeMode)
                _sizeMode = value
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
    End Class

End Namespace
