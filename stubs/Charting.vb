' Stand-in for System.Windows.Forms.DataVisualization.Charting: Mono's Chart throws
' NotImplementedException, and no served package has a chart for .NET Framework WinForms.
' Only the members that the program calls; the chart draws its first series as a pie.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum AxisEnabled
        Auto
        [True]
        [False]
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        DashDot
        DashDotDot
        Dot
        Solid
    End Enum

    Public Enum ChartColorPalette
        None
        Bright
        Grayscale
        Excel
        Light
        Pastel
        EarthTones
        SemiTransparent
        Berry
        Chocolate
        Fire
        SeaGreen
        BrightPastel
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New List(Of Series)
        Public ReadOnly Property Titles As New List(Of String)
        Public Property BackSecondaryColor As Color
        Public Property PaletteCustomColors As Color() = {}

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>
        ''' Unlike the real Chart, which draws every series by its chart type with its areas, axes,
        ''' titles and legends, this paint draws only the first series, always as a pie at the left
        ''' with a color box and text for each point to its right; negative values count as zero.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Series.Count = 0 Then Return
            Dim points As List(Of DataPoint) = Series(0).Points
            Dim total As Double = points.Sum(Function(p) Math.Max(0, p.YValue))
            If total <= 0 Then Return
            Dim colors As Color() = If(PaletteCustomColors.Length > 0, PaletteCustomColors, {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.IndianRed, Color.MediumPurple})
            Dim side As Integer = Math.Max(1, Math.Min(Width \ 2, Height) - 8)
            Dim pie As New Rectangle(4, (Height - side) \ 2, side, side)
            Dim start As Single = -90
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            For i As Integer = 0 To points.Count - 1
                Dim sweep As Single = CSng(360 * Math.Max(0, points(i).YValue) / total)
                Using brush As New SolidBrush(colors(i Mod colors.Length))
                    e.Graphics.FillPie(brush, pie, start, sweep)
                    e.Graphics.FillRectangle(brush, pie.Right + 10, 6 + i * 16, 10, 10)
                End Using
                e.Graphics.DrawString(If(points(i).LegendText, points(i).Label), Font, Brushes.Black, pie.Right + 24, 4 + i * 16)
                start += sweep
            Next
        End Sub
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public Property BackColor As Color
        Public Property BorderWidth As Integer
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisY2 As New Axis
    End Class

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
        Public Property PointDepth As Integer
        Public Property PointGapDepth As Integer
        Public Property Rotation As Integer
        Public Property WallWidth As Integer
    End Class

    Public Class Axis
        Public Property Enabled As AxisEnabled
        Public ReadOnly Property MajorGrid As New Grid
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property BackColor As Color
        Public Property TextWrapThreshold As Integer
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property BorderDashStyle As ChartDashStyle
        Public Property IsValueShownAsLabel As Boolean
        ''' <summary>
        ''' Defaults to False here, where the real Series defaults to True; the stub's paint never
        ''' reads it.
        ''' </summary>
        Public Property IsVisibleInLegend As Boolean
        Public Property Palette As ChartColorPalette
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        Public Overloads Function Add(ByVal y As Double) As DataPoint
            Dim point As New DataPoint With {.YValue = y}
            MyBase.Add(point)
            Return point
        End Function
    End Class

    Public Class DataPoint
        Public Property YValue As Double
        Public Property AxisLabel As String
        Public Property LegendText As String
        Public Property Label As String
    End Class

End Namespace
