' Animates sunrise, sunset and daylight hours over a 361-day year for a latitude that goes up by
' one degree on each timer tick. Button1 resets the latitude and starts the timer. Each Tick
' recomputes every day into the shared Module1 arrays sonneauf and sonneunter, then rebuilds
' Chart2 from them. Button2 and Button3 pause and resume without resetting. TrackBar1 sets the
' tick rate, which is read again on each tick.
Imports System
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Public Class Form6
    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Full restart: unlike Button3, this also clears the series of Chart1 on the default Form2
    ''' instance and sets latitude and declination back to zero, so the next tick draws latitude 1.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        timAnzeige.Enabled = True
        Form2.Chart1.Series.Clear()
        beta6 = 0
        alpha6 = 0
    End Sub
    Private Sub timAnzeige_Tick(sender As Object, e As EventArgs) Handles timAnzeige.Tick
        Dim index As Integer = 0
        Dim anztag As Integer
        Dim Geschindigkeit As Integer
        Geschindigkeit = TrackBar1.Value
        ' The TrackBar1 value is ticks per second, and the Double quotient is rounded to whole
        ' milliseconds, e.g. 3 gives 333. The new interval only applies from the next tick.
        timAnzeige.Interval = (1000 / Geschindigkeit)
        Chart2.Series.Clear()
        ' Latitude cycles from 1 to 180: at 180 it drops to 0, and the increment below makes it 1.
        If beta6 = 180 Then beta6 = 0
        beta6 = beta6 + 1
        Label2.Text = beta6
        For anztag = 0 To 360 'Anzahl der Tage pro Jahr
            anztag2 = anztag
            ' Declination approximation in degrees, counting one degree per day: zero at days 80
            ' and 260, reaching 23 on day 170 and -23 on day 350.
            alpha6 = 23 * Sin((anztag2 - 80) * PI / 180)
            a1 = R * Sin(beta6 * PI / 180)
            b1 = R * Cos(beta6 * PI / 180)
            d1 = b1 * tan(alpha6 * PI / 180)
            f1 = d1 * tan(beta6 * PI / 180)
            ' R and b1 cancel, leaving tan(declination)*tan(latitude). For example, latitude 50 on
            ' day 170 gives about 0.42*1.19 = 0.51.
            delta0 = (f1 / b1)
            ' Half the daylight arc in degrees, equal to acos(-delta0), so 0.51 gives 90+30.4 =
            ' 120.4. When delta0 lies outside -1..1, as on days with no sunrise or sunset,
            ' Math.Asin returns NaN.
            delta1 = 90 + (Math.Asin(delta0) / PI) * 180
            ' Every 15 degrees of arc is one hour either side of noon, so 120.4 gives sunrise near
            ' 3.97 and sunset near 20.03, about 16 hours of daylight. index equals anztag, so
            ' slots 0 to 360 of the 401-element arrays are filled.
            sonneauf(index) = 12 - delta1 / 360 * 24
            sonneunter(index) = 12 + delta1 / 360 * 24
            index += 1
        Next
        Chart2.Series.Clear()
        ' Series are addressed by position, so this add order makes series 0 sunrise, series 1
        ' sunset and series 2 their difference.
        Chart2.Series.Add(New Series(" SonnenAufganga"))
        For anztag = 0 To 360
            Chart2.Series(0).Points.AddXY(anztag, sonneauf(anztag))
        Next
        Chart2.Series(0).Color = Color.DarkOrange
        Chart2.Series(0).BorderWidth = 6
        Chart2.Series(0).ChartType = SeriesChartType.Line
        Chart2.Series.Add(New Series("SonnenUnterganga"))
        For anztag = 0 To 360
            Chart2.Series(1).Points.AddXY(anztag, sonneunter(anztag))
        Next
        Chart2.Series(1).Color = Color.Blue
        Chart2.Series(1).BorderWidth = 6
        Chart2.Series(1).ChartType = SeriesChartType.Line
        Chart2.Series.Add(New Series("SonnenStundena"))
        For anztag = 0 To 360
            Chart2.Series(2).Points.AddXY(anztag, sonneunter(anztag) - sonneauf(anztag))
        Next
        Chart2.Series(2).Color = Color.Red
        Chart2.Series(2).BorderWidth = 2
        Chart2.Series(2).ChartType = SeriesChartType.Line
        ' Achsen- und Druckbereiche festlegen und Titel formatieren
        Chart2.ChartAreas(0).AxisX.Minimum = 0
        Chart2.ChartAreas(0).AxisX.Maximum = 360
        Chart2.ChartAreas(0).AxisY.Minimum = 0
        Chart2.ChartAreas(0).AxisY.Maximum = 24
        ' Legende in der rechten oberen Ecke unterbringen
        Chart2.Legends(0).Position = New ElementPosition(60, 0, 40, 15)
        Chart2.Legends(0).BackColor = Color.White
        Chart2.Legends(0).BorderWidth = 1

        ' Rahmenfarbe des gesamten Diagramms einstellen
        Chart2.BorderColor = Color.Black

        'Beschriftung der Achsen

        ' Achsentitel festlegen
        Chart2.ChartAreas(0).AxisX.Title = "Anzahl Tage vom 1.1."
        Chart2.ChartAreas(0).AxisX.TitleAlignment = StringAlignment.Near

        ' X-Achsen-Beschriftungsschriftart und -größe formatieren
        Chart2.ChartAreas(0).AxisX.LabelStyle.Font = New Font("Arial", 12)


        ' The title is rebuilt on every tick so that it shows the latitude just drawn.
        Chart2.ChartAreas(0).AxisY.Title = "Uhrzeit SonnenAuf- bzw" & vbNewLine & "Untergang" & vbNewLine & "SonnenStunden" & vbNewLine & " Breitengrad= " & beta6 & " °"
        Chart2.ChartAreas(0).AxisY.TitleAlignment = StringAlignment.Far
        Chart2.ChartAreas(0).AxisY.LabelStyle.Font = New Font("Arial", 12)


        ' Farben festlegen
        Chart2.BackColor = Color.White
        Chart2.ChartAreas(0).BackColor = Color.White

        ' Die Einstellung der Werte auf Winkel von 30 °
        Chart2.ChartAreas(0).AxisX.LabelStyle.Angle = 30

        ' Die X-Achse alle 60 Tage beschriften.
        Chart2.ChartAreas(0).AxisX.LabelStyle.Interval = 60
        Chart2.ChartAreas(0).AxisX.MajorGrid.Interval = 60
        Chart2.ChartAreas(0).AxisX.MajorGrid.LineColor = Color.Red

        Chart2.ChartAreas(0).AxisY.LabelStyle.Angle = 30

        ' Beschriftung alle drei Stunden ausgeben.
        Chart2.ChartAreas(0).AxisY.LabelStyle.Interval = 3
        Chart2.ChartAreas(0).AxisY.MajorGrid.Interval = 3
        Chart2.ChartAreas(0).AxisY.MajorGrid.LineColor = Color.Red
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        timAnzeige.Enabled = False
    End Sub

    ''' <summary>
    ''' Resumes at the current latitude instead of resetting it as Button1 does.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        timAnzeige.Enabled = True
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Empty, because the speed is read from TrackBar1 on each tick instead.
    ''' </summary>
    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll

    End Sub
End Class
