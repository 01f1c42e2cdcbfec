#Region "Imports"

Imports System.ComponentModel
Imports System.Globalization

#End Region


Partial Public NotInheritable Class GaugePanel
    Inherits Panel


#Region "Variables"
    Private _tranparent As Boolean
    Private _SaturationColor As Color
    Private _Transparency As Double
    Private _bgColor As Color
    Private _minimum As Size
    Private _value As Integer
    Private ReadOnly _foreBrush As SolidBrush
    Private ReadOnly _fillBrush As SolidBrush
    Private _pieOffset As Single
    Private _progressColor As Color
    Private _labelPosition As LabelPosition
    Private _tmrStyleTickCount As Integer
    Private _iStyle As Integer
    Private _desenho As Graphics
    Private _tmrStyle3 As Timer

#End Region


    Public Sub New()
        MyBase.New()
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        _tmrStyle3 = New Timer With {.Interval = 15}
        AddHandler _tmrStyle3.Tick, Sub(sender, e) tickTasks()
    End Sub

#Region "Properties"

    Public Function GetLevel() As Single
        Return _value
    End Function
    Public Sub SetLevel(ByVal newValue As Single)
        ' The stored level is compared after clamping and rounding, so SetLevel(50.4) after 50
        ' raises no ValueChanged.
        Dim previousValue As Integer = _value

        ' The level is clamped to 0..100 and CInt rounds halves to even, so 50.5 stores 50 and
        ' 51.5 stores 52.
        If newValue < 0 Then
            _value = 0
        ElseIf newValue > 100 Then
            _value = 100
        Else
            _value = CInt(newValue)
        End If

        If _value <> previousValue Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
        ' The control repaints even when the value did not change.
        Invalidate()
    End Sub


    Public Function GetCenterColor() As Color
        Return _progressColor
    End Function
    Public Sub SetCenterColor(ByVal newValue As Color)
        _progressColor = newValue
        Invalidate()
    End Sub

    Public Function GetRingScale() As Single
        Return _pieOffset
    End Function
    Public Sub SetRingScale(ByVal newValue As Single)
        _pieOffset = newValue
        Invalidate()
    End Sub


    Public Function GetAnimationMode() As Integer
        Return _iStyle
    End Function

    ''' <summary>
    ''' Mode 2 draws the static level pie with the timer stopped. Any other value runs the spinner,
    ''' and the tick count is reset so the spinner restarts at 80 degrees.
    ''' </summary>
    Public Sub SetAnimationMode(ByVal newValue As Integer)
        _iStyle = newValue
        If _iStyle = 2 Then
            _tmrStyle3.Stop()
        Else
            _tmrStyle3.Start()
            _tmrStyleTickCount = 0
        End If
        Invalidate()
    End Sub

    <Browsable(False), Description("Set background color."), Category("Control Style"), DefaultValue(GetType(Color), "Transparent"), EditorBrowsable(EditorBrowsableState.Never)>
    Public Overrides Property BackColor() As Color
        Get
            Return _bgColor
        End Get
        Set(ByVal value As Color)
            _bgColor = value
            Refresh()
        End Set
    End Property

    Public Function GetOverlayOpacity() As Double
        Return _Transparency
    End Function

    Public Sub SetOverlayOpacity(ByVal newValue As Double)
        If newValue = _Transparency Then Return
        _Transparency = newValue
        UpdateStyles()
        Refresh()
    End Sub


    Public Function GetOverlayEnabled() As Boolean
        Return _tranparent
    End Function

    Public Sub SetOverlayEnabled(ByVal newValue As Boolean)
        If newValue = _tranparent Then Return
        _tranparent = newValue
        Refresh()
    End Sub

    Public Function GetOverlayColor() As Color
        Return _SaturationColor
    End Function

    Public Sub SetOverlayColor(ByVal newValue As Color)
        _SaturationColor = newValue
        Refresh()
    End Sub

    Protected Overrides ReadOnly Property DefaultSize() As Size
        Get
            Dim defaultSz As New Size(200, 100)
            Return defaultSz
        End Get
    End Property

    Public Overrides Property MinimumSize() As Size
        Get
            Return _minimum
        End Get
        Set(ByVal value As Size)
            If Not value = _minimum Then
                _minimum = value
                Refresh()
            End If
        End Set
    End Property

#End Region


