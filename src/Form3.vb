Imports System.Windows.Forms.DataVisualization.Charting

Public Class Form3
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Samples the sun's declination every 10 days and plots it as three coloured segments plus a
    ''' marker at the peak.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim tag As Integer

        Dim i As Integer = 0
        tag = 0
        ' tag runs 0, 10, ... 360 inclusive, so i ends at 36 and y must hold at least 37 values.
        Do Until tag > 360
            ' The day count is used as degrees: zero at tag 80 and 260, +23 at tag 170 (sin 90°),
            ' -23 at tag 350 (sin 270°).
            y(i) = 23 * Math.Sin((tag - 80) * Math.PI / 180)
            i += 1
            tag += 10
        Loop
        Chart1.Series.Clear()
        Chart1.Series.Add(New DataVisualization.Charting.Series(" Ekliptik1 "))

        ' Index 0 to 17 covers days 0 to 170, the rise up to the maximum.
        For tag = 0 To 17


            Chart1.Series(0).Points.AddXY(tag * 10, y(tag))

        Next


        Chart1.Series(0).Color = Color.Black                                                ' Farbe der Kurve des Ekliptik1 
        Chart1.Series(0).BorderWidth = 3                                                 ' Dicke der Kurve des Ekliptik1
        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Line    ' Darstellungsform der Kurve des Ekliptik1

        Chart1.Series.Add(New DataVisualization.Charting.Series(" Ekliptik2 "))

        ' Starts at 17 again so this falling segment shares the point at day 170 and the curves
        ' join without a gap; it ends at the minimum, day 350.
        For tag = 17 To 35


            Chart1.Series(1).Points.AddXY(tag * 10, y(tag))

        Next
        Chart1.Series(1).Color = Color.Green                                                ' Farbe der Kurve des Ekliptik2 
        Chart1.Series(1).BorderWidth = 3                                                 ' Dicke der Kurve des Ekliptik2
        Chart1.Series(1).ChartType = DataVisualization.Charting.SeriesChartType.Line    ' Darstellungsform der Kurve des Ekliptik2

        Chart1.Series.Add(New DataVisualization.Charting.Series(" Ekliptik3 "))

        ' Shares index 35 with the previous segment and ends at index 36, the last value filled
        ' above.
        For tag = 35 To 36
            Chart1.Series(2).Points.AddXY(tag * 10, y(tag))

        Next
        Chart1.Series(2).Color = Color.IndianRed                                               ' Farbe der Kurve des Ekliptik 3
        Chart1.Series(2).BorderWidth = 3                                                 ' Dicke der Kurve des Ekliptik3
        Chart1.Series(2).ChartType = DataVisualization.Charting.SeriesChartType.Line    ' Darstellungsform der Kurve des Ekliptik3

        Chart1.Series.Add(New DataVisualization.Charting.Series(""))
        ' Vertical line at day 170 from -23 to +23, where the curve peaks.
        Chart1.Series(3).Points.AddXY(170, -23)
        Chart1.Series(3).Points.AddXY(170, 23)
        Chart1.Series(3).Color = Color.Black                                                 ' Farbe der senkrechten Linie
        Chart1.Series(3).BorderWidth = 1                                                 ' Dicke der senkrechten Linie
        Chart1.Series(3).ChartType = DataVisualization.Charting.SeriesChartType.Line    ' Darstellungsform der senkrechten Linie

        ' definieren die Größe des Koordinaten-Systems
        Chart1.ChartAreas(0).AxisX.Minimum = 0                   ' Minimum X-Achse
        Chart1.ChartAreas(0).AxisX.Maximum = 360                 ' Maximum X-Achse
        ' Two degrees of margin beyond the ±23 extremes, in a range that 5-degree steps divide
        ' evenly.
        Chart1.ChartAreas(0).AxisY.Minimum = -25                  ' Minimum Y-Achse
        Chart1.ChartAreas(0).AxisY.Maximum = 25                   ' Maximum Y-Achse

        ' definieren die Legende
        Chart1.Legends(0).Position = New DataVisualization.Charting.ElementPosition(60, 0, 30, 10) ' definieren die Position der Legende im Chart
        Chart1.Legends(0).BackColor = Color.White                                                 ' Hintergrundfarbe der Legende im Chart
        Chart1.Legends(0).BorderWidth = 1                                                         ' Breite der Linien der Legende im Chart

        ' Einen Rahmen um das Hauptdiagramm zeichnen
        Chart1.BorderColor = Color.Black                                                      ' Farbe des Rahmens 
        Chart1.BorderDashStyle = ChartDashStyle.Solid                                         ' Linienart des Rahmens

        ' definieren des X-Titels und Position
        Chart1.ChartAreas(0).AxisX.Title = "Anzahl Tage im Jahr vom 1.1."                     ' Beschriftung X-Achse
        Chart1.ChartAreas(0).AxisX.TitleAlignment = StringAlignment.Near                      ' Ausrichtung des X-Titels
        Chart1.ChartAreas(0).AxisX.LabelStyle.Font = New Font("Arial", 12)                    ' Zeichen- und Zeichengröße der X-Beschriftung

        ' definieren des Y-Titels und Position
        Chart1.ChartAreas(0).AxisY.Title = "Stand der Sonne über Breitengrad" & vbCrLf & "-23° = südl. WK" & vbCrLf & "+23° = nördl. WK"    ' Beschriftung Y-Achse
        Chart1.ChartAreas(0).AxisY.TitleAlignment = StringAlignment.Far          ' Ausrichtung des Y-Titels
        Chart1.ChartAreas(0).AxisY.LabelStyle.Font = New Font("Arial", 12)           ' Zeichen- und Zeichengröße der Y-Beschriftung


        ' Hintergrundfarben 
        Chart1.BackColor = Color.White                     ' Hintergrund des Charts 
        Chart1.ChartAreas(0).BackColor = Color.White       ' Hintergrund des Koordinaten-Systems

        ' Darstellung der Raster
        Chart1.ChartAreas(0).AxisX.LabelStyle.Angle = 30            ' Winkel 30° der Beschriftung an der X-Achse
        Chart1.ChartAreas(0).AxisX.LabelStyle.Interval = 60         ' Intervall der Beschriftung an der X-Achse
        Chart1.ChartAreas(0).AxisX.MajorGrid.Interval = 60          ' Intervall der großen Skala
        Chart1.ChartAreas(0).AxisX.MajorGrid.LineColor = Color.Red  ' Farbe der senkrechten Linien der Raster

        Chart1.ChartAreas(0).AxisY.LabelStyle.Angle = 30            ' Winkel 30° der Beschriftung an der Y-Achse
        Chart1.ChartAreas(0).AxisY.LabelStyle.Interval = 5          ' Intervall der Beschriftung an der Y-Achse
        Chart1.ChartAreas(0).AxisY.MajorGrid.Interval = 5           ' Intervall der großen Skala
        Chart1.ChartAreas(0).AxisY.MajorGrid.LineColor = Color.DarkGreen ' Farbe der horizontale Linien der Raster
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Same order as on the other chart screen: the menu is shown before this form closes.
        Form1.Show()
        Me.Close()

    End Sub
End Class
