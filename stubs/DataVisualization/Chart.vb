' Plain stand-in for the framework's charting control, for running off Windows, where Mono's own
' System.Windows.Forms.DataVisualization is unimplemented. It holds only the members that the
' program's forms call, keeps the points they add and paints them plainly as lines.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Solid
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As SeriesCollection
        Public Property BorderColor As Color
        Public Property BorderDashStyle As ChartDashStyle

        Public Sub New()
            Series = New SeriesCollection(Me)
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.Clear(BackColor)
            ' Only the first chart area and the first legend are painted here, where the real
            ' control draws every one.
            If ChartAreas.Count > 0 Then PaintArea(g, ChartAreas(0))
            ' A legend whose Position was never set is not drawn here; the real control places
            ' such a legend automatically.
            If Legends.Count > 0 AndAlso Legends(0).Position IsNot Nothing Then PaintLegend(g, Legends(0))
            If BorderDashStyle <> ChartDashStyle.NotSet Then
                Using pen As New Pen(BorderColor)
                    g.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub

        Private Sub PaintArea(g As Graphics, area As ChartArea)
            Dim x = area.AxisX, y = area.AxisY
            Dim titleY = g.MeasureString(y.Title, Font)
            Dim labelY = g.MeasureString(y.Maximum.ToString() & "-", y.LabelStyle.Font)
            Dim labelX = g.MeasureString(x.Maximum.ToString(), x.LabelStyle.Font)
            Dim left = titleY.Width + labelY.Width + 10
            Dim bottom = Height - labelX.Height - Font.Height - 10
            Dim plot As New RectangleF(left, labelY.Height, Width - left - labelX.Width, bottom - labelY.Height)
            If plot.Width <= 0 OrElse plot.Height <= 0 OrElse x.Maximum <= x.Minimum OrElse y.Maximum <= y.Minimum Then Return
            Dim px = Function(v As Double) CSng(plot.Left + (v - x.Minimum) / (x.Maximum - x.Minimum) * plot.Width)
            Dim py = Function(v As Double) CSng(plot.Bottom - (v - y.Minimum) / (y.Maximum - y.Minimum) * plot.Height)

            Using back As New SolidBrush(area.BackColor)
                g.FillRectangle(back, plot)
            End Using
            ' grid and labels, both axes
            For Each axis In {x, y}
                Using pen As New Pen(axis.MajorGrid.LineColor), text As New SolidBrush(ForeColor)
                    Dim v = axis.Minimum
                    Do While axis.MajorGrid.Interval > 0 AndAlso v <= axis.Maximum
                        If axis Is x Then g.DrawLine(pen, px(v), plot.Top, px(v), plot.Bottom) Else g.DrawLine(pen, plot.Left, py(v), plot.Right, py(v))
                        v += axis.MajorGrid.Interval
                    Loop
                    v = axis.Minimum
                    Do While axis.LabelStyle.Interval > 0 AndAlso v <= axis.Maximum
                        Dim size = g.MeasureString(v.ToString(), axis.LabelStyle.Font)
                        If axis Is x Then
                            g.DrawString(v.ToString(), axis.LabelStyle.Font, text, px(v) - size.Width / 2, plot.Bottom + 2)
                        Else
                            g.DrawString(v.ToString(), axis.LabelStyle.Font, text, plot.Left - size.Width - 2, py(v) - size.Height / 2)
                        End If
                        v += axis.LabelStyle.Interval
                    Loop
                End Using
            Next
            g.DrawRectangle(Pens.Black, plot.X, plot.Y, plot.Width, plot.Height)
            Using text As New SolidBrush(ForeColor)
                g.DrawString(x.Title, Font, text, New RectangleF(plot.Left, Height - Font.Height - 6, plot.Width, Font.Height + 4),
                             New StringFormat With {.Alignment = x.TitleAlignment})
                ' the Y title stands left of the labels: Far at the top, Near at the bottom
                Dim line = If(y.TitleAlignment = StringAlignment.Far, StringAlignment.Near, If(y.TitleAlignment = StringAlignment.Near, StringAlignment.Far, StringAlignment.Center))
                g.DrawString(y.Title, Font, text, New RectangleF(2, plot.Top, titleY.Width + 2, plot.Height),
                             New StringFormat With {.LineAlignment = line})
            End Using

            ' each series as a line; a point whose value is NaN is left out
            g.SetClip(plot)
            For Each s In Series
                Using pen As New Pen(s.Color, s.BorderWidth)
                    For i = 1 To s.Points.Count - 1
                        Dim a = s.Points(i - 1), b = s.Points(i)
                        If Double.IsNaN(a.YValues(0)) OrElse Double.IsNaN(b.YValues(0)) Then Continue For
                        g.DrawLine(pen, px(a.XValue), py(a.YValues(0)), px(b.XValue), py(b.YValues(0)))
                    Next
                End Using
            Next
            g.ResetClip()
        End Sub

        Private Sub PaintLegend(g As Graphics, legend As Legend)
            Dim p = legend.Position
            Dim box As New RectangleF(p.X * Width / 100, p.Y * Height / 100, p.Width * Width / 100, p.Height * Height / 100)
            Using back As New SolidBrush(legend.BackColor), border As New Pen(Color.Black, legend.BorderWidth)
                g.FillRectangle(back, box)
                If legend.BorderWidth > 0 Then g.DrawRectangle(border, box.X, box.Y, box.Width, box.Height)
            End Using
            Dim top = box.Top + 2
            For Each s In Series
                Using pen As New Pen(s.Color, 3), text As New SolidBrush(s.Color)
                    g.DrawLine(pen, box.Left + 4, top + Font.Height \ 2, box.Left + 24, top + Font.Height \ 2)
                    g.DrawString(s.Name, Font, text, box.Left + 28, top)
                End Using
                top += Font.Height
            Next
        End Sub
    End Class

    ''' <summary>Repaints its chart when series are added or cleared.</summary>
    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly owner As Chart

        Friend Sub New(owner As Chart)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            owner.Invalidate()
        End Sub
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public Property BackColor As Color = Color.White
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Axis
        ''' <summary>
        ''' The limits have fixed defaults of 0 and 100 here, while in the real control they default
        ''' to NaN and are worked out from the data.
        ''' </summary>
        Public Property Minimum As Double = 0
        Public Property Maximum As Double = 100
        Public Property Title As String = ""
        Public Property TitleAlignment As StringAlignment = StringAlignment.Center
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
    End Class

    Public Class LabelStyle
        Public Property Font As Font = Control.DefaultFont
        ''' <summary>
        ''' Angle is kept but never used: labels are always drawn level here, while the real control
        ''' rotates them.
        ''' </summary>
        Public Property Angle As Integer
        Public Property Interval As Double
    End Class

    Public Class Grid
        ''' <summary>
        ''' An interval of 0 draws no grid lines here (and, on LabelStyle, no labels), while the
        ''' real control then picks an interval itself.
        ''' </summary>
        Public Property Interval As Double
        Public Property LineColor As Color = Color.Black
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Position As ElementPosition
        Public Property BackColor As Color = Color.White
        Public Property BorderWidth As Integer
    End Class

    Public Class ElementPosition
        Public ReadOnly Property X As Single
        Public ReadOnly Property Y As Single
        Public ReadOnly Property Width As Single
        Public ReadOnly Property Height As Single

        Public Sub New(x As Single, y As Single, width As Single, height As Single)
            Me.X = x
            Me.Y = y
            Me.Width = width
            Me.Height = height
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        ''' <summary>
        ''' ChartType is never read when painting, so every series is drawn as a line; the real
        ''' control draws by type and defaults to Column.
        ''' </summary>
        Public Property ChartType As SeriesChartType
        Public Property Color As Color = Color.Black
        Public Property BorderWidth As Integer = 1
        Public ReadOnly Property Points As New DataPointCollection

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        ''' <summary>
        ''' The real AddXY returns the index of the new point; this one returns nothing.
        ''' </summary>
        Public Sub AddXY(xValue As Double, yValue As Double)
            Add(New DataPoint With {.XValue = xValue, .YValues = {yValue}})
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class
End Namespace
