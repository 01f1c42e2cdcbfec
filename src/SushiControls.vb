#Region "Gradient border panel"
Partial Public NotInheritable Class GradientBorderPanel
    Inherits Panel

    Private _BorderWidth As Integer
    Private _ShadowOffset As Integer
    Private _CornerRadius As Integer

    Private _Image As Image
    Private _ImageLocation As Point
    Private _BorderColor As Color
    Private _StartColor As Color
    Private _EndColor As Color
    Private _Orientation As Drawing2D.LinearGradientMode

    Public Sub New()
        MyBase.New()
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw, True)
    End Sub

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        Me.New()
        container.Add(Me)
    End Sub

    Public Sub SetBorderColor(ByVal value As Color)
        _BorderColor = value
        Me.Invalidate()
    End Sub

    Public Sub SetGradientMode(ByVal value As Drawing2D.LinearGradientMode)
        _Orientation = value
        Me.Invalidate()
    End Sub

    Public Sub SetGradientStartColor(ByVal value As Color)
        _StartColor = value
        Me.Invalidate()
    End Sub

    Public Sub SetGradientEndColor(ByVal value As Color)
        _EndColor = value
        Me.Invalidate()
    End Sub

    Public Sub SetImage(ByVal value As Image)
        _Image = value
        Me.Invalidate()
    End Sub

    Public Sub SetImageLocation(ByVal value As Point)
        _ImageLocation = value
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' How far the shadow is shifted right and down.
    ''' </summary>
    Public Sub SetShadowOffset(ByVal value As Integer)
        _ShadowOffset = value
        Me.Invalidate()
    End Sub

    Public Sub SetCornerRadius(ByVal value As Integer)
        _CornerRadius = value
        Me.Invalidate()
    End Sub

    ' The same settings under the property names of the other forms' designer code.
    Public Property ColorHeader As Color
        Get
            Return _EndColor
        End Get
        Set(ByVal value As Color)
            SetGradientEndColor(value)
        End Set
    End Property

    Public Property ColorHeaderBackground As Color
        Get
            Return _StartColor
        End Get
        Set(ByVal value As Color)
            SetGradientStartColor(value)
        End Set
    End Property

    Public Property InnerColor As Color
        Get
            Return _EndColor
        End Get
        Set(ByVal value As Color)
            SetGradientEndColor(value)
        End Set
    End Property

    Public Property OuterColor As Color
        Get
            Return _StartColor
        End Get
        Set(ByVal value As Color)
            SetGradientStartColor(value)
        End Set
    End Property

    Public Property HeaderBackgroundImage As Image
        Get
            Return _Image
        End Get
        Set(ByVal value As Image)
            SetImage(value)
        End Set
    End Property

    Public Property InnerImage As Image
        Get
            Return _Image
        End Get
        Set(ByVal value As Image)
            SetImage(value)
        End Set
    End Property

    Public Property ImageLocation As Point
        Get
            Return _ImageLocation
        End Get
        Set(ByVal value As Point)
            SetImageLocation(value)
        End Set
    End Property

    Public Property GradientMode As Drawing2D.LinearGradientMode
        Get
            Return _Orientation
        End Get
        Set(ByVal value As Drawing2D.LinearGradientMode)
            SetGradientMode(value)
        End Set
    End Property

    Public Property ShadowSize As Integer
        Get
            Return _ShadowOffset
        End Get
        Set(ByVal value As Integer)
            SetShadowOffset(value)
        End Set
    End Property

    Public Property OuterMargin As Integer
        Get
            Return _ShadowOffset
        End Get
        Set(ByVal value As Integer)
            SetShadowOffset(value)
        End Set
    End Property

    Public Property BorderWidth As Integer
        Get
            Return _BorderWidth
        End Get
        Set(ByVal value As Integer)
            _BorderWidth = value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' A rectangle with its corners rounded by the given radius; 0 or less gives square corners.
    ''' </summary>
    Public Function RoundedRectanglePath(ByVal rect As Rectangle, ByVal radius As Integer) As Drawing2D.GraphicsPath
        ' Builds the outline as four corner arcs joined clockwise from the top-left, and the
        ' caller owns the returned path and must dispose it, as OnPaintBackground does with both
        ' of its paths.
        Dim path As New Drawing2D.GraphicsPath
        If radius <= 0 Then
            path.AddRectangle(rect)
            Return path
        End If
        ' Each arc is drawn in a d by d square, and AddArc joins it to the previous arc with a
        ' straight edge. Example: a rectangle at 0,0 that is 89 wide and 89 high with radius 10
        ' gives d = 20 and arc squares at 0,0, 69,0, 69,69 and 0,69.
        Dim d As Integer = radius * 2
        path.AddArc(rect.X, rect.Y, d, d, 180, 90)
        path.AddArc(rect.Right - d, rect.Y, d, d, 270, 90)
        path.AddArc(rect.Right - d, rect.Bottom - d, d, d, 0, 90)
        path.AddArc(rect.X, rect.Bottom - d, d, d, 90, 90)
        ' Adds the closing left edge from the bottom-left arc back to the start of the top-left
        ' arc.
        path.CloseFigure()
        Return path
    End Function

    Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
        ' The base call paints BackColor first, so the area outside the rounded paths and the
        ' strip uncovered by the shadow offset show the panel's own background.
        MyBase.OnPaintBackground(e)
        ' Clamping to Width - 2 and Height - 2 keeps both rectangle sizes below at least 1 pixel.
        ' Example: Width 100, shadow offset 10 gives a border rectangle 89 wide.
        Dim shadowOffset As Integer = Math.Min(Math.Min(Me._ShadowOffset, Me.Width - 2), Me.Height - 2)
        Dim cornerRadius As Integer = Math.Min(Math.Min(Me._CornerRadius, Me.Width - 2), Me.Height - 2)
        ' With the clamps above, a panel 1 pixel wide or high would give zero or negative sizes,
        ' so painting is skipped.
        If Me.Width > 1 AndAlso Me.Height > 1 Then
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim RectangleBorder As New Rectangle(0, 0, Me.Width - shadowOffset - 1, Me.Height - shadowOffset - 1)
            ' Same size as the border rectangle but shifted right and down by the shadow offset, so
            ' this path shows from under the panel as its shadow.
            Dim RectangleFill As New Rectangle(shadowOffset, shadowOffset, Me.Width - shadowOffset - 1, Me.Height - shadowOffset - 1)
            Dim fillPath As Drawing2D.GraphicsPath = Me.RoundedRectanglePath(RectangleFill, cornerRadius)
            Dim borderPath As Drawing2D.GraphicsPath = Me.RoundedRectanglePath(RectangleBorder, cornerRadius)

            ' The shadow is filled before the gradient body, so the body covers all but the offset
            ' edge.
            If cornerRadius > 0 Then
                Using pthGrBrush As New Drawing2D.PathGradientBrush(fillPath)
                    ' Clamp stops the brush from tiling past the path's bounds.
                    pthGrBrush.WrapMode = Drawing2D.WrapMode.Clamp
                    Dim ShadowInterpolation As New Drawing2D.ColorBlend(3)
                    With ShadowInterpolation
                        .Colors = {Color.Transparent, Color.FromArgb(180, Color.DimGray), Color.FromArgb(180, Color.DimGray)}
                        ' Transparent at the path edge, reaching full shadow tone 10% of the way
                        ' in, which softens the outline.
                        .Positions = {0.0F, 0.1F, 1.0F}
                    End With
                    ' For a path gradient the positions run from the boundary at 0 to the centre
                    ' point at 1, so the alpha-180 grey covers the middle and fades out at the
                    ' edge.
                    pthGrBrush.InterpolationColors = ShadowInterpolation
                    e.Graphics.FillPath(pthGrBrush, fillPath)
                End Using
            End If

            ' The gradient spans the body rectangle, so StartColor and EndColor land on its
            ' opposite sides in the direction set by GradientMode.
            Dim fillGradientBrush As New Drawing2D.LinearGradientBrush(RectangleBorder, _StartColor, _EndColor, _Orientation)
            e.Graphics.FillPath(fillGradientBrush, borderPath)
            ' The border colour is drawn at alpha 180 whatever alpha it was given, and the pen is
            ' centred on the path, so half its width falls outside the body.
            Using borderPen As New Pen(Color.FromArgb(180, _BorderColor), _BorderWidth)
                e.Graphics.DrawPath(borderPen, borderPath)
            End Using
            fillGradientBrush.Dispose()
            fillPath.Dispose()
            borderPath.Dispose()
        End If
    End Sub
