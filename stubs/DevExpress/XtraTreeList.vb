' Stand-in for DevExpress.XtraTreeList of the DevExpress WinForms suite, which can't be had here: a tree whose
' nodes hold one value per column, on the Windows Forms TreeView. A node shows the value of the first visible
' column; a node with HasChildren set shows an expand button before its children are loaded, and BeforeExpand
' lets the program load them. Written from the program's calls; members that only set appearance are plain
' properties.
Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes

Namespace DevExpress.XtraTreeList

    Public Class TreeListOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property ImmediateEditor As Boolean = True
    End Class

    Public Class BeforeExpandEventArgs
        Inherits EventArgs

        Public Sub New(ByVal node As TreeListNode)
            Me.Node = node
        End Sub

        Public ReadOnly Property Node As TreeListNode
        Public Property CanExpand As Boolean = True
    End Class

    Public Class TreeList
        Inherits TreeView
        Implements ISupportInitialize

        Public ReadOnly Property Columns As New TreeListColumnCollection
        Public ReadOnly Property OptionsBehavior As New TreeListOptionsBehavior
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Shadows Event BeforeExpand(ByVal sender As Object, ByVal e As BeforeExpandEventArgs)

        Public ReadOnly Property FocusedNode As TreeListNode
            Get
                Return TryCast(SelectedNode, TreeListNode)
            End Get
        End Property

        ''' <summary>Adds a node holding the values, in column order, under the parent (Nothing for the top level).</summary>
        Public Function AppendNode(ByVal nodeData As Object, ByVal parentNode As TreeListNode) As TreeListNode
            Dim node As New TreeListNode(Me, DirectCast(nodeData, Object()))
            If parentNode Is Nothing Then
                Nodes.Add(node)
            Else
                parentNode.HasChildren = False
                parentNode.Nodes.Add(node)
            End If
            ' A tree list with nodes has one focused: the first appended, until another is clicked.
            If SelectedNode Is Nothing Then SelectedNode = node
            Return node
        End Function

        Public Sub ClearNodes()
            Nodes.Clear()
        End Sub

        Public Sub BeginUnboundLoad()
            BeginUpdate()
        End Sub

        Public Sub EndUnboundLoad()
            EndUpdate()
        End Sub

        ''' <summary>The column index of a field name, a column or an index.</summary>
        Friend Function ColumnIndex(ByVal column As Object) As Integer
            If TypeOf column Is TreeListColumn Then Return Columns.IndexOf(DirectCast(column, TreeListColumn))
            If TypeOf column Is Integer Then Return CInt(column)
            For i As Integer = 0 To Columns.Count - 1
                If String.Equals(Columns(i).FieldName, CStr(column), StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>The column whose value a node shows: the visible one with the lowest VisibleIndex.</summary>
        Friend Function DisplayColumnIndex() As Integer
            Dim best As Integer = 0
            For i As Integer = 0 To Columns.Count - 1
                If Columns(i).Visible AndAlso (Not Columns(best).Visible OrElse Columns(i).VisibleIndex < Columns(best).VisibleIndex) Then best = i
            Next
            Return best
        End Function

        ''' <summary>The node clicked is focused as the button goes down, before the Click (Mono selects it after).</summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If GetNodeAt(e.Location) IsNot Nothing Then SelectedNode = GetNodeAt(e.Location)
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnBeforeExpand(ByVal e As TreeViewCancelEventArgs)
            MyBase.OnBeforeExpand(e)
            Dim node As TreeListNode = TryCast(e.Node, TreeListNode)
            If node Is Nothing Then Return
            Dim args As New BeforeExpandEventArgs(node)
            RaiseEvent BeforeExpand(Me, args)
            e.Cancel = Not args.CanExpand
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Columns

    Public Class TreeListColumn
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer = 50
        Public Property MinWidth As Integer
        Public Property SortOrder As SortOrder = SortOrder.None
    End Class

    Public Class TreeListColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of TreeListColumn)

        Public Sub AddRange(ByVal columns As TreeListColumn())
            For Each column As TreeListColumn In columns
                Add(column)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Nodes

    ''' <summary>A node of a tree list, holding one value per column.</summary>
    Public Class TreeListNode
        Inherits TreeNode

        ' The child that stands for children not loaded yet, so that the expand button shows.
        Private Const NotLoaded As String = "..."
        Private ReadOnly _values As Object()

        Friend Sub New(ByVal owner As TreeList, ByVal values As Object())
            _values = values
            Dim column As Integer = owner.DisplayColumnIndex()
            If column < values.Length AndAlso values(column) IsNot Nothing Then Text = values(column).ToString()
        End Sub

        Public Shadows Property StateImageIndex As Integer = -1

        Public Property HasChildren As Boolean
            Get
                Return Nodes.Count > 0
            End Get
            Set(ByVal value As Boolean)
                If value AndAlso Nodes.Count = 0 Then
                    Nodes.Add(NotLoaded)
                ElseIf Not value AndAlso Nodes.Count = 1 AndAlso Not TypeOf Nodes(0) Is TreeListNode Then
                    Nodes.Clear()
                End If
            End Set
        End Property

        ''' <summary>The value of a column, given by field name, column or index.</summary>
        Public Function GetValue(ByVal column As Object) As Object
            Dim index As Integer = DirectCast(TreeView, TreeList).ColumnIndex(column)
            Return If(index >= 0 AndAlso index < _values.Length, _values(index), Nothing)
        End Function

        Public Function GetDisplayText(ByVal column As Object) As String
            Dim value As Object = GetValue(column)
            Return If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
        End Function
    End Class

End Namespace
