Public Class Form2
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Rebuilds the chart from scratch on every click, so pressing the button again gives the same
    ''' four series instead of adding more.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Darstellung von SonneAufgang und SonneUntergang

        Chart1.Series.Clear()  ' Löschen aller Series (Anschluß an Diagramm)
        ' Added right after Clear, so this is Series(0); the Series(1) to Series(3) lookups below
        ' rely on this add order.
        Chart1.Series.Add(New DataVisualization.Charting.Series(" SonnenAufgang")) ' Hinzufügen neuer Series (Anschluß an Diagramm)

        ' DiagrammSonneAufgang erstellen aus entsprechendem Array
        For x As Single = 0 To 360 Step 1  ' GradInkremente für Charts
            ' x runs 0 to 360 inclusive, 361 points, so sonneauf must give a value for each of
            ' them; sonneunter below likewise.
            Chart1.Series(0).Points.AddXY(x, sonneauf(x))
        Next

        Chart1.Series(0).Color = Color.DarkOrange                ' Farbe von SonneAufgang im Chart
        Chart1.Series(0).BorderWidth = 6                         ' Linien-Dicke von SonneAufgang im Chart
        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Line ' Darstellungsform von SonneAufgang im Chart

        Chart1.Series.Add(New DataVisualization.Charting.Series("SonnenUntergang")) ' Hinzufügen neuer Series

        ' DiagrammSonneUntergang erstellen aus entsprechendem Array
        For x As Single = 0 To 360 Step 1  ' GradInkremente für Charts
            Chart1.Series(1).Points.AddXY(x, sonneunter(x))
        Next

        Chart1.Series(1).Color = Color.Blue                         ' Farbe von SonneUntergang im Chart
        Chart1.Series(1).BorderWidth = 6                            ' Linien-Dicke von SonneUntergang im Chart
        Chart1.Series(1).ChartType = DataVisualization.Charting.SeriesChartType.Line ' Darstellungsform von SonneUntergang im Chart

        ' Berechung und Darstellung SonnenStunden im Chart
        Chart1.Series.Add(New DataVisualization.Charting.Series("SonnenStunden")) ' Hinzufügen neuer Series
        For x As Single = 0 To 360 Step 1  ' GradInkremente für Charts
            ' Daylight is sunset minus sunrise in hours, e.g. 18.5 - 6.25 = 12.25; it is only
            ' positive while sunset is later than sunrise.
            Chart1.Series(2).Points.AddXY(x, sonneunter(x) - sonneauf(x))
        Next
        Chart1.Series(2).Color = Color.Red                         ' Farbe von SonnenStunden im Chart
        Chart1.Series(2).BorderWidth = 4                           ' Linien-Dicke von SonnenStunden im Chart
        Chart1.Series(2).ChartType = DataVisualization.Charting.SeriesChartType.Line ' Darstellungsform von SonnenStunden im Chart

        ' eine senkrechten Line mit der Anzahl vom Start Form1 und Start Form2 im Jahr
        Chart1.Series.Add(New DataVisualization.Charting.Series("Gewähltes Datum"))
        ' Two points with the same X at Y 0 and Y 24 draw a vertical line across the full Y range
        ' at the chosen day AnzTag1.
        Chart1.Series(3).Points.AddXY(AnzTag1, 0)
        Chart1.Series(3).Points.AddXY(AnzTag1, 24)
        Chart1.Series(3).Color = Color.Black                                                    ' Farbe der Line für Datum Start Form1 und Start Form2 
        Chart1.Series(3).BorderWidth = 2                                                       ' Dicke der Line 
        Chart1.Series(3).ChartType = DataVisualization.Charting.SeriesChartType.Line           ' Darstellungsform der Line 

        ' definieren die Größe des Koordinaten-Systems
        Chart1.ChartAreas(0).AxisX.Minimum = 0                   ' Minimum X-Achse
        ' Fixed to the 0 to 360 range of the loops above, so a day marker outside it does not
        ' show.
        Chart1.ChartAreas(0).AxisX.Maximum = 360                 ' Maximum X-Achse
        Chart1.ChartAreas(0).AxisY.Minimum = 0                   ' Minimum Y-Achse
        ' Fixed at 24 hours so the clock-time and daylight curves share one scale and the marker
        ' line reaches from bottom to top.
        Chart1.ChartAreas(0).AxisY.Maximum = 24                  ' Maximum Y-Achse

        ' definieren die Legende
        Chart1.Legends(0).Position = New DataVisualization.Charting.ElementPosition(60, 0, 40, 15) ' definieren die Position der Legende im Chart
        Chart1.Legends(0).BackColor = Color.White                                                 ' Hintergrundfarbe der Legende im Chart
        Chart1.Legends(0).BorderWidth = 1                                                         ' Breite der Linien der Legende im Chart

        ' Eine Rahmen um Haupt-Diagramm zeichnen
        Chart1.BorderColor = Color.Black                                                      ' Farbe des Rahmens 
        Chart1.BorderDashStyle = DataVisualization.Charting.ChartDashStyle.Solid              ' Linienart des Rahmens

        ' definieren des X-Titels und Position
        Chart1.ChartAreas(0).AxisX.Title = "Anzahl Tage vom 1.1."                             ' Beschriftung X-Achse
        Chart1.ChartAreas(0).AxisX.TitleAlignment = StringAlignment.Near                      ' Ausrichtung des X-Titels
        Chart1.ChartAreas(0).AxisX.LabelStyle.Font = New Font("Arial", 18)                    ' Zeichen- und Zeichengröße der X-Beschriftung

        ' definieren des Y-Titels und Position
        Chart1.ChartAreas(0).AxisY.Title = "Uhrzeit SonnenAuf- bzw" & vbCrLf & "Untergang" & vbCrLf & "SonnenStunden" & vbCrLf & " Breitengrad= " & beta & " °" ' Beschriftung Y-Achse
        Chart1.ChartAreas(0).AxisY.TitleAlignment = StringAlignment.Far          ' Ausrichtung des Y-Titels
        Chart1.ChartAreas(0).AxisY.LabelStyle.Font = New Font("Arial", 18)           ' Zeichen- und Zeichengröße der Y-Beschriftung

        ' Hintergrundfarben 
        Chart1.BackColor = Color.White                     ' Hintergrund des Charts 
        Chart1.ChartAreas(0).BackColor = Color.White       ' Hintergrund des Koordinaten-Systems

        ' Darstellung der Raster
        Chart1.ChartAreas(0).AxisX.LabelStyle.Angle = 30            ' Winkel 30° der Beschriftung an der X-Achse
        ' Labels and grid lines every 60 days give seven lines: 0, 60, ... 360.
        Chart1.ChartAreas(0).AxisX.LabelStyle.Interval = 60         ' Intervall der Beschriftung an der X-Achse
        Chart1.ChartAreas(0).AxisX.MajorGrid.Interval = 60          ' Intervall der großen Skala
        Chart1.ChartAreas(0).AxisX.MajorGrid.LineColor = Color.Red  ' Farbe der senkrechten Linien der Raster

        Chart1.ChartAreas(0).AxisY.LabelStyle.Angle = 30            ' Winkel 30° der Beschriftung an der Y-Achse
        ' Every 3 hours gives nine labels, 0, 3, ... 24, because 24 divides evenly by 3.
        Chart1.ChartAreas(0).AxisY.LabelStyle.Interval = 3          ' Intervall der Beschriftung der Y-Raster        (hier alle 3 Stunden) 
        Chart1.ChartAreas(0).AxisY.MajorGrid.Interval = 3           ' Intervall der großen Skala der Y-Raster
        Chart1.ChartAreas(0).AxisY.MajorGrid.LineColor = Color.Red  ' Farbe der horizontale Linien der Raster

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Show the menu before closing, so a window stays open when this one goes away.
        Form1.Show()
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        Form3.Show()

    End Sub
End Class