#Region "Methods"

    ''' <summary>
    ''' Paint order matters: the background first, then the pie, then the image, and the text last
    ''' so it stays on top.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        _desenho = e.Graphics
        PaintBackground(_desenho, Me)
        If _iStyle = 2 Then
            DrawLevelPie(_desenho)
        Else
            DrawSpinnerPie(_desenho)
        End If
        DrawBackgroundImage(_desenho)

        DrawLevelText(_desenho)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        Invalidate()
    End Sub

    Public Event ValueChanged As EventHandler

    Public Sub PaintBackground(ByVal desenho As Graphics, ByVal _this As GaugePanel)
        If GetOverlayEnabled() Then 'has transparency
            Using bg_color As New SolidBrush(_this.BackColor)
                desenho.FillRectangle(bg_color, _this.ClientRectangle)
                bg_color.Dispose()

                ' Opacity is a 0..1 fraction scaled to alpha 0..255, so 0.5 gives CInt(127.5) =
                ' 128. A value outside 0..1 makes FromArgb throw.
                Using B As New SolidBrush(Color.FromArgb(CInt(_this.GetOverlayOpacity() * 255), _this.GetOverlayColor()))
                    desenho.FillRectangle(B, _this.ClientRectangle)
                    B.Dispose()
                End Using
            End Using
        Else
            ' Without the overlay the whole client area is filled with the opaque overlay color,
            ' and BackColor is not painted.
            Using B As New SolidBrush(_this.GetOverlayColor())
                desenho.FillRectangle(B, _this.ClientRectangle)
                B.Dispose()
            End Using
        End If
    End Sub

    Private Sub DrawLevelPie(ByVal desenho As Graphics)
        Dim prgb As New Drawing2D.LinearGradientBrush(Me.ClientRectangle, Color.Black, Color.Black, 0.0F, False)
        Dim cbl As New Drawing2D.ColorBlend()
        cbl.Positions = New Single() {0, 0.5, 1}
        cbl.Colors = New Color() {Color.DarkRed, Color.Yellow, Color.DarkGreen}
        prgb.InterpolationColors = cbl
        ' The level maps onto a 291-degree sweep that starts at 125 degrees, so a level of 50
        ' sweeps 145.5 degrees.
        Dim _angle As Single = CSng(291 * (_value / 100))
        ' The pie is inset 12 px on every side. A client area under 24 px gives a zero or negative
        ' size.
        desenho.FillPie(prgb, 12.0F, 12.0F, Me.ClientRectangle.Width - 24, Me.ClientRectangle.Height - 24, 125.0F, _angle)
        prgb.Dispose()


    End Sub
    Private Sub DrawSpinnerPie(ByVal desenho As Graphics)
        Dim prgb As New Drawing2D.LinearGradientBrush(Me.ClientRectangle, Color.Black, Color.Black, 0.0F, False)
        Dim cbl As New Drawing2D.ColorBlend()
        cbl.Positions = New Single() {0, 0.5, 1}
        cbl.Colors = New Color() {Color.DarkRed, Color.Yellow, Color.DarkGreen}
        prgb.InterpolationColors = cbl

        ' The spinner is a fixed 29.9-degree slice whose start angle moves one degree per tick
        ' from 80.
        Dim _angle As Single = 29.9F
        Dim _offset As Integer = 80 + _tmrStyleTickCount

        desenho.FillPie(prgb, 12.0F, 12.0F, Me.ClientRectangle.Width - 24, Me.ClientRectangle.Height - 24, _offset, _angle)
        prgb.Dispose()


    End Sub

    Private Sub DrawBackgroundImage(ByVal desenho As Graphics)

        ' BackgroundImage must be set when the layout is Center or Stretch. Other layouts draw
        ' nothing here.
        If Me.BackgroundImageLayout = ImageLayout.Center Then
            Dim x As Single = (Me.Width / 2.0F - Me.BackgroundImage.Width / 2.0F)
            Dim y As Single = Me.Height / 2.0F - Me.BackgroundImage.Height / 2.0F
            desenho.DrawImage(Me.BackgroundImage, New PointF(x, y))
        ElseIf Me.BackgroundImageLayout = ImageLayout.Stretch Then
            desenho.DrawImage(Me.BackgroundImage, Me.ClientRectangle)
        End If
    End Sub


    Private Sub DrawCenterCircle(ByVal desenho As Graphics, ByVal _this As GaugePanel)
        ' _pieOffset is a fraction of the control size. For example, 0.5 on a 200x100 control
        ' gives a 100x50 ellipse at (50, 25).
        Dim w_inner As Single = Me.Width * _pieOffset
        Dim h_inner As Single = Me.Height * _pieOffset
        Dim x_inner As Single = (Me.Width / 2.0F - w_inner / 2.0F)
        Dim y_inner As Single = Me.Height / 2.0F - h_inner / 2.0F
        Dim bg_brush_color = _progressColor
        Using bg_brush As New SolidBrush(bg_brush_color)
            desenho.FillEllipse(bg_brush, x_inner, y_inner, w_inner, h_inner)
        End Using
    End Sub


    Private Sub DrawLevelText(ByVal desenho As Graphics)
        ' The invariant culture keeps the digits the same in every locale.
        Dim levelText As String = CInt(GetLevel()).ToString(CultureInfo.InvariantCulture)

        levelText &= ResourceStrings.DecodeString(-1519636322)

        Dim sf As SizeF

        sf = desenho.MeasureString(levelText, Me.Font)

        Dim bg As New SolidBrush(Me.ForeColor)


        Dim x As Single = Me.Width / 2.0F - sf.Width / 2.0F
        ' The divisors place the text vertically. With a height of 100 and text 15 high, the
        ' default gives about 40.5, Top gives 34 and Bottom about 56.7.
        Dim y As Single = Me.Height / 2.1F - sf.Height / 2.1F
        x += 5
        If _labelPosition = LabelPosition.Top Then
            y = Me.Height / 2.5F - sf.Height / 2.5F
        End If
        If _labelPosition = LabelPosition.Bottom Then
            y = Me.Height / 1.5F - sf.Height / 1.5F

        End If
        desenho.DrawString(levelText, Me.Font, bg, New PointF(x, y))
        bg.Dispose()


    End Sub


    ''' <summary>
    ''' Each tick advances the spinner one degree and requests a repaint.
    ''' </summary>
    Private Sub tickTasks()
        _tmrStyleTickCount += 1 'Slow Eye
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
