' Draws a circular gauge on a panel. Each paint fills the background, with an optional translucent
' overlay, then draws either a wedge sized by the level or a small rotating wedge, then the
' background image and finally the level as text. Animation mode 2 selects the level wedge and
' stops the timer; any other mode starts a 15 ms timer whose ticks move the rotating wedge one
' degree and request a repaint. Setting the level clamps it to 0–100 and raises ValueChanged only
' when the stored integer changes.
#Region "Imports"

Imports System.ComponentModel
Imports System.Globalization

#End Region


Partial Public NotInheritable Class GaugePanel
    Inherits Panel


#Region "Variables"
    Private _overlayEnabled As Boolean
    Private _overlayColor As Color
    Private _overlayOpacity As Double
    Private _bgColor As Color
    Private _minimumSize As Size
    Private _level As Integer
    Private ReadOnly _foreBrush As SolidBrush
    Private ReadOnly _fillBrush As SolidBrush
    Private _ringScale As Single
    Private _centerColor As Color
    Private _labelPosition As LabelPosition
    Private _spinnerTickCount As Integer
    Private _animationMode As Integer
    Private _paintGraphics As Graphics
    Private _spinnerTimer As Timer

#End Region


    Public Sub New()
        MyBase.New()
        ' User painting with double buffering and AllPaintingInWmPaint means the whole control is
        ' drawn in OnPaint, with no separate background erase, which avoids flicker while the
        ' spinner repaints every tick.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        ' The timer is created stopped, and only SetAnimationMode starts it. At 15 ms per tick the
        ' spinner turns about 66 degrees per second (1000 / 15 ≈ 66.7 ticks).
        _spinnerTimer = New Timer With {.Interval = 15}
        AddHandler _spinnerTimer.Tick, Sub(sender, e) AdvanceSpinner()
    End Sub

#Region "Properties"

    Public Function GetLevel() As Single
        Return _level
    End Function
    Public Sub SetLevel(ByVal newValue As Single)
        ' The stored level is compared after clamping and rounding, so SetLevel(50.4) after 50
        ' raises no ValueChanged.
        Dim previousValue As Integer = _level

        If newValue < 0 Then
            _level = 0
        ElseIf newValue > 100 Then
            _level = 100
        Else
            ' CInt rounds half to even, so 50.5 stores 50 and 51.5 stores 52.
            _level = CInt(newValue)
        End If

        If _level <> previousValue Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
        Invalidate()
    End Sub


    Public Function GetCenterColor() As Color
        Return _centerColor
    End Function
    Public Sub SetCenterColor(ByVal newValue As Color)
        _centerColor = newValue
        Invalidate()
    End Sub

    Public Function GetRingScale() As Single
        Return _ringScale
    End Function
    Public Sub SetRingScale(ByVal newValue As Single)
        _ringScale = newValue
        Invalidate()
    End Sub


    Public Function GetAnimationMode() As Integer
        Return _animationMode
    End Function

    Public Sub SetAnimationMode(ByVal newValue As Integer)
        _animationMode = newValue
        ' Resetting the tick count restarts the spinner at its 80 degree start angle each time a
        ' spinning mode is set.
        If _animationMode = 2 Then
            _spinnerTimer.Stop()
        Else
            _spinnerTimer.Start()
            _spinnerTickCount = 0
        End If
        Invalidate()
    End Sub

    <Browsable(False), Description("Set background color."), Category("Control Style"), DefaultValue(GetType(Color), "Transparent"), EditorBrowsable(EditorBrowsableState.Never)>
    Public Overrides Property BackColor() As Color
        Get
            Return _bgColor
        End Get
        Set(ByVal value As Color)
            ' The color is kept in this field rather than passed to the base Panel, and
            ' PaintBackground reads it back through this property.
            _bgColor = value
            Refresh()
        End Set
    End Property

    Public Function GetOverlayOpacity() As Double
        Return _overlayOpacity
    End Function

    Public Sub SetOverlayOpacity(ByVal newValue As Double)
        If newValue = _overlayOpacity Then Return
        _overlayOpacity = newValue
        ' Opacity becomes the overlay's alpha in PaintBackground, so it must lie between 0 and 1;
        ' Color.FromArgb throws for an alpha outside 0 to 255.
        UpdateStyles()
        Refresh()
    End Sub


    Public Function GetOverlayEnabled() As Boolean
        Return _overlayEnabled
    End Function

    Public Sub SetOverlayEnabled(ByVal newValue As Boolean)
        If newValue = _overlayEnabled Then Return
        _overlayEnabled = newValue
        Refresh()
    End Sub

    Public Function GetOverlayColor() As Color
        Return _overlayColor
    End Function

    Public Sub SetOverlayColor(ByVal newValue As Color)
        _overlayColor = newValue
        Refresh()
    End Sub

    Protected Overrides ReadOnly Property DefaultSize() As Size
        Get
            Return New Size(200, 100)
        End Get
    End Property

    Public Overrides Property MinimumSize() As Size
        Get
            Return _minimumSize
        End Get
        Set(ByVal value As Size)
            If Not value = _minimumSize Then
                _minimumSize = value
                Refresh()
            End If
        End Set
    End Property

