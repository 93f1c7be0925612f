' Stand-in for DevExpress.XtraEditors of the DevExpress WinForms suite, which can't be had here: the editors,
' buttons, labels, panels and the form base class. Each derives from the nearest Windows Forms control. Data
' flows through EditValue (and Text, Checked, Value, Color, SelectedIndex), which raises its Changed event, so
' that Windows Forms binding reads and writes it; the Properties object holds the editor's settings. Written
' from the program's calls; members that only set appearance are plain properties.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
    End Enum

    ''' <summary>
    ''' Writes an editor's new EditValue to the data it is bound to. Windows Forms on .NET pulls every
    ''' binding when the current row's edit ends; Mono pulls only the bindings of controls that were
    ''' validated, so without this a value the program sets on an editor that never had the focus
    ''' (frmRegion's hidden region ID) would not reach the data.
    ''' </summary>
    Friend Module EditValueBinding
        Friend Sub Write(ByVal editor As Control, ByVal value As Object)
            For Each binding As Binding In editor.DataBindings
                If binding.PropertyName = "EditValue" AndAlso binding.IsBinding Then
                    Try
                        Dim current As Object = binding.BindingManagerBase.Current
                        Dim field As PropertyDescriptor = TypeDescriptor.GetProperties(current).Find(binding.BindingMemberInfo.BindingField, True)
                        If field IsNot Nothing AndAlso Not SameValue(field.GetValue(current), value) Then binding.WriteValue()
                    Catch ex As IndexOutOfRangeException
                        ' No current row to write to.
                    End Try
                End If
            Next
        End Sub

        Private Function SameValue(ByVal stored As Object, ByVal value As Object) As Boolean
            If stored Is Nothing OrElse IsDBNull(stored) Then Return value Is Nothing OrElse IsDBNull(value)
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            Try
                Return stored = value
            Catch ex As InvalidCastException
                Return False
            End Try
        End Function
    End Module

    Public Class XtraForm
        Inherits Form
    End Class

    ''' <summary>A one-line text editor; its EditValue is its text.</summary>
    Public Class TextEdit
        Inherits TextBox

        Private ReadOnly _properties As RepositoryItemTextEdit

        Public Sub New()
            Me.New(New RepositoryItemTextEdit)
        End Sub

        Friend Sub New(ByVal properties As RepositoryItemTextEdit)
            _properties = properties
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property SuperTip As SuperToolTip

        Public Event EditValueChanged As EventHandler

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
            _properties?.RaiseEditValueChanged(Me, e)
            EditValueBinding.Write(Me, EditValue)
        End Sub
    End Class

    ''' <summary>A combo box with free text; it offers Properties.Items and its EditValue is its text.</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox

        Private WithEvents _properties As RepositoryItemComboBox

        Public Sub New()
            Me.New(New RepositoryItemComboBox)
        End Sub

        Friend Sub New(ByVal properties As RepositoryItemComboBox)
            _properties = properties
            FillItems()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return _properties
            End Get
        End Property

        Public Property SuperTip As SuperToolTip

        Public Event EditValueChanged As EventHandler

        Public Property EditValue As Object
            Get
                Return If(SelectedIndex >= 0, SelectedItem, Text)
            End Get
            Set(ByVal value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
            End Set
        End Property

        Private Sub FillItems() Handles _properties.PropertiesChanged
            Dim currentText As String = Text
            Items.Clear()
            For Each item As Object In _properties.Items
                Items.Add(item)
            Next
            Text = currentText
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
            _properties?.RaiseEditValueChanged(Me, e)
            EditValueBinding.Write(Me, EditValue)
        End Sub
    End Class

    ''' <summary>
    ''' A drop-down list of the rows of Properties.DataSource, showing their DisplayMember; its
    ''' EditValue is the chosen row's ValueMember.
    ''' </summary>
    Public Class LookUpEdit
        Inherits ComboBox

        Private WithEvents _properties As RepositoryItemLookUpEdit

        Public Sub New()
            Me.New(New RepositoryItemLookUpEdit)
        End Sub

        Friend Sub New(ByVal properties As RepositoryItemLookUpEdit)
            _properties = properties
            DropDownStyle = ComboBoxStyle.DropDownList
            ApplyDataSource()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return _properties
            End Get
        End Property

        Public Event EditValueChanged As EventHandler

        Public Property EditValue As Object
            Get
                If SelectedIndex < 0 Then Return Nothing
                ' Read from the selected item: on Mono, SelectedValue still holds the old value while
                ' SelectedIndexChanged runs.
                Return If(ValueMember <> "", FilterItemOnProperty(SelectedItem, ValueMember), SelectedItem)
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    ' Twice: on Mono the first moves the list's position to its first row, which a list of more rows then selects.
                    SelectedIndex = -1
                    SelectedIndex = -1
                ElseIf ValueMember <> "" Then
                    SelectedValue = value
                Else
                    SelectedItem = value
                End If
            End Set
        End Property

        Private Sub ApplyDataSource() Handles _properties.PropertiesChanged
            ' A BindingSource's rows, not the BindingSource: the list keeps its own position, as DevExpress's does, and neither follows nor moves the controls bound to that source.
            DataSource = If(TryCast(_properties.DataSource, BindingSource)?.List, _properties.DataSource)
            DisplayMember = _properties.DisplayMember
            ValueMember = _properties.ValueMember
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent EditValueChanged(Me, e)
            _properties?.RaiseEditValueChanged(Me, e)
            EditValueBinding.Write(Me, EditValue)
        End Sub
    End Class

    ''' <summary>The date and time editors: EditValue is the date, or the empty value it was given.</summary>
    Public MustInherit Class DateTimeEditBase
        Inherits DateTimePicker

        Private _isEmpty As Boolean
        Private _emptyValue As Object

        Protected MustOverride ReadOnly Property Item As RepositoryItem

        Public Event EditValueChanged As EventHandler

        Public Property EditValue As Object
            Get
                Return If(_isEmpty, _emptyValue, CObj(Value))
            End Get
            Set(ByVal newValue As Object)
                Dim wasEmpty As Boolean = _isEmpty
                If newValue Is Nothing OrElse IsDBNull(newValue) Then
                    _isEmpty = True
                    _emptyValue = newValue
                    If Not wasEmpty Then OnEditValueChanged(EventArgs.Empty)
                ElseIf CDate(newValue) <> Value Then
                    ' A time alone (CDate of a time is on 1 January of year 1) keeps its time of day.
                    Value = If(CDate(newValue) < MinDate, MinDate.Date + CDate(newValue).TimeOfDay, CDate(newValue))
                ElseIf wasEmpty Then
                    _isEmpty = False
                    OnEditValueChanged(EventArgs.Empty)
                End If
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(ByVal eventargs As EventArgs)
            _isEmpty = False
            MyBase.OnValueChanged(eventargs)
            OnEditValueChanged(eventargs)
        End Sub

        Protected Overridable Sub OnEditValueChanged(ByVal e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
            Item?.RaiseEditValueChanged(Me, e)
            EditValueBinding.Write(Me, EditValue)
        End Sub
    End Class

    Public Class DateEdit
        Inherits DateTimeEditBase

        Public ReadOnly Property Properties As New RepositoryItemDateEdit

        Protected Overrides ReadOnly Property Item As RepositoryItem
            Get
                Return Properties
            End Get
        End Property

        Public Property DateTime As Date
            Get
                Return Value
            End Get
            Set(ByVal newValue As Date)
                EditValue = newValue
            End Set
        End Property
    End Class

    Public Class TimeEdit
        Inherits DateTimeEditBase

        Public Sub New()
            Format = DateTimePickerFormat.Time
            ShowUpDown = True
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemTimeEdit

        Protected Overrides ReadOnly Property Item As RepositoryItem
            Get
                Return Properties
            End Get
        End Property
    End Class

    ''' <summary>A number editor with no limits; EditValue is its Value, or the empty value it was given.</summary>
    Public Class SpinEdit
        Inherits NumericUpDown

        Private _isEmpty As Boolean
        Private _emptyValue As Object

        Public Sub New()
            Minimum = Decimal.MinValue
            Maximum = Decimal.MaxValue
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemSpinEdit

        Public Event EditValueChanged As EventHandler

        Public Property EditValue As Object
            Get
                Return If(_isEmpty, _emptyValue, CObj(Value))
            End Get
            Set(ByVal newValue As Object)
                Dim wasEmpty As Boolean = _isEmpty
                If newValue Is Nothing OrElse IsDBNull(newValue) Then
                    _isEmpty = True
                    _emptyValue = newValue
                    If Not wasEmpty Then OnEditValueChanged(EventArgs.Empty)
                ElseIf CDec(newValue) <> Value Then
                    Value = CDec(newValue)
                ElseIf wasEmpty Then
                    _isEmpty = False
                    OnEditValueChanged(EventArgs.Empty)
                End If
            End Set
        End Property

        ''' <summary>A value set while the editor is empty fills it, even the number it showed.</summary>
        Public Shadows Property Value As Decimal
            Get
                Return MyBase.Value
            End Get
            Set(ByVal newValue As Decimal)
                If _isEmpty AndAlso newValue = MyBase.Value Then
                    EditValue = newValue
                Else
                    MyBase.Value = newValue
                End If
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
            _isEmpty = False
            ' Show the decimals the value has (a tax rate of 17.5), so that editing the text keeps them.
            Dim scale As Integer = (Decimal.GetBits(Value)(3) >> 16) And &HFF
            If scale > DecimalPlaces Then DecimalPlaces = Math.Min(scale, 4)
            MyBase.OnValueChanged(e)
            OnEditValueChanged(e)
        End Sub

        ''' <summary>
        ''' The text typed next is taken, as the real editor takes it: Mono's UpDownBase, setting the text
        ''' the box already shows, waits for a change of text that never comes and takes the next edit for its own.
        ''' </summary>
        Protected Overrides Sub UpdateEditText()
            MyBase.UpdateEditText()
            ChangingText = False
        End Sub

        Protected Overridable Sub OnEditValueChanged(ByVal e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
            Properties?.RaiseEditValueChanged(Me, e)
            EditValueBinding.Write(Me, EditValue)
        End Sub
    End Class

    ''' <summary>A check box; its caption is Properties.Caption and its EditValue is Checked.</summary>
    Public Class CheckEdit
        Inherits CheckBox

        Private WithEvents _properties As RepositoryItemCheckEdit

        Public Sub New()
            Me.New(New RepositoryItemCheckEdit)
        End Sub

        Friend Sub New(ByVal properties As RepositoryItemCheckEdit)
            _properties = properties
            ShowCaption()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return _properties
            End Get
        End Property

        Public Event EditValueChanged As EventHandler

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(ByVal value As Object)
                Checked = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
            End Set
        End Property

        Private Sub ShowCaption() Handles _properties.PropertiesChanged
            Text = _properties.Caption
        End Sub

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent EditValueChanged(Me, e)
            _properties?.RaiseEditValueChanged(Me, e)
            EditValueBinding.Write(Me, EditValue)
        End Sub
    End Class

    ''' <summary>
    ''' A set of option buttons made from Properties.Items. SelectedIndex is -1 until a choice is
    ''' made; EditValue is the chosen item's value.
    ''' </summary>
    Public Class RadioGroup
        Inherits Panel

        Private WithEvents _properties As New RepositoryItemRadioGroup
        Private _selectedIndex As Integer = -1

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return _properties
            End Get
        End Property

        Public Property SuperTip As SuperToolTip

        Public Event SelectedIndexChanged As EventHandler
        Public Event EditValueChanged As EventHandler

        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(ByVal value As Integer)
                If value = _selectedIndex Then Return
                _selectedIndex = value
                For i As Integer = 0 To Controls.Count - 1
                    DirectCast(Controls(i), RadioButton).Checked = (i = value)
                Next
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                _properties.RaiseEditValueChanged(Me, EventArgs.Empty)
                EditValueBinding.Write(Me, EditValue)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return If(_selectedIndex >= 0 AndAlso _selectedIndex < _properties.Items.Count, _properties.Items(_selectedIndex).Value, Nothing)
            End Get
            Set(ByVal value As Object)
                Dim index As Integer = -1
                For i As Integer = 0 To _properties.Items.Count - 1
                    If Object.Equals(_properties.Items(i).Value, value) Then index = i
                Next
                SelectedIndex = index
            End Set
        End Property

        Private Sub CreateButtons() Handles _properties.PropertiesChanged
            Controls.Clear()
            Dim count As Integer = _properties.Items.Count
            For i As Integer = 0 To count - 1
                Dim button As New RadioButton With {.Text = _properties.Items(i).Description, .Checked = (i = _selectedIndex), .AutoCheck = True}
                button.SetBounds(6, 2 + i * Math.Max(20, (Height - 4) \ Math.Max(count, 1)), Math.Max(20, Width - 12), 20)
                AddHandler button.CheckedChanged, AddressOf Button_CheckedChanged
                Controls.Add(button)
            Next
        End Sub

        Private Sub Button_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim button As RadioButton = DirectCast(sender, RadioButton)
            If button.Checked Then SelectedIndex = Controls.IndexOf(button)
        End Sub
    End Class

    ''' <summary>A list with a check box for each item; ItemCheck is raised after an item's state changed.</summary>
    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize

        ' While ItemCheck runs, the changing item and its new state, which Windows Forms applies
        ' only after its own ItemCheck returns.
        Private _changing As System.Windows.Forms.ItemCheckEventArgs

        Public Shadows Event ItemCheck(ByVal sender As Object, ByVal e As Controls.ItemCheckEventArgs)

        Public ReadOnly Property ItemCount As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Function GetItem(ByVal index As Integer) As Object
            Return Items(index)
        End Function

        Public Shadows Function GetItemCheckState(ByVal index As Integer) As CheckState
            If _changing IsNot Nothing AndAlso _changing.Index = index Then Return _changing.NewValue
            Return MyBase.GetItemCheckState(index)
        End Function

        Public Shadows Sub SetItemCheckState(ByVal index As Integer, ByVal value As CheckState)
            If _changing IsNot Nothing AndAlso _changing.Index = index Then
                _changing.NewValue = value
            Else
                MyBase.SetItemCheckState(index, value)
            End If
        End Sub

        Protected Overrides Sub OnItemCheck(ByVal ice As System.Windows.Forms.ItemCheckEventArgs)
            MyBase.OnItemCheck(ice)
            If _changing IsNot Nothing Then Return
            _changing = ice
            Try
                RaiseEvent ItemCheck(Me, New Controls.ItemCheckEventArgs(ice.Index, ice.NewValue))
            Finally
                _changing = Nothing
            End Try
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A box that drops down the rows of Properties.DataSource with check boxes; its EditValue is
    ''' the checked rows' ValueMember values, joined by ", ", and it shows their DisplayMember texts.
    ''' </summary>
    Public Class CheckedComboBoxEdit
        Inherits TextBox

        Private WithEvents _properties As New RepositoryItemCheckedComboBoxEdit
        Private WithEvents _list As New CheckedListBox With {.CheckOnClick = True, .Size = New Size(200, 120)}
        ' The DataSource's rows, listed again when they change.
        Private WithEvents _rows As IBindingList
        Private ReadOnly _dropDown As New ToolStripDropDown
        Private _value As String = ""

        Public Sub New()
            [ReadOnly] = True
            _dropDown.Items.Add(New ToolStripControlHost(_list))
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckedComboBoxEdit
            Get
                Return _properties
            End Get
        End Property

        Public Event EditValueChanged As EventHandler

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                Dim values As New List(Of String)
                For Each part As String In If(value Is Nothing OrElse IsDBNull(value), "", value.ToString()).Split(","c)
                    values.Add(part.Trim())
                Next
                For i As Integer = 0 To _list.Items.Count - 1
                    _list.SetItemChecked(i, values.Contains(ItemValue(i)))
                Next
                ShowChecked(Nothing)
            End Set
        End Property

        Public Sub CheckAll()
            For i As Integer = 0 To _list.Items.Count - 1
                _list.SetItemChecked(i, True)
            Next
            ShowChecked(Nothing)
        End Sub

        Private Function ItemValue(ByVal index As Integer) As String
            Dim row As Object = _list.Items(index)
            Dim member As PropertyDescriptor = TypeDescriptor.GetProperties(row).Find(_properties.ValueMember, True)
            Return Convert.ToString(If(member Is Nothing, row, member.GetValue(row)))
        End Function

        Private Sub FillList() Handles _properties.PropertiesChanged, _rows.ListChanged
            _list.Items.Clear()
            _list.DisplayMember = _properties.DisplayMember
            _rows = If(_properties.DataSource Is Nothing, Nothing, TryCast(ListBindingHelper.GetList(_properties.DataSource), IBindingList))
            If _properties.DataSource IsNot Nothing Then
                For Each row As Object In ListBindingHelper.GetList(_properties.DataSource)
                    _list.Items.Add(row)
                Next
            End If
            ShowChecked(Nothing)
        End Sub

        ' The checked values; while ItemCheck runs, the changing item counts with its new state.
        Private Sub ShowChecked(ByVal changing As System.Windows.Forms.ItemCheckEventArgs)
            Dim values As New List(Of String)
            Dim texts As New List(Of String)
            For i As Integer = 0 To _list.Items.Count - 1
                Dim state As CheckState = If(changing IsNot Nothing AndAlso changing.Index = i, changing.NewValue, _list.GetItemCheckState(i))
                If state = CheckState.Checked Then values.Add(ItemValue(i)) : texts.Add(_list.GetItemText(_list.Items(i)))
            Next
            Dim newValue As String = String.Join(", ", values)
            If newValue <> _value Then
                _value = newValue
                Text = String.Join(", ", texts)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                _properties.RaiseEditValueChanged(Me, EventArgs.Empty)
                EditValueBinding.Write(Me, EditValue)
            End If
        End Sub

        Private Sub _list_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles _list.ItemCheck
            ShowChecked(e)
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            _list.Width = Math.Max(Width, 120)
            _dropDown.Show(Me, New Point(0, Height))
        End Sub
    End Class

    ''' <summary>A colour chooser: a box showing the colour and a button that opens the colour dialog.</summary>
    Public Class ColorEdit
        Inherits TextBox

        Private _color As Color = Color.Empty
        Private WithEvents _button As New Button With {.Text = "...", .Dock = DockStyle.Right, .Width = 22}

        Public Sub New()
            [ReadOnly] = True
            Controls.Add(_button)
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemColorEdit

        Public Event ColorChanged As EventHandler
        Public Event EditValueChanged As EventHandler

        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(ByVal value As Color)
                If value = _color Then Return
                _color = value
                BackColor = If(value.IsEmpty, SystemColors.Window, value)
                Text = If(value.IsEmpty, "", value.Name)
                RaiseEvent ColorChanged(Me, EventArgs.Empty)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                Properties.RaiseEditValueChanged(Me, EventArgs.Empty)
                EditValueBinding.Write(Me, EditValue)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return _color
            End Get
            Set(ByVal value As Object)
                Color = If(TypeOf value Is Color, DirectCast(value, Color), Color.Empty)
            End Set
        End Property

        Private Sub _button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _button.Click
            Using dialog As New ColorDialog With {.Color = _color}
                If dialog.ShowDialog(Me) = DialogResult.OK Then Color = dialog.Color
            End Using
        End Sub
    End Class

    ''' <summary>A picture box; Properties.SizeMode Zoom fits the picture in.</summary>
    Public Class PictureEdit
        Inherits PictureBox

        Private WithEvents _properties As New RepositoryItemPictureEdit

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return _properties
            End Get
        End Property

        Private Sub ApplySizeMode() Handles _properties.PropertiesChanged
            SizeMode = If(_properties.SizeMode = PictureSizeMode.Zoom, PictureBoxSizeMode.Zoom, PictureBoxSizeMode.Normal)
        End Sub
    End Class

    ''' <summary>A label that sizes itself to its text unless AutoSizeMode is None.</summary>
    Public Class LabelControl
        Inherits Label

        Private _autoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default

        Public Sub New()
            AutoSize = True
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(ByVal value As LabelAutoSizeMode)
                _autoSizeMode = value
                AutoSize = (value <> LabelAutoSizeMode.None)
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property ToolTip As String = ""

        ''' <summary>Mono's button leaves out a caption higher than its inside (its height less 8); this one shows it.</summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If TextRenderer.MeasureText(Text, Font).Height > ClientSize.Height - 8 Then
                TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
    End Class

    ''' <summary>Two panels side by side (Horizontal) or one above the other, with a movable splitter.</summary>
    Public Class SplitContainerControl
        Inherits SplitContainer

        Private _splitterPosition As Integer = -1

        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(ByVal value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property

        ''' <summary>The splitter's distance from the first panel's edge, kept until the control is large enough.</summary>
        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(ByVal value As Integer)
                _splitterPosition = value
                ApplySplitterPosition()
            End Set
        End Property

        Private Sub ApplySplitterPosition()
            Dim length As Integer = If(Orientation = Orientation.Vertical, Width, Height)
            If _splitterPosition >= Panel1MinSize AndAlso _splitterPosition <= length - Panel2MinSize - SplitterWidth Then
                SplitterDistance = _splitterPosition
                _splitterPosition = -1
            End If
        End Sub

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            If _splitterPosition >= 0 Then ApplySplitterPosition()
        End Sub
    End Class

End Namespace
