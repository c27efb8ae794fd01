Imports Xunit

''' <summary>
''' Both tests reach the chart screens through the menu's buttons, as a user would, and then check
''' the points that the shared Module1 state produced.
''' </summary>
Public Class ChartTests
    <Fact>
    Public Sub Form3ZeigtDieDeklinationUebersJahr()
        AufUiThread(
            Sub()
                Dim menue = Global.SonneAufUnter2.My.MyProject.Forms.Form1
                menue.Show()
                menue.Button3.PerformClick()
                Dim form3 = Global.SonneAufUnter2.My.MyProject.Forms.Form3
                Assert.True(form3.Visible)
                ' Button1 draws the chart: 18 points for days 0 to 170, 19 for days 170 to 350,
                ' two for days 350 to 360, and a two-point vertical line at day 170.
                form3.Button1.PerformClick()

                Dim series = form3.Chart1.Series
                Assert.Equal(4, series.Count)
                Assert.Equal({0.0, 170.0}, {series(0).Points(0).XValue, series(0).Points(17).XValue})
                Assert.Equal({170.0, 350.0}, {series(1).Points(0).XValue, series(1).Points(18).XValue})
                Assert.Equal({350.0, 360.0}, {series(2).Points(0).XValue, series(2).Points(1).XValue})
                ' The values match Form1's declination formula: 23 · sin((170 - 80)°) = 23 and 23
                ' · sin((350 - 80)°) = -23, checked to three decimals.
                Assert.Equal(23, series(0).Points(17).YValues(0), 3)
                Assert.Equal(-23, series(1).Points(18).YValues(0), 3)
                Assert.Equal({-23.0, 23.0}, {series(3).Points(0).YValues(0), series(3).Points(1).YValues(0)})
                Assert.Equal(170.0, series(3).Points(1).XValue)

                ' zurück zum Hauptmenü
                menue.Hide()
                ' The menu is hidden first, so the Visible check shows that Button2 brings it
                ' back; Button2 also disposes the chart screen.
                form3.Button2.PerformClick()
                Assert.True(form3.IsDisposed)
                Assert.True(menue.Visible)
                menue.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub Form2ZeigtDenJahresverlaufDesGewaehltenOrtes()
        AufUiThread(
            Sub()
                Dim menue = Global.SonneAufUnter2.My.MyProject.Forms.Form1
                menue.Show()
                menue.ComboBox1.SelectedIndex = 2          ' Berlin
                menue.DateTimePicker1.Value = New Date(2026, 3, 22)
                ' Computing Berlin on 22.03.2026 sets AnzTag1 to 80 before Form2 reads the shared
                ' values.
                menue.Button1.PerformClick()
                menue.Button2.PerformClick()
                Dim form2 = Global.SonneAufUnter2.My.MyProject.Forms.Form2
                Assert.True(form2.Visible)
                form2.Button1.PerformClick()

                Dim series = form2.Chart1.Series
                ' There are 361 points per yearly series, one for each day from 0 to 360, plus a
                ' two-point marker at the chosen day.
                Assert.Equal({361, 361, 361, 2}, {series(0).Points.Count, series(1).Points.Count, series(2).Points.Count, series(3).Points.Count})
                ' At day 80 the declination is 0, so sunrise and sunset fall at 6 and 18 sun time,
                ' 12 hours apart.
                Assert.Equal(12, series(2).Points(80).YValues(0), 3)
                Assert.Equal({80.0, 80.0}, {series(3).Points(0).XValue, series(3).Points(1).XValue})
                ' Replace turns a decimal comma into a point, so the check holds under German and
                ' English number formats alike.
                Assert.Contains("Breitengrad= 52.5 °", form2.Chart1.ChartAreas(0).AxisY.Title.Replace(",", "."))
                form2.Button1.PerformClick()
                ' A second click still leaves four series, so drawing replaces the old series
                ' instead of adding to them.
                Assert.Equal(4, series.Count)

                ' zurück zum Hauptmenü
                menue.Hide()
                ' As in the other test, hiding the menu first gives the Visible check its meaning.
                form2.Button2.PerformClick()
                Assert.True(form2.IsDisposed)
                Assert.True(menue.Visible)
                menue.Close()
            End Sub)
    End Sub
End Class
