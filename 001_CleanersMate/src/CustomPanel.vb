Imports System.Drawing.Drawing2D

''' <summary>
''' A panel with rounded corners. Its BackColor fills a rectangle whose corners are arcs of radius
''' Curvature, and outside the corners the parent's colour shows. With BorderStyle FixedSingle the
''' border is drawn along the rounded edge in BorderColor, in place of the panel's square border.
''' </summary>
Public Class CustomPanel
    Inherits System.Windows.Forms.Panel

    Private _BorderColor As Color = SystemColors.ControlDark
    Private _Curvature As Integer
    Private _BorderStyle As BorderStyle = BorderStyle.None

    Public Sub New()
        ' The whole panel is painted here, redrawn on resize and buffered so it does not flicker.
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property BorderColor() As Color
        Get
            Return _BorderColor
        End Get
        Set(ByVal value As Color)
            _BorderColor = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The radius of the corners in pixels. 0 gives square corners.
    ''' </summary>
    Public Property Curvature() As Integer
        Get
            Return _Curvature
        End Get
        Set(ByVal value As Integer)
            _Curvature = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' None draws no border. Any other style draws the rounded border; the panel's own square
    ''' border is never drawn.
    ''' </summary>
    Public Shadows Property BorderStyle() As BorderStyle
        Get
            Return _BorderStyle
        End Get
        Set(ByVal value As BorderStyle)
            _BorderStyle = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        If Parent IsNot Nothing Then
            e.Graphics.Clear(Parent.BackColor)
        End If

        ' The border pen draws on the right and bottom edges of the rectangle, so it is one pixel
        ' smaller than the panel.
        Dim rect As Rectangle = ClientRectangle
        rect.Width -= 1
        rect.Height -= 1
        If rect.Width <= 0 Or rect.Height <= 0 Then Exit Sub

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        Using path As GraphicsPath = RoundedRectangle(rect, _Curvature), brush As New SolidBrush(BackColor)
            e.Graphics.FillPath(brush, path)
            If _BorderStyle <> BorderStyle.None Then
                Using pen As New Pen(_BorderColor)
                    e.Graphics.DrawPath(pen, path)
                End Using
            End If
        End Using
    End Sub

    Private Shared Function RoundedRectangle(ByVal rect As Rectangle, ByVal radius As Integer) As GraphicsPath
        Dim path As New GraphicsPath
        ' A corner can't be wider than the panel itself.
        Dim diameter As Integer = Math.Min(radius * 2, Math.Min(rect.Width, rect.Height))

        If diameter <= 0 Then
            path.AddRectangle(rect)
        Else
            path.AddArc(rect.X, rect.Y, diameter, diameter, 180, 90)
            path.AddArc(rect.Right - diameter, rect.Y, diameter, diameter, 270, 90)
            path.AddArc(rect.Right - diameter, rect.Bottom - diameter, diameter, diameter, 0, 90)
            path.AddArc(rect.X, rect.Bottom - diameter, diameter, diameter, 90, 90)
            path.CloseFigure()
        End If
        Return path
    End Function
End Class
