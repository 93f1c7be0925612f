' Stand-in for DevExpress.Utils (and DevExpress.Utils.Drawing) of the DevExpress WinForms suite, which can't be
' had here: the enums, appearance objects, tool tips and the wait dialog that the forms use. Written from the
' program's calls; members that only set appearance are plain properties.
Imports System.ComponentModel

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum FormatType
        None
        Numeric
        Custom
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
    End Enum

    Public Enum Trimming
        [Default]
        Word
    End Enum

    ''' <summary>A point in report units.</summary>
    Public Structure PointFloat
        Public X As Single
        Public Y As Single

        Public Sub New(ByVal x As Single, ByVal y As Single)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    ''' <summary>How a value is shown: a format type and a .NET format string.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment = HorzAlignment.Default
        Public Property WordWrap As WordWrap = WordWrap.Default
        Public Property Trimming As Trimming = Trimming.Default
    End Class

    ''' <summary>
    ''' The colours, font and text options of one element of a control. The controls keep them as
    ''' plain settings; DrawBackground and DrawString paint with them where a control draws itself.
    ''' </summary>
    Public Class AppearanceObject
        Public Property BackColor As Color = Color.Empty
        Public Property BackColor2 As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property Font As Font = SystemFonts.DefaultFont
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        Public Sub DrawBackground(ByVal cache As Drawing.GraphicsCache, ByVal bounds As Rectangle)
            Using brush As New SolidBrush(If(BackColor.IsEmpty, SystemColors.Control, BackColor))
                cache.Graphics.FillRectangle(brush, bounds)
            End Using
        End Sub

        Public Sub DrawString(ByVal cache As Drawing.GraphicsCache, ByVal text As String, ByVal bounds As Rectangle)
            Dim format As New StringFormat()
            Select Case TextOptions.HAlignment
                Case HorzAlignment.Center : format.Alignment = StringAlignment.Center
                Case HorzAlignment.Far : format.Alignment = StringAlignment.Far
            End Select
            format.LineAlignment = StringAlignment.Center
            Using brush As New SolidBrush(If(ForeColor.IsEmpty, SystemColors.ControlText, ForeColor))
                cache.Graphics.DrawString(text, Font, brush, bounds, format)
            End Using
        End Sub
    End Class

#Region "Tool tips"
    Public MustInherit Class BaseToolTipItem
        Public Property Text As String = ""
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
        Public Property LeftIndent As Integer
    End Class

    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseToolTipItem)
    End Class

    ''' <summary>A tool tip made of a title and text items.</summary>
    Public Class SuperToolTip
        Public ReadOnly Property Items As New ToolTipItemCollection
    End Class

    Public Class ToolTipController
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Rounded As Boolean
        Public Property ShowBeak As Boolean
    End Class
#End Region

    ''' <summary>
    ''' A small window that shows its caption while the program works; it shows itself when made
    ''' and goes with Hide or Close.
    ''' </summary>
    Public Class WaitDialogForm
        Inherits Form

        Private ReadOnly _label As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}

        Public Sub New(ByVal caption As String, ByVal title As String, ByVal size As Size, ByVal parent As Form)
            Text = title
            Me.Size = size
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            ControlBox = False
            ShowInTaskbar = False
            TopMost = True
            StartPosition = If(parent IsNot Nothing AndAlso parent.Visible, FormStartPosition.CenterParent, FormStartPosition.CenterScreen)
            Controls.Add(_label)
            Me.Caption = caption
            Show()
            Refresh()
        End Sub

        Public Property Caption As String
            Get
                Return _label.Text
            End Get
            Set(ByVal value As String)
                _label.Text = value
                _label.Refresh()
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.Utils.Drawing

    ''' <summary>The graphics surface that custom-draw events paint on.</summary>
    Public Class GraphicsCache
        Public Sub New(ByVal graphics As Graphics)
            Me.Graphics = graphics
        End Sub

        Public ReadOnly Property Graphics As Graphics
    End Class

End Namespace