#End Region


#Region "Methods"

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        _paintGraphics = e.Graphics
        ' The drawing order sets the layering: background first, then the wedge, then the
        ' background image over it, and the text last so it stays on top. The Graphics object is
        ' valid only during this paint.
        PaintBackground(_paintGraphics, Me)
        If _animationMode = 2 Then
            DrawLevelPie(_paintGraphics)
        Else
            DrawSpinnerPie(_paintGraphics)
        End If
        DrawBackgroundImage(_paintGraphics)

        DrawLevelText(_paintGraphics)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        Invalidate()
    End Sub

    Public Event ValueChanged As EventHandler

    Public Sub PaintBackground(ByVal g As Graphics, ByVal gauge As GaugePanel)
        If GetOverlayEnabled() Then 'has transparency
            Using backBrush As New SolidBrush(gauge.BackColor)
                g.FillRectangle(backBrush, gauge.ClientRectangle)
                backBrush.Dispose()

                ' Alpha is opacity times 255, rounded by CInt; for example 0.5 gives 127.5, which
                ' rounds to 128.
                Using overlayBrush As New SolidBrush(Color.FromArgb(CInt(gauge.GetOverlayOpacity() * 255), gauge.GetOverlayColor()))
                    g.FillRectangle(overlayBrush, gauge.ClientRectangle)
                    overlayBrush.Dispose()
                End Using
            End Using
        Else
            ' Without the overlay, only the overlay color is painted, at whatever alpha that color
            ' carries, and BackColor is not drawn.
            Using overlayBrush As New SolidBrush(gauge.GetOverlayColor())
                g.FillRectangle(overlayBrush, gauge.ClientRectangle)
                overlayBrush.Dispose()
            End Using
        End If
    End Sub

    Private Sub DrawLevelPie(ByVal g As Graphics)
        ' A horizontal gradient (angle 0) across the whole client area, running dark red, yellow,
        ' dark green from left to right.
        Dim pieBrush As New Drawing2D.LinearGradientBrush(Me.ClientRectangle, Color.Black, Color.Black, 0.0F, False)
        Dim blend As New Drawing2D.ColorBlend()
        blend.Positions = New Single() {0, 0.5, 1}
        blend.Colors = New Color() {Color.DarkRed, Color.Yellow, Color.DarkGreen}
        pieBrush.InterpolationColors = blend
        ' GDI+ measures angles clockwise from the positive x-axis. The wedge starts at 125 degrees
        ' and sweeps up to 291 degrees, using floating-point division: level 50 gives 145.5
        ' degrees, and level 100 ends at 416, which is 56 degrees. The ellipse is inset 12 pixels
        ' on every side.
        Dim sweepAngle As Single = CSng(291 * (_level / 100))
        g.FillPie(pieBrush, 12.0F, 12.0F, Me.ClientRectangle.Width - 24, Me.ClientRectangle.Height - 24, 125.0F, sweepAngle)
        pieBrush.Dispose()


    End Sub
    Private Sub DrawSpinnerPie(ByVal g As Graphics)
        Dim pieBrush As New Drawing2D.LinearGradientBrush(Me.ClientRectangle, Color.Black, Color.Black, 0.0F, False)
        Dim blend As New Drawing2D.ColorBlend()
        blend.Positions = New Single() {0, 0.5, 1}
        blend.Colors = New Color() {Color.DarkRed, Color.Yellow, Color.DarkGreen}
        pieBrush.InterpolationColors = blend

        Dim sweepAngle As Single = 29.9F
        ' The wedge is a fixed 29.9 degrees wide and starts at 80 degrees plus one degree per
        ' tick, so after 100 ticks it starts at 180. Angles past 360 wrap around when drawn.
        Dim startAngle As Integer = 80 + _spinnerTickCount

        g.FillPie(pieBrush, 12.0F, 12.0F, Me.ClientRectangle.Width - 24, Me.ClientRectangle.Height - 24, startAngle, sweepAngle)
        pieBrush.Dispose()


    End Sub

    Private Sub DrawBackgroundImage(ByVal g As Graphics)

        ' Only the Center and Stretch layouts are drawn here. Centering a 40x20 image on a 200x100
        ' control places it at (80, 40).
        If Me.BackgroundImageLayout = ImageLayout.Center Then
            Dim x As Single = (Me.Width / 2.0F - Me.BackgroundImage.Width / 2.0F)
            Dim y As Single = Me.Height / 2.0F - Me.BackgroundImage.Height / 2.0F
            g.DrawImage(Me.BackgroundImage, New PointF(x, y))
        ElseIf Me.BackgroundImageLayout = ImageLayout.Stretch Then
            g.DrawImage(Me.BackgroundImage, Me.ClientRectangle)
        End If
    End Sub


    Private Sub DrawCenterCircle(ByVal g As Graphics, ByVal gauge As GaugePanel)
        ' _ringScale is a fraction of the control size. For example, 0.5 on a 200x100 control
        ' gives a 100x50 ellipse at (50, 25).
        Dim w_inner As Single = Me.Width * _ringScale
        Dim h_inner As Single = Me.Height * _ringScale
        Dim x_inner As Single = (Me.Width / 2.0F - w_inner / 2.0F)
        Dim y_inner As Single = Me.Height / 2.0F - h_inner / 2.0F
        Using fillBrush As New SolidBrush(_centerColor)
            g.FillEllipse(fillBrush, x_inner, y_inner, w_inner, h_inner)
        End Using
    End Sub


    Private Sub DrawLevelText(ByVal g As Graphics)
        Dim levelText As String = CInt(GetLevel()).ToString(CultureInfo.InvariantCulture)

        levelText &= ResourceStrings.DecodeString(-1519636322)

        Dim textSize As SizeF

        textSize = g.MeasureString(levelText, Me.Font)

        Dim textBrush As New SolidBrush(Me.ForeColor)


        ' The text is centered horizontally and then moved 5 pixels right. Vertically, with a
        ' control height of 100 and text 20 high, Middle gives y ≈ 38.1, Top gives 32 and Bottom
        ' gives about 53.3.
        Dim x As Single = Me.Width / 2.0F - textSize.Width / 2.0F
        Dim y As Single = Me.Height / 2.1F - textSize.Height / 2.1F
        x += 5
        If _labelPosition = LabelPosition.Top Then
            y = Me.Height / 2.5F - textSize.Height / 2.5F
        End If
        If _labelPosition = LabelPosition.Bottom Then
            y = Me.Height / 1.5F - textSize.Height / 1.5F

        End If
        g.DrawString(levelText, Me.Font, textBrush, New PointF(x, y))
        textBrush.Dispose()


    End Sub


    Private Sub AdvanceSpinner()
        ' One step per timer tick; DrawSpinnerPie turns this count into degrees.
        _spinnerTickCount += 1 'Slow Eye
        Invalidate()
    End Sub


#End Region

End Class

' Where GaugePanel draws its text: Middle is the default, between the two.
Public Enum LabelPosition
    Middle
    Top
    Bottom
End Enum
