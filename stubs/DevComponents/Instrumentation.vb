' Stand-in for the DevComponents control suite: its gauge, a vertical linear scale with ranges,
' labels and bar pointers, written on System.Windows.Forms from what the program's forms call.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports DevComponents.DotNetBar

Namespace DevComponents.Instrumentation
    Public Class GaugeControl
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property Frame As New GaugeFrame
        Public Property LicenseKey As String
        Public ReadOnly Property LinearScales As New List(Of GaugeLinearScale)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>Sets the value of every pointer of that name.</summary>
        Public Sub SetPointerValue(name As String, value As Double)
            ' Values are set at once and DampeningSweepTime is ignored, while the DotNetBar gauge
            ' moves its pointers to a new value over that time.
            For Each pointer In LinearScales.SelectMany(Function(s) s.Pointers).Where(Function(p) p.Name = name)
                pointer.Value = value
            Next
            Invalidate()
        End Sub

        ''' <summary>Each scale runs from 0 at the bottom to MaxValue at the top, its ranges on its
        ''' right, its labels on its left and its pointers as bars filled from 0.</summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim top = Height * 0.08F, bottom = Height * 0.92F
            For Each linear In LinearScales
                ' The scale always starts at 0 and Orientation is never read, so every scale is
                ' drawn vertically, whereas DotNetBar's linear scales have a minimum value and can
                ' lie horizontally.
                Dim y = Function(value As Double) CSng(bottom - Math.Max(0, Math.Min(linear.MaxValue, value)) / linear.MaxValue * (bottom - top))
                Dim width = linear.Width * Me.Width, left = linear.Location.X * Me.Width - width / 2
                For Each range In linear.Ranges
                    Dim area As New RectangleF(left + width + range.ScaleOffset * Me.Width, y(range.EndValue), range.StartWidth * Me.Width, y(range.StartValue) - y(range.EndValue))
                    Fill(g, area, range.FillColor)
                Next
                ' Every pointer is drawn as a bar whatever its Style is, and tick marks, Labels
                ' and the pins are not drawn at all, while the DotNetBar gauge draws them.
                For Each pointer In linear.Pointers
                    Dim bar = pointer.Width * Me.Width
                    Fill(g, New RectangleF(left + (width - bar) / 2, y(pointer.Value), bar, bottom - y(pointer.Value)), pointer.FillColor)
                Next
                Using pen As New Pen(linear.BorderColor, linear.BorderWidth)
                    g.DrawRectangle(pen, left, top, width, bottom - top)
                End Using
                For Each label In linear.CustomLabels
                    Draw(g, label.Text, Font, ForeColor, New RectangleF(0, y(label.Value) - 10, left - 4, 20), StringAlignment.Far, StringAlignment.Center)
                Next
            Next
        End Sub

        Private Shared Sub Fill(g As Graphics, area As RectangleF, colors As GaugeFillColor)
            If area.Width <= 0 OrElse area.Height <= 0 Then Return
            Using brush As New LinearGradientBrush(area, colors.Color2, colors.Color1, LinearGradientMode.Vertical), pen As New Pen(colors.BorderColor, colors.BorderWidth)
                g.FillRectangle(brush, area)
                g.DrawRectangle(pen, area.X, area.Y, area.Width, area.Height)
            End Using
        End Sub
    End Class

    Public Class GaugeFrame
        Public Property AddGlassEffect As Boolean
    End Class

    Public Class GaugeLinearScale
        Public Property Name As String
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public Property Location As PointF
        Public Property MaxValue As Double = 100
        Public Property Orientation As Orientation
        Public Property Width As Single
        Public ReadOnly Property CustomLabels As New List(Of GaugeCustomLabel)
        Public ReadOnly Property Pointers As New List(Of GaugePointer)
        Public ReadOnly Property Ranges As New List(Of GaugeRange)
        Public ReadOnly Property Labels As New GaugeMarker
        Public ReadOnly Property MajorTickMarks As New GaugeMarker
        Public ReadOnly Property MinorTickMarks As New GaugeMarker
        Public ReadOnly Property MaxPin As New GaugePin
        Public ReadOnly Property MinPin As New GaugePin
    End Class

    Public Class GaugeCustomLabel
        Public Property Name As String
        Public Property Text As String
        Public Property Value As Double
        Public ReadOnly Property Layout As New GaugeLayout
        Public ReadOnly Property TickMark As New GaugeMarker
    End Class

    Public Class GaugePointer
        Public Property Name As String
        Public Property Value As Double
        Public Property Width As Single
        Public Property ScaleOffset As Single
        Public Property Style As PointerStyle
        Public Property DampeningSweepTime As Double
        Public ReadOnly Property FillColor As New GaugeFillColor
        Public ReadOnly Property CapFillColor As New GaugeFillColor
        Public ReadOnly Property ThermoBackColor As New GaugeFillColor
    End Class

    Public Class GaugeRange
        Public Property Name As String
        Public Property StartValue As Double
        Public Property EndValue As Double
        Public Property StartWidth As Single
        Public Property EndWidth As Single
        Public Property ScaleOffset As Single
        Public Property Placement As DisplayPlacement
        Public ReadOnly Property FillColor As New GaugeFillColor
        Public ReadOnly Property MajorTickMarkFillColor As New GaugeFillColor
    End Class

    Public Class GaugeMarker
        Public ReadOnly Property Layout As New GaugeLayout
    End Class

    Public Class GaugeLayout
        Public Property Length As Single
        Public Property Width As Single
        Public Property ScaleOffset As Single
        Public Property Overlap As GaugeTickMarkOverlap
        Public Property Placement As DisplayPlacement
        Public Property Style As GaugeMarkerStyle
    End Class

    Public Class GaugePin
        Public Property Name As String
        Public Property EndOffset As Single
        Public Property Visible As Boolean = True
    End Class

    Public Class GaugeFillColor
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property GradientFillType As GradientFillType
    End Class
End Namespace
