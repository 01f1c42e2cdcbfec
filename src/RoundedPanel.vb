' Clips the panel to a rounded outline and paints a border over it. Each paint rebuilds the window
' region from the four per-corner radii, then draws the border with a shared pen whose arcs use
' CornerRadius instead. Every setter stores its value and invalidates the panel, so the change
' shows on the next paint. Each radius is the side of the square its arc is fitted into, so 50
' gives a curve of radius 25.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

''' <summary>
''' A modern styled panel
''' </summary>
Public NotInheritable Class RoundedPanel
    Inherits Panel

    ''' <summary>
    ''' Shared and fixed, so every pen this class creates is two units wide.
    ''' </summary>
    Private Shared ReadOnly BorderSize As Single = 2.0F
    Private _borderColor As Color = Color.White
    ''' <summary>
    ''' Owned by this panel, replaced whenever the border colour changes, and used by DrawBorder on
    ''' each paint.
    ''' </summary>
    Private BorderPen As New Pen(_borderColor, BorderSize)
    ''' <summary>
    ''' Arc square size for the border only; UpdateRegion reads the four per-corner fields below
    ''' instead.
    ''' </summary>
    Private _radius As Integer = 50
    Private _topLeftRadius As Integer = 3
    Private _topRightRadius As Integer = 3
    Private _bottomRightRadius As Integer = 3
    Private _bottomLeftRadius As Integer = 3


    Public Function BorderColor() As Color
        Return _borderColor
    End Function


    Public Sub BorderColor(ByVal value As Color)
        _borderColor = value
        ' A pen keeps the colour it was created with, so a new pen is needed for the new colour to
        ' be drawn; the old one is released.
        BorderPen.Dispose()
        BorderPen = New Pen(_borderColor, BorderSize)
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' Base painting runs first so the border drawn last lies on top. The region is rebuilt on
    ''' every paint, so any resize that triggers a repaint also reshapes the panel.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        UpdateRegion(e)
        PaintBorder(e.Graphics)
    End Sub

    Public Function CornerRadius() As Integer
        Return _radius
    End Function

    Public Sub CornerRadius(ByVal value As Integer)
        _radius = value
        Me.Invalidate()
    End Sub

    Public Function TopLeftRadius() As Integer
        Return _topLeftRadius
    End Function

    Public Sub TopLeftRadius(ByVal value As Integer)
        _topLeftRadius = value
        Me.Invalidate()
    End Sub

    Public Function TopRightRadius() As Integer
        Return _topRightRadius
    End Function

    Public Sub TopRightRadius(ByVal value As Integer)
        _topRightRadius = value
        Me.Invalidate()
    End Sub

    Public Function BottomLeftRadius() As Integer
        Return _bottomLeftRadius
    End Function

    Public Sub BottomLeftRadius(ByVal value As Integer)
        _bottomLeftRadius = value
        Me.Invalidate()
    End Sub

    Public Function BottomRightRadius() As Integer
        Return _bottomRightRadius
    End Function

    Public Sub BottomRightRadius(ByVal value As Integer)
        _bottomRightRadius = value
        Me.Invalidate()
    End Sub

    'Top Left
    Private Function TopLeftRect(ByVal size As Integer) As Rectangle
        ' Each corner helper returns a size-by-size square flush with its corner of the current
        ' size; for a 200x100 panel and size 3, the bottom-right square starts at (197, 97).
        Return New Rectangle(0, 0, size, size)
    End Function

    'Top right
    Private Function TopRightRect(ByVal size As Integer) As Rectangle
        Return New Rectangle(Me.Width - size, 0, size, size)
    End Function

    'Bottom Right
    Private Function BottomRightRect(ByVal size As Integer) As Rectangle
        Return New Rectangle(Me.Width - size, Me.Height - size, size, size)
    End Function

    'Bottom left
    Private Function BottomLeftRect(ByVal size As Integer) As Rectangle
        Return New Rectangle(0, Me.Height - size, size, size)
    End Function

    ''' <summary>
    ''' Redraw the shape of this panel according to the border paint event args
    ''' </summary>
    ''' <param name="e">Paint event args</param>
    Private Sub UpdateRegion(ByVal e As PaintEventArgs)
        ' Set here so the border drawn afterwards on the same Graphics is antialiased.
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias


        Dim shape As New GraphicsPath
        shape.StartFigure()

        shape.StartFigure()
        ' The outline runs clockwise. Each arc sweeps 90 degrees from 180 (left), 270 (top), 0
        ' (right) or 90 (bottom), and lines join the arcs along the edges. With Width 100 and
        ' TopLeftRadius 3, the top edge runs from x=3 to x=97.
        shape.AddArc(TopLeftRect(TopLeftRadius()), 180, 90)
        shape.AddLine(TopLeftRadius(), 0, Me.Width - TopLeftRadius(), 0)
        shape.AddArc(TopRightRect(TopRightRadius()), 270, 90)
        shape.AddLine(Me.Width, TopRightRadius(), Me.Width, Me.Height - TopRightRadius())
        shape.AddArc(BottomRightRect(BottomRightRadius()), 0, 90)
        shape.AddLine(Me.Width - BottomRightRadius(), Me.Height, BottomRightRadius(), Me.Height)
        shape.AddArc(BottomLeftRect(BottomLeftRadius()), 90, 90)
        shape.AddLine(0, Me.Height - BottomLeftRadius(), 0, BottomLeftRadius())
        ' Joins the last line back to the first arc so the region is one filled outline.
        shape.CloseFigure()

        ' Painting and mouse input are clipped to the inside of the path. The previous region and
        ' the path are released.
        Dim oldRegion As Region = Me.Region
        Me.Region = New Region(shape)
        If oldRegion IsNot Nothing Then oldRegion.Dispose()
        shape.Dispose()

    End Sub


    ''' <summary>
    ''' Arcs at the right and bottom are moved in one pixel so they stay inside the client area; a
    ''' full-size rectangle follows.
    ''' </summary>
    Private Sub DrawBorder(ByVal gr As Graphics)

        'Top Left
        gr.DrawArc(BorderPen, New Rectangle(0, 0, CornerRadius(), CornerRadius()), 180, 90)
        'Top Right
        gr.DrawArc(BorderPen, New Rectangle(Me.Width - CornerRadius() - 1, 0, CornerRadius(), CornerRadius()), 270, 90)
        'Bottom Right
        gr.DrawArc(BorderPen, New Rectangle(Me.Width - CornerRadius() - 1, Me.Height - CornerRadius() - 1, CornerRadius(), CornerRadius()), 0, 90)
        'Bottom Left
        gr.DrawArc(BorderPen, New Rectangle(0, Me.Height - CornerRadius() - 1, CornerRadius(), CornerRadius()), 90, 90)

        ' Width-1 by Height-1 puts the right and bottom strokes on the last visible column and
        ' row.
        gr.DrawRectangle(BorderPen, 0.0F, 0.0F, CSng(Me.Width - 1), CSng(Me.Height - 1))

    End Sub

    Private Sub PaintBorder(ByVal gr As Graphics)
        DrawBorder(gr)
    End Sub

End Class
