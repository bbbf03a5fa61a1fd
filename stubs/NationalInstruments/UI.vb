' Stand-in for the National Instruments Measurement Studio UI types (NationalInstruments.UI), which are not
' served: ranges, arcs, scale range fills and their styles, axes, plots and the enums the designers set.
' Only the members 002_LanteZo uses; the controls in Controls.vb draw with them.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing

Namespace NationalInstruments.UI

    Public Enum FillStyle
        Solid
        VerticalGradient
    End Enum

    Public Enum GaugeStyle
        Sunken
        SunkenWithThickNeedle
    End Enum

    Public Enum CaptionPosition
        Top
        Bottom
    End Enum

    Public Enum Border
        None
        Solid
        Sunken
        Etched
    End Enum

    Public Enum SlideStyle
        SunkenWithGrip
    End Enum

    Public Enum SwitchStyle
        VerticalSlide
    End Enum

    Public Enum PointerLengthMode
        Normal
        [Long]
    End Enum

    Public Enum VerticalCaptionOrientation
        BottomUp
        UpsideDown
    End Enum

    Public Enum FormatStringMode
        Numeric
    End Enum

    <Flags>
    Public Enum GraphInteractionModes
        None = 0
    End Enum

    Public Enum ColorPrecedence
        UserDefinedColor
    End Enum

    Public Enum AxisMode
        Fixed
        AutoScaleLoose
    End Enum

    Public Enum ScaleInteractionMode
        None
    End Enum

    Public Enum BooleanInteractionMode
        None
        SwitchWhenPressed
    End Enum

    Public Class Range
        Private ReadOnly min As Double
        Private ReadOnly max As Double

        Public Sub New(minimum As Double, maximum As Double)
            min = minimum
            max = maximum
        End Sub

        Public ReadOnly Property Minimum As Double
            Get
                Return min
            End Get
        End Property

        Public ReadOnly Property Maximum As Double
            Get
                Return max
            End Get
        End Property

        ''' <summary>
        ''' Maps a value onto 0..1 across the range, clamping values outside it and giving 0 when
        ''' minimum equals maximum; for a range of 0 to 10, a value of 2.5 gives 0.25 and 12 gives
        ''' 1.
        ''' </summary>
        Friend Function Fraction(value As Double) As Double
            If max = min Then Return 0
            Return Math.Max(0, Math.Min(1, (value - min) / (max - min)))
        End Function
    End Class

    Public Class Arc
        Public Sub New(startAngle As Single, sweepAngle As Single)
            Me.StartAngle = startAngle
            Me.SweepAngle = sweepAngle
        End Sub

        Public ReadOnly Property StartAngle As Single
        Public ReadOnly Property SweepAngle As Single
    End Class

    Public Class FormatString
        Public Sub New(mode As FormatStringMode, format As String)
            Me.Mode = mode
            Me.Format = format
        End Sub

        Public ReadOnly Property Mode As FormatStringMode
        Public ReadOnly Property Format As String

        ''' <summary>
        ''' Applies the format as a .NET numeric format string in the current culture, so the
        ''' default "G5" set by ScaleDivisions turns 3.14159 into 3.1416.
        ''' </summary>
        Friend Function FormatValue(value As Double) As String
            Return value.ToString(Format)
        End Function
    End Class

    Public Class NumericFormatMode
        Private Sub New(format As String)
            Me.Format = format
        End Sub

        Public ReadOnly Property Format As String

        Public Shared Function CreateGenericMode(format As String) As NumericFormatMode
            Return New NumericFormatMode(format)
        End Function
    End Class

    Public Class ScaleRangeFillStyle
        Private Sub New(fill As FillStyle, color As Color)
            Me.FillStyle = fill
            Me.Color = color
        End Sub

        Public ReadOnly Property FillStyle As FillStyle
        Public ReadOnly Property Color As Color

        Public Shared Function CreateSolidStyle(color As Color) As ScaleRangeFillStyle
            Return New ScaleRangeFillStyle(FillStyle.Solid, color)
        End Function

        Public Shared Function CreateStyleFromFillStyle(fill As FillStyle, color As Color) As ScaleRangeFillStyle
            Return New ScaleRangeFillStyle(fill, color)
        End Function

        Friend Function CreateBrush(bounds As RectangleF) As Brush
            ' The gradient runs from white at the top to the style's colour at the bottom, and an
            ' empty rectangle falls back to a solid brush, because LinearGradientBrush rejects a
            ' rectangle of zero width or height.
            If FillStyle = FillStyle.VerticalGradient AndAlso bounds.Height > 0 AndAlso bounds.Width > 0 Then
                Return New Drawing2D.LinearGradientBrush(bounds, Color.White, Color, Drawing2D.LinearGradientMode.Vertical)
            End If
            Return New SolidBrush(Color)
        End Function
    End Class

    Public Class ScaleRangeFill
        Public Sub New()
            Me.New(New Range(0, 0), ScaleRangeFillStyle.CreateSolidStyle(Color.Red))
        End Sub

        Public Sub New(range As Range, style As ScaleRangeFillStyle)
            Me.Range = range
            Me.Style = style
            Width = 5
            Visible = True
        End Sub

        Public Property Range As Range
        Public Property Style As ScaleRangeFillStyle
        Public Property Width As Single
        Public Property Visible As Boolean
    End Class

    Public Class ScaleRangeFillCollection
        Private ReadOnly items As New List(Of ScaleRangeFill)
        Private ReadOnly owner As System.Windows.Forms.Control

        Friend Sub New(owner As System.Windows.Forms.Control)
            Me.owner = owner
        End Sub

        Public Sub AddRange(fills As ScaleRangeFill())
            items.AddRange(fills)
            ' Only AddRange and the indexer's setter repaint the owning control, so changing a
            ' fill's own properties after adding it shows up at the next repaint.
            owner.Invalidate()
        End Sub

        Default Public Property Item(index As Integer) As ScaleRangeFill
            Get
                Return items(index)
            End Get
            Set(value As ScaleRangeFill)
                items(index) = value
                owner.Invalidate()
            End Set
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property
    End Class

    Public Class ScaleDivisions
        Public Sub New(tickLength As Single)
            Me.TickLength = tickLength
            LineWidth = 1
            LabelFormat = New FormatString(FormatStringMode.Numeric, "G5")
        End Sub

        Public Property LineWidth As Single
        Public Property TickLength As Single
        Public Property LabelFormat As FormatString
    End Class

    Public MustInherit Class Axis
        Protected Sub New(range As Range)
            Me.Range = range
            MajorDivisions = New ScaleDivisions(5)
        End Sub

        Public Property Range As Range
        Public Property Mode As AxisMode
        Public Property Caption As String = ""
        Public ReadOnly Property MajorDivisions As ScaleDivisions
    End Class

    Public Class XAxis
        Inherits Axis

        Public Sub New()
            MyBase.New(New Range(0, 10))
        End Sub

        Public Property EditRangeNumericFormatMode As NumericFormatMode
    End Class

    Public Class YAxis
        Inherits Axis

        Public Sub New()
            MyBase.New(New Range(0, 10))
        End Sub

        Public Property InteractionMode As ScaleInteractionMode
    End Class

    Public Class WaveformPlot
        Inherits Component

        Public Property HistoryCapacity As Integer = 1000
        Public Property LineColor As Color = Color.Red
        Public Property LineColorPrecedence As ColorPrecedence
        Public Property Tag As Object
        Public Property XAxis As XAxis
        Public Property YAxis As YAxis

        ''' <summary>
        ''' The controls fill this list directly, and nothing here trims it to HistoryCapacity.
        ''' </summary>
        Friend ReadOnly History As New List(Of Double)

        Public ReadOnly Property HistoryCount As Integer
            Get
                Return History.Count
            End Get
        End Property

        Public Function GetYData() As Double()
            Return History.ToArray()
        End Function
    End Class

    Public Class AfterChangeNumericValueEventArgs
        Inherits EventArgs

        Public Sub New(oldValue As Double, newValue As Double)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub

        Public ReadOnly Property OldValue As Double
        Public ReadOnly Property NewValue As Double
    End Class

End Namespace
