' Stand-in for the National Instruments Measurement Studio Windows Forms controls (NationalInstruments.UI.WindowsForms),
' which are not served. Gauge, Meter, Slide, Switch and WaveformGraph are plain Controls drawn with GDI+: a dial with its
' scale, range fills and needle at Value; a slide with its fill and a draggable pointer; a slide switch; a graph with
' axes and its plots. Only the members 002_LanteZo uses.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Linq
Imports System.Windows.Forms
Imports NationalInstruments.UI

Namespace NationalInstruments.UI.WindowsForms

    Public MustInherit Class NumericControl
        Inherits Control
        Implements ISupportInitialize

        Private val As Double
        Private rng As New Range(0, 10)
        Private cap As String = ""
        Private capFont As Font
        Private capPos As CaptionPosition = CaptionPosition.Top
        Private capVisible As Boolean = True
        Private brd As Border = Border.None
        Private ptrColor As Color = Color.Red

        Protected Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Public Property Value As Double
            Get
                Return val
            End Get
            Set(value As Double)
                If value = val Then Return
                Dim old As Double = val
                val = value
                Invalidate()
                OnValueChanged(old, value)
            End Set
        End Property

        Protected Overridable Sub OnValueChanged(oldValue As Double, newValue As Double)
        End Sub

        Public Property Range As Range
            Get
                Return rng
            End Get
            Set(value As Range)
                rng = value
                Invalidate()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return cap
            End Get
            Set(value As String)
                cap = value
                Invalidate()
            End Set
        End Property

        Public Property CaptionFont As Font
            Get
                Return If(capFont, Font)
            End Get
            Set(value As Font)
                capFont = value
                Invalidate()
            End Set
        End Property

        Public Property CaptionPosition As CaptionPosition
            Get
                Return capPos
            End Get
            Set(value As CaptionPosition)
                capPos = value
                Invalidate()
            End Set
        End Property

        Public Property CaptionVisible As Boolean
            Get
                Return capVisible
            End Get
            Set(value As Boolean)
                capVisible = value
                Invalidate()
            End Set
        End Property

        Public Property CaptionBackColor As Color = Color.Transparent
        Public Property CaptionForeColor As Color = Color.Black

        Public Property Border As Border
            Get
                Return brd
            End Get
            Set(value As Border)
                brd = value
                Invalidate()
            End Set
        End Property

        Public Property PointerColor As Color
            Get
                Return ptrColor
            End Get
            Set(value As Color)
                ptrColor = value
                Invalidate()
            End Set
        End Property

        ' Draws border and caption; returns the area left for the control's own drawing.
        Protected Function PaintFrame(g As Graphics) As Rectangle
            Dim r As Rectangle = ClientRectangle
            Select Case brd
                Case Border.Solid
                    ControlPaint.DrawBorder(g, r, Color.Black, ButtonBorderStyle.Solid)
                Case Border.Sunken
                    ControlPaint.DrawBorder3D(g, r, Border3DStyle.Sunken)
                Case Border.Etched
                    ControlPaint.DrawBorder3D(g, r, Border3DStyle.Etched)
            End Select
            If brd <> Border.None Then r.Inflate(-2, -2)
            If capVisible AndAlso cap <> "" Then
                Dim h As Integer = CInt(Math.Ceiling(g.MeasureString(cap, CaptionFont).Height)) + 2
                Dim cr As New Rectangle(r.X, If(capPos = CaptionPosition.Bottom, r.Bottom - h, r.Y), r.Width, h)
                If CaptionBackColor.A > 0 Then
                    Using b As New SolidBrush(CaptionBackColor)
                        g.FillRectangle(b, cr)
                    End Using
                End If
                Using b As New SolidBrush(CaptionForeColor), sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                    g.DrawString(cap, CaptionFont, b, cr, sf)
                End Using
                r.Height -= h
                If capPos = CaptionPosition.Top Then r.Y += h
            End If
            Return r
        End Function

        Friend Shared Function NiceStep(span As Double, count As Integer) As Double
            If span <= 0 Then Return 1
            Dim raw As Double = span / count
            Dim mag As Double = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            For Each m As Double In {1.0, 2.0, 2.5, 5.0, 10.0}
                If raw <= m * mag Then Return m * mag
            Next
            Return 10 * mag
        End Function
    End Class

    Public MustInherit Class DialControl
        Inherits NumericControl

        Private dialCol As Color = Color.Black
        Private spindleCol As Color = Color.Gray
        Private arc As Arc

        Protected Sub New(defaultArc As Arc)
            arc = defaultArc
            MajorDivisions = New ScaleDivisions(8)
            MinorDivisions = New ScaleDivisions(4)
        End Sub

        Public ReadOnly Property MajorDivisions As ScaleDivisions
        Public ReadOnly Property MinorDivisions As ScaleDivisions

        Public Property ScaleArc As Arc
            Get
                Return arc
            End Get
            Set(value As Arc)
                arc = value
                Invalidate()
            End Set
        End Property

        Public Property DialColor As Color
            Get
                Return dialCol
            End Get
            Set(value As Color)
                dialCol = value
                Invalidate()
            End Set
        End Property

        Public Property SpindleColor As Color
            Get
                Return spindleCol
            End Get
            Set(value As Color)
                spindleCol = value
                Invalidate()
            End Set
        End Property

        Protected Function AngleOf(v As Double) As Double
            Return arc.StartAngle + arc.SweepAngle * Range.Fraction(v)
        End Function

        Protected Shared Function PointAt(c As PointF, radius As Single, angle As Double) As PointF
            Dim a As Double = angle * Math.PI / 180
            Return New PointF(CSng(c.X + radius * Math.Cos(a)), CSng(c.Y - radius * Math.Sin(a)))
        End Function

        ' The part of the unit circle (centre included) that the dial covers.
        Protected Overridable Function DialBounds() As RectangleF
            Dim xs As New List(Of Double) From {0}, ys As New List(Of Double) From {0}
            Dim s As Double = Math.Min(arc.StartAngle, arc.StartAngle + arc.SweepAngle)
            Dim e As Double = Math.Max(arc.StartAngle, arc.StartAngle + arc.SweepAngle)
            Dim n As Integer = Math.Max(1, CInt(Math.Ceiling((e - s) / 5)))
            For k As Integer = 0 To n
                Dim a As Double = (s + (e - s) * k / n) * Math.PI / 180
                xs.Add(Math.Cos(a)) : ys.Add(-Math.Sin(a))
            Next
            Return RectangleF.FromLTRB(CSng(Math.Min(-0.1, xs.Min)), CSng(Math.Min(-0.1, ys.Min)), CSng(Math.Max(0.1, xs.Max)), CSng(Math.Max(0.1, ys.Max)))
        End Function

        Protected Overridable Sub PaintFace(g As Graphics, c As PointF, radius As Single)
        End Sub

        Protected Overridable ReadOnly Property NeedleWidth As Single
            Get
                Return 2
            End Get
        End Property

        Protected Overridable ReadOnly Property NeedleLength As Single
            Get
                Return 0.8F
            End Get
        End Property

        Protected Overridable ReadOnly Property ScaleColor As Color
            Get
                Return dialCol
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim area As Rectangle = PaintFrame(g)
            Dim pad As Single = Font.Height * 1.5F + MajorDivisions.TickLength
            Dim inner As RectangleF = RectangleF.Inflate(area, -pad, -pad)
            Dim ub As RectangleF = DialBounds()
            If inner.Width <= 4 OrElse inner.Height <= 4 Then Return
            Dim radius As Single = Math.Min(inner.Width / ub.Width, inner.Height / ub.Height)
            Dim c As New PointF(inner.X + (inner.Width - ub.Width * radius) / 2 - ub.X * radius, inner.Y + (inner.Height - ub.Height * radius) / 2 - ub.Y * radius)
            PaintFace(g, c, radius)
            Dim box As New RectangleF(c.X - radius, c.Y - radius, 2 * radius, 2 * radius)
            Using p As New Pen(ScaleColor, MajorDivisions.LineWidth)
                g.DrawArc(p, box, -arc.StartAngle, -arc.SweepAngle)
            End Using
            Dim span As Double = Range.Maximum - Range.Minimum
            Dim major As Double = NiceStep(Math.Abs(span), 10) * Math.Sign(If(span = 0, 1, span))
            Dim minor As Double = major / 5
            Using pMajor As New Pen(ScaleColor, MajorDivisions.LineWidth), pMinor As New Pen(ScaleColor, MinorDivisions.LineWidth), tb As New SolidBrush(ForeColor), sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                ' The tick spacing comes from the range span alone (a step near one tenth of it,
                ' split into five minor steps), and the interval set on MajorDivisions and
                ' MinorDivisions is ignored, whereas Measurement Studio spaces ticks by those
                ' settings.
                For i As Integer = 0 To CInt(Math.Floor(span / minor + 0.000001))
                    Dim v As Double = Range.Minimum + i * minor
                    Dim isMajor As Boolean = i Mod 5 = 0
                    Dim a As Double = AngleOf(v)
                    Dim len As Single = If(isMajor, MajorDivisions.TickLength, MinorDivisions.TickLength)
                    g.DrawLine(If(isMajor, pMajor, pMinor), PointAt(c, radius, a), PointAt(c, radius - len, a))
                    If isMajor Then g.DrawString(v.ToString(MajorDivisions.LabelFormat.Format), Font, tb, PointAt(c, radius + Font.Height * 0.9F, a), sf)
                Next
            End Using
            Using p As New Pen(PointerColor, NeedleWidth) With {.EndCap = LineCap.Triangle, .StartCap = LineCap.Round}
                g.DrawLine(p, c, PointAt(c, radius * NeedleLength, AngleOf(Value)))
            End Using
            Dim sr As Single = Math.Max(3, radius * 0.06F)
            Using b As New SolidBrush(SpindleColor)
                g.FillEllipse(b, c.X - sr, c.Y - sr, 2 * sr, 2 * sr)
            End Using
        End Sub
    End Class

    Public Class Gauge
        Inherits DialControl

        Public Sub New()
            MyBase.New(New Arc(225, -270))
            DialColor = Color.White
            PointerColor = Color.Black
        End Sub

        Public Property GaugeStyle As GaugeStyle = GaugeStyle.Sunken

        Protected Overrides Function DialBounds() As RectangleF
            Return New RectangleF(-1.1F, -1.1F, 2.2F, 2.2F)
        End Function

        Protected Overrides Sub PaintFace(g As Graphics, c As PointF, radius As Single)
            Dim r As Single = radius + Font.Height * 1.6F
            Using b As New SolidBrush(DialColor), p As New Pen(Color.DimGray, 3)
                g.FillEllipse(b, c.X - r, c.Y - r, 2 * r, 2 * r)
                g.DrawEllipse(p, c.X - r, c.Y - r, 2 * r, 2 * r)
            End Using
        End Sub

        Protected Overrides ReadOnly Property ScaleColor As Color
            Get
                Return ForeColor
            End Get
        End Property

        Protected Overrides ReadOnly Property NeedleWidth As Single
            Get
                Return If(GaugeStyle = GaugeStyle.SunkenWithThickNeedle, 5, 2)
            End Get
        End Property
    End Class

    Public Class Meter
        Inherits DialControl

        Public Event AfterChangeValue As EventHandler(Of AfterChangeNumericValueEventArgs)

        Public Sub New()
            MyBase.New(New Arc(150, -120))
            RangeFills = New ScaleRangeFillCollection(Me)
        End Sub

        Public ReadOnly Property RangeFills As ScaleRangeFillCollection
        Public Property ScaleLogBase As Double = 10
        Public Property PointerLengthMode As PointerLengthMode = PointerLengthMode.Normal

        Protected Overrides ReadOnly Property NeedleLength As Single
            Get
                Return If(PointerLengthMode = PointerLengthMode.Long, 1.0F, 0.9F)
            End Get
        End Property

        Protected Overrides Sub OnValueChanged(oldValue As Double, newValue As Double)
            RaiseEvent AfterChangeValue(Me, New AfterChangeNumericValueEventArgs(oldValue, newValue))
        End Sub

        Protected Overrides Sub PaintFace(g As Graphics, c As PointF, radius As Single)
            For i As Integer = 0 To RangeFills.Count - 1
                Dim f As ScaleRangeFill = RangeFills(i)
                If f Is Nothing OrElse Not f.Visible OrElse f.Range Is Nothing OrElse f.Style Is Nothing Then Continue For
                Dim r As Single = radius - f.Width / 2
                Dim box As New RectangleF(c.X - r, c.Y - r, 2 * r, 2 * r)
                Dim a0 As Double = AngleOf(f.Range.Minimum), a1 As Double = AngleOf(f.Range.Maximum)
                If a1 = a0 Then Continue For
                Using b As Brush = f.Style.CreateBrush(RectangleF.Inflate(box, f.Width, f.Width)), p As New Pen(b, f.Width)
                    g.DrawArc(p, box, CSng(-a0), CSng(a0 - a1))
                End Using
            Next
        End Sub
    End Class

    Public Class Slide
        Inherits NumericControl

        Private ReadOnly tip As New ToolTip()
        Private dragging As Boolean
        Private track As Rectangle

        Public Event ValueChanged As EventHandler

        Public Sub New()
            PointerColor = Color.Black
        End Sub

        Public Property SlideStyle As SlideStyle
        Public Property ToolTipFormat As New FormatString(FormatStringMode.Numeric, "G5")
        Public Property CaptionVerticalOrientation As VerticalCaptionOrientation
        Public Property FillColor As Color = Color.RoyalBlue
        Public Property FillBackColor As Color = Color.White

        Protected Overrides Sub OnValueChanged(oldValue As Double, newValue As Double)
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Function YOf(v As Double) As Integer
            Return track.Bottom - CInt(track.Height * Range.Fraction(v))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim area As Rectangle = PaintFrame(g)
            Dim fh As Integer = Font.Height
            track = New Rectangle(area.X + area.Width \ 2, area.Y + fh, 10, Math.Max(1, area.Height - 2 * fh))
            Using b As New SolidBrush(FillBackColor)
                g.FillRectangle(b, track)
            End Using
            Dim y As Integer = YOf(Value)
            Using b As New SolidBrush(FillColor)
                g.FillRectangle(b, track.X, y, track.Width, track.Bottom - y)
            End Using
            ControlPaint.DrawBorder3D(g, Rectangle.Inflate(track, 1, 1), Border3DStyle.Sunken)
            Dim major As Double = NiceStep(Range.Maximum - Range.Minimum, 10)
            Using tb As New SolidBrush(ForeColor), p As New Pen(ForeColor), sf As New StringFormat With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center}
                Dim v As Double = Range.Minimum
                While v <= Range.Maximum + major / 1000
                    Dim ty As Integer = YOf(v)
                    g.DrawLine(p, track.X - 10, ty, track.X - 3, ty)
                    g.DrawString(v.ToString("G5"), Font, tb, New RectangleF(area.X, ty - fh, track.X - 12 - area.X, 2 * fh), sf)
                    v += major
                End While
            End Using
            Dim grip As New Rectangle(track.X - 6, y - 5, track.Width + 18, 10)
            Using b As New SolidBrush(PointerColor)
                g.FillRectangle(b, grip)
            End Using
            If SlideStyle = SlideStyle.SunkenWithGrip Then
                Using p As New Pen(Color.Silver)
                    g.DrawLine(p, grip.X + 2, y, grip.Right - 3, y)
                End Using
            End If
        End Sub

        Private Sub SetFromMouse(y As Integer)
            If track.Height <= 0 Then Return
            Dim f As Double = Math.Max(0, Math.Min(1, (track.Bottom - y) / track.Height))
            Value = Range.Minimum + f * (Range.Maximum - Range.Minimum)
            tip.Show(ToolTipFormat.FormatValue(Value), Me, track.Right + 14, YOf(Value) - 8, 1000)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left OrElse e.X < track.X - 10 OrElse e.X > track.Right + 14 Then Return
            dragging = True
            SetFromMouse(e.Y)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If dragging Then SetFromMouse(e.Y)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            dragging = False
        End Sub
    End Class

    Public Class Switch
        Inherits Control
        Implements ISupportInitialize

        Private val As Boolean

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Public Property InteractionMode As BooleanInteractionMode = BooleanInteractionMode.SwitchWhenPressed
        Public Property SwitchStyle As SwitchStyle

        Public Property Value As Boolean
            Get
                Return val
            End Get
            Set(value As Boolean)
                If value = val Then Return
                val = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            ' Any InteractionMode other than None toggles the value on click in this stub, whereas
            ' in Measurement Studio the switch modes differ, and SwitchUntilReleased returns the
            ' switch to its former state when the mouse is released.
            If InteractionMode <> BooleanInteractionMode.None Then Value = Not Value
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim slot As Rectangle = Rectangle.Inflate(ClientRectangle, -Width \ 4, -4)
            If slot.Width <= 0 OrElse slot.Height <= 0 Then Return
            Using b As New SolidBrush(Color.DimGray)
                g.FillRectangle(b, slot)
            End Using
            ControlPaint.DrawBorder3D(g, slot, Border3DStyle.Sunken)
            Dim h As Integer = slot.Height \ 2
            Dim knob As New Rectangle(slot.X + 1, If(val, slot.Y + 1, slot.Bottom - h - 1), slot.Width - 2, h)
            Using b As New SolidBrush(If(val, Color.Lime, Color.Silver))
                g.FillRectangle(b, knob)
            End Using
            ControlPaint.DrawBorder3D(g, knob, Border3DStyle.Raised)
        End Sub
    End Class

    Public Class WaveformGraph
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>
        ''' Stored but never read here, so the mouse never zooms, pans or moves cursors, unlike the
        ''' Measurement Studio graph, which carries out whatever interaction this property selects.
        ''' </summary>
        Public Property InteractionMode As GraphInteractionModes
        ''' <summary>
        ''' Stored but never read here; each plot keeps the LineColor it was given, while
        ''' Measurement Studio assigns plot colors from its generator when this is true.
        ''' </summary>
        Public Property UseColorGenerator As Boolean
        Public ReadOnly Property Plots As New ItemList(Of WaveformPlot)(Me)
        Public ReadOnly Property XAxes As New ItemList(Of XAxis)(Me)
        Public ReadOnly Property YAxes As New ItemList(Of YAxis)(Me)

        ' Appends each row of yData to the plot of that index, keeping each plot's
        ' HistoryCapacity; a Y axis that is not Fixed is scaled to the points on screen.
        Public Sub PlotYAppendMultiple(yData As Double(,))
            For i As Integer = 0 To Math.Min(yData.GetLength(0), Plots.Count) - 1
                Dim h As List(Of Double) = Plots(i).History
                For j As Integer = 0 To yData.GetLength(1) - 1
                    h.Add(yData(i, j))
                Next
                If h.Count > Plots(i).HistoryCapacity Then h.RemoveRange(0, h.Count - Plots(i).HistoryCapacity)
            Next
            If YAxes.Count > 0 AndAlso YAxes(0).Mode <> AxisMode.Fixed Then
                Dim lo As Double = Double.MaxValue, hi As Double = Double.MinValue
                For Each pl As WaveformPlot In Plots
                    For Each v As Double In VisiblePoints(pl)
                        lo = Math.Min(lo, v)
                        hi = Math.Max(hi, v)
                    Next
                Next
                If lo <= hi Then
                    Dim pad As Double = Math.Max((hi - lo) * 0.1, 1)
                    YAxes(0).Range = New Range(lo - pad, hi + pad)
                End If
            End If
            Invalidate()
        End Sub

        Public Sub ClearData()
            For Each pl As WaveformPlot In Plots
                pl.History.Clear()
            Next
            Invalidate()
        End Sub

        Private Function VisiblePoints(pl As WaveformPlot) As List(Of Double)
            Dim n As Integer = pl.History.Count
            If XAxes.Count > 0 Then n = Math.Min(n, CInt(Math.Max(1, XAxes(0).Range.Maximum - XAxes(0).Range.Minimum)) + 1)
            Return pl.History.GetRange(pl.History.Count - n, n)
        End Function

        Public Class ItemList(Of T)
            Inherits List(Of T)

            Private ReadOnly owner As Control

            Friend Sub New(owner As Control)
                Me.owner = owner
            End Sub

            Public Shadows Sub AddRange(items As T())
                MyBase.AddRange(items)
                owner.Invalidate()
            End Sub
        End Class

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim fh As Integer = Font.Height
            Dim plotArea As New Rectangle(fh * 3, fh \ 2, Width - fh * 3 - fh, Height - fh * 3)
            If plotArea.Width <= 0 OrElse plotArea.Height <= 0 Then Return
            Using p As New Pen(Color.FromArgb(80, ForeColor)) With {.DashStyle = DashStyle.Dot}, tb As New SolidBrush(ForeColor)
                ' Only the first X axis and the first Y axis are drawn, and every plot is mapped
                ' against them, whereas the Measurement Studio graph draws every axis in its
                ' collections and maps each plot to the axes it belongs to.
                If XAxes.Count > 0 Then DrawAxis(g, p, tb, XAxes(0), plotArea, True)
                If YAxes.Count > 0 Then DrawAxis(g, p, tb, YAxes(0), plotArea, False)
            End Using
            Using p As New Pen(ForeColor)
                g.DrawRectangle(p, plotArea)
            End Using
            If XAxes.Count > 0 AndAlso YAxes.Count > 0 Then
                Dim xr As Range = XAxes(0).Range, yr As Range = YAxes(0).Range
                Dim xs As Double = xr.Maximum - xr.Minimum, ys As Double = yr.Maximum - yr.Minimum
                If xs > 0 AndAlso ys > 0 Then
                    g.SetClip(plotArea)
                    For Each pl As WaveformPlot In Plots
                        Dim pts As List(Of Double) = VisiblePoints(pl)
                        If pts.Count < 2 Then Continue For
                        Dim line(pts.Count - 1) As PointF
                        For k As Integer = 0 To pts.Count - 1
                            Dim xv As Double = xr.Maximum - (pts.Count - 1 - k)
                            line(k) = New PointF(CSng(plotArea.X + plotArea.Width * (xv - xr.Minimum) / xs), CSng(plotArea.Bottom - plotArea.Height * (pts(k) - yr.Minimum) / ys))
                        Next
                        Using lp As New Pen(pl.LineColor, 2)
                            g.DrawLines(lp, line)
                        End Using
                    Next
                    g.ResetClip()
                End If
            End If
            Dim x As Integer = plotArea.X + 4
            For Each pl As WaveformPlot In Plots
                Using b As New SolidBrush(pl.LineColor)
                    Dim s As String = If(pl.Tag Is Nothing, "", pl.Tag.ToString())
                    g.DrawString(s, Font, b, x, plotArea.Y + 2)
                    x += CInt(g.MeasureString(s, Font).Width) + 10
                End Using
            Next
        End Sub

        Private Sub DrawAxis(g As Graphics, grid As Pen, tb As Brush, axis As Axis, area As Rectangle, horizontal As Boolean)
            Dim r As Range = axis.Range
            Dim span As Double = r.Maximum - r.Minimum
            If span <= 0 Then Return
            Dim stepV As Double = NumericControl.NiceStep(span, Math.Max(2, If(horizontal, area.Width \ 70, area.Height \ (2 * Font.Height))))
            Dim v As Double = Math.Ceiling(r.Minimum / stepV) * stepV
            While v <= r.Maximum + stepV / 1000
                Dim f As Double = (v - r.Minimum) / span
                Dim label As String = v.ToString(axis.MajorDivisions.LabelFormat.Format)
                If horizontal Then
                    Dim px As Integer = area.X + CInt(area.Width * f)
                    g.DrawLine(grid, px, area.Y, px, area.Bottom)
                    g.DrawString(label, Font, tb, px - g.MeasureString(label, Font).Width / 2, area.Bottom + 2)
                Else
                    Dim py As Integer = area.Bottom - CInt(area.Height * f)
                    g.DrawLine(grid, area.X, py, area.Right, py)
                    g.DrawString(label, Font, tb, area.X - g.MeasureString(label, Font).Width - 2, py - Font.Height \ 2)
                End If
                v += stepV
            End While
            If horizontal AndAlso axis.Caption <> "" Then
                g.DrawString(axis.Caption, Font, tb, area.X + (area.Width - g.MeasureString(axis.Caption, Font).Width) / 2, area.Bottom + Font.Height + 2)
            End If
        End Sub
    End Class

End Namespace
