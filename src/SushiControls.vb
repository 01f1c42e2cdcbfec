#Region "Roundede Panel"
Partial Public NotInheritable Class GradientBorderPanel
    Inherits Panel

    Private _BorderWidth As Integer
    Private _Radius As Integer
    Private _PanelTopMargin As Integer

    Private _Image As Image
    Private _ImageLocation As Point
    Private _BorderColor As Color
    Private _StartColor As Color
    Private _EndColor As Color
    Private _Orientation As Drawing2D.LinearGradientMode

    Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
        MyBase.OnPaintBackground(e)
        ' Clamping to Width - 2 and Height - 2 keeps both rectangle sizes below at least 1 pixel.
        ' Example: Width 100, Radius 10 gives a border rectangle 89 wide.
        Dim cornerDiamater As Integer = Math.Min(Math.Min(Me._Radius, Me.Width - 2), Me.Height - 2)
        Dim currentLocation As Integer = Math.Min(Math.Min(Me._PanelTopMargin, Me.Width - 2), Me.Height - 2)
        If Me.Width > 1 AndAlso Me.Height > 1 Then
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim RectangleBorder As New Rectangle(0, 0, Me.Width - cornerDiamater - 1, Me.Height - cornerDiamater - 1)
            ' Same size as the border rectangle but shifted right and down by the corner value, so
            ' this path shows from under the panel as its shadow.
            Dim RectangleFill As New Rectangle(cornerDiamater, cornerDiamater, Me.Width - cornerDiamater - 1, Me.Height - cornerDiamater - 1)
            Dim fillPath As Drawing2D.GraphicsPath = Me.DrawRoundedRectangle(RectangleFill, currentLocation)
            Dim borderPath As Drawing2D.GraphicsPath = Me.DrawRoundedRectangle(RectangleBorder, currentLocation)

            ' The shadow is filled before the gradient body, so the body covers all but the offset
            ' edge.
            If currentLocation > 0 Then
                Using pthGrBrush As New Drawing2D.PathGradientBrush(fillPath)
                    pthGrBrush.WrapMode = Drawing2D.WrapMode.Clamp
                    Dim ShadowInterpolation As New Drawing2D.ColorBlend(3)
                    With ShadowInterpolation
                        .Colors = {Color.Transparent, Color.FromArgb(180, Color.DimGray), Color.FromArgb(180, Color.DimGray)}
                        ' Transparent at the path edge, reaching full shadow tone 10% of the way
                        ' in, which softens the outline.
                        .Positions = {0.0F, 0.1F, 1.0F}
                    End With
                    pthGrBrush.InterpolationColors = ShadowInterpolation
                    e.Graphics.FillPath(pthGrBrush, fillPath)
                End Using
            End If

            Dim fillGradientBrush As New Drawing2D.LinearGradientBrush(RectangleBorder, _StartColor, _EndColor, _Orientation)
            e.Graphics.FillPath(fillGradientBrush, borderPath)
            e.Graphics.DrawPath(New Pen(Color.FromArgb(180, _BorderColor), _BorderWidth), borderPath)
        End If
    End Sub
End Class
#End Region

#Region "3D-ListView"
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

#Region "3D-TabControl"
Public NotInheritable Class DoubleBufferedTabControl
    Inherits TabControl

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
    End Sub
    Public Sub New(container As System.ComponentModel.IContainer)
        MyBase.New()
        container.Add(Me)
        InitializeComponent()
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
    End Sub

End Class
#End Region
