' Stand-in for ProjectMentor's NullDateTimePicker control (ProjectMentor.Windows.Controls), which
' can't be had here: a DateTimePicker whose bindable Value may be empty (Nothing or DBNull), and
' which shows blank while it is. The picker's own Format stays Custom: Mono re-creates the window
' of a picker whose Format changes, and then paints the window gone.
Namespace ProjectMentor.Windows.Controls

    Public Class NullDateTimePicker
        Inherits DateTimePicker

        Private isNull As Boolean = False
        Private emptying As Boolean = False
        Private shownFormat As DateTimePickerFormat = DateTimePickerFormat.Long
        Private shownCustomFormat As String = Nothing

        Public Sub New()
            MyBase.Format = DateTimePickerFormat.Custom
            MyBase.CustomFormat = Pattern()
        End Sub

        ''' <summary>
        ''' The date shown, or Nothing while the picker is empty.
        ''' </summary>
        <System.ComponentModel.Bindable(True)> _
        Public Shadows Property Value() As Object
            Get
                If isNull Then Return Nothing
                Return MyBase.Value
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    If Not isNull Then
                        isNull = True
                        MyBase.CustomFormat = " "
                        Invalidate()
                        emptying = True
                        OnValueChanged(EventArgs.Empty)
                        emptying = False
                    End If
                Else
                    Dim newDate As Date = CDate(value)
                    Dim wasNull As Boolean = isNull
                    Show_Date()
                    If wasNull AndAlso MyBase.Value = newDate Then
                        OnValueChanged(EventArgs.Empty)
                    Else
                        MyBase.Value = newDate
                    End If
                End If
            End Set
        End Property

        Public Shadows Property Format() As DateTimePickerFormat
            Get
                Return shownFormat
            End Get
            Set(ByVal value As DateTimePickerFormat)
                shownFormat = value
                If Not isNull Then MyBase.CustomFormat = Pattern()
            End Set
        End Property

        Public Shadows Property CustomFormat() As String
            Get
                Return shownCustomFormat
            End Get
            Set(ByVal value As String)
                shownCustomFormat = value
                If Not isNull Then MyBase.CustomFormat = Pattern()
            End Set
        End Property

        Private Sub Show_Date()
            isNull = False
            MyBase.CustomFormat = Pattern()
            Invalidate()
        End Sub

        ''' <summary>The pattern of the format shown, in the current culture.</summary>
        Private Function Pattern() As String
            With Globalization.CultureInfo.CurrentCulture.DateTimeFormat
                Select Case shownFormat
                    Case DateTimePickerFormat.Long : Return .LongDatePattern
                    Case DateTimePickerFormat.Short : Return .ShortDatePattern
                    Case DateTimePickerFormat.Time : Return .LongTimePattern
                    Case Else : Return shownCustomFormat
                End Select
            End With
        End Function

        ''' <summary>
        ''' A date the user picks fills an empty picker.
        ''' </summary>
        Protected Overrides Sub OnCloseUp(ByVal eventargs As EventArgs)
            If isNull Then
                Show_Date()
                OnValueChanged(EventArgs.Empty)
            End If
            MyBase.OnCloseUp(eventargs)
        End Sub

        Protected Overrides Sub OnValueChanged(ByVal eventargs As EventArgs)
            If isNull AndAlso Not emptying Then Show_Date()
            MyBase.OnValueChanged(eventargs)
        End Sub
    End Class
End Namespace