End Class
#End Region

#Region "Double-buffered list view"
''' <summary>
''' A ListView with double buffering turned on, which reduces flicker while items are redrawn.
''' </summary>
Public NotInheritable Class DoubleBufferedListView
    Inherits ListView

    Public Sub New()
        MyBase.New()
        ' Painting only in WM_PAINT into an off-screen buffer avoids the separate background erase
        ' that causes flicker.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
    End Sub

    Public Sub New(container As System.ComponentModel.IContainer)
        MyBase.New()
        ' The container holds this control, so it is disposed with its owner.
        container.Add(Me)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
    End Sub

End Class
#End Region

#Region "Double-buffered tab control"
''' <summary>
''' A TabControl set up with the same double-buffering styles as the list view.
''' </summary>
Public NotInheritable Class DoubleBufferedTabControl
    Inherits TabControl

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
    End Sub
    ''' <summary>
    ''' Adding to the container makes the control part of the owning form's component list, so it is
    ''' disposed along with the rest of that list.
    ''' </summary>
    Public Sub New(container As System.ComponentModel.IContainer)
        MyBase.New()
        container.Add(Me)
        InitializeComponent()
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
    End Sub

End Class
#End Region

#Region "Container panel"
''' <summary>
''' A double-buffered panel that the designer adds to the form's component container.
''' </summary>
Public NotInheritable Class ContainerPanel
    Inherits Panel

    Public Sub New()
        MyBase.New()
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
    End Sub

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New()
        container.Add(Me)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
    End Sub
End Class
#End Region

#Region "Filter group box"
''' <summary>
''' A GroupBox whose caption is a check box: while it is unchecked, the controls inside are
''' disabled. CheckedChanged is raised when the box is switched.
''' </summary>
Public NotInheritable Class FilterGroupBox
    Inherits GroupBox

    Public Event CheckedChanged As EventHandler
    ''' <summary>
    ''' The check box serves as the group box caption, and its Checked state decides whether every
    ''' other child control is enabled.
    ''' </summary>
    Private ReadOnly _check As New CheckBox
    Private _drawBorder As Boolean = True

    Public Sub New()
        MyBase.New()
        ' AutoSize lets the check box grow with the caption text, and location 8,0 places it over
        ' the top edge of the frame, where a GroupBox draws its text.
        _check.AutoSize = True
        _check.Location = New Point(8, 0)
        AddHandler _check.CheckedChanged, AddressOf OnCheckChanged
        Me.Controls.Add(_check)
        ' Only the check box is in Controls at this point, so this enables nothing. Children added
        ' later get their state from OnControlAdded, which disables them because a new CheckBox
        ' starts unchecked.
        EnableChildren()
    End Sub

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        Me.New()
        container.Add(Me)
    End Sub

    Public Sub SetDrawBorder(ByVal value As Boolean)
        _drawBorder = value
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' IsChecked, GetChecked and GetValue all return the same check box state.
    ''' </summary>
    Public Function IsChecked() As Boolean
        Return _check.Checked
    End Function

    Public Function GetChecked() As Boolean
        Return _check.Checked
    End Function

    Public Function GetValue() As Boolean
        Return _check.Checked
    End Function

    Public Sub SetState(ByVal value As Object)
        ' Setting Checked raises the check box's CheckedChanged event only when the value actually
        ' changes, and that event runs OnCheckChanged. CBool turns Nothing into False and throws
        ' for values it cannot convert.
        _check.Checked = CBool(value)
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        MyBase.OnTextChanged(e)
        ' Mirrors the group box text into the check box, so the caption shows as the check box
        ' label.
        _check.Text = Me.Text
    End Sub

    Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
        MyBase.OnControlAdded(e)
        ' Applies the current check state to each control as it is added, so children added by
        ' designer code after construction match the box.
        If e.Control IsNot _check Then e.Control.Enabled = _check.Checked
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        ' When borders are off, the GroupBox frame and text are not painted at all; the check box
        ' is a child control, so it still draws its caption.
        If _drawBorder Then MyBase.OnPaint(e)
    End Sub

    Private Sub OnCheckChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Children are updated before the event is raised, so handlers already see the new enabled
        ' states.
        EnableChildren()
        RaiseEvent CheckedChanged(Me, e)
    End Sub

    Private Sub EnableChildren()
        ' Only direct children are switched. Their own descendants follow through normal WinForms
        ' Enabled inheritance, and the check box is skipped so the user can always re-check it.
        For Each child As Control In Me.Controls
            If child IsNot _check Then child.Enabled = _check.Checked
        Next
    End Sub
End Class
#End Region
