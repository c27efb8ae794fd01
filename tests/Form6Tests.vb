Imports Xunit

Public Class Form6Tests
    ''' <summary>
    ''' Opens Form6 through the menu's Button4 and returns the default instance that the click
    ''' showed.
    ''' </summary>
    Private Shared Function OeffneForm6() As Global.SonneAufUnter2.Form6
        Global.SonneAufUnter2.My.MyProject.Forms.Form1.Show()
        Global.SonneAufUnter2.My.MyProject.Forms.Form1.Button4.PerformClick()
        Return Global.SonneAufUnter2.My.MyProject.Forms.Form6
    End Function

    <Fact>
    Public Sub StartStopWeiterUndZurueck()
        AufUiThread(
            Sub()
                Dim form6 = OeffneForm6()
                form6.Button1.PerformClick()                ' Start
                Assert.True(form6.timAnzeige.Enabled)
                ' WarteBis pumps messages so the timer ticks run; the first tick shows latitude 1.
                WarteBis(Function() form6.Label2.Text = "1")
                Assert.Equal("1", form6.Label2.Text)
                Assert.Equal(3, form6.Chart2.Series.Count)
                ' Each of the three series holds 361 points, one per day.
                Assert.All(form6.Chart2.Series, Sub(s) Assert.Equal(361, s.Points.Count))
                Assert.EndsWith("Breitengrad= 1 °", form6.Chart2.ChartAreas(0).AxisY.Title)
                Assert.Equal(200, form6.timAnzeige.Interval)  ' TrackBar1 at 5

                form6.Button2.PerformClick()                ' Stop
                Dim breite = form6.Label2.Text
                ' Waiting on a condition that is never true just lets 0.6 s of messages pass, and
                ' Label2 must not change while the timer is stopped.
                WarteBis(Function() False, 0.6)        ' three intervals
                Assert.Equal(breite, form6.Label2.Text)
                form6.Button3.PerformClick()                ' Weiter, without reset
                WarteBis(Function() form6.Label2.Text <> breite)
                ' Weiter continues from the shown latitude, so the next tick shows one more.
                Assert.Equal(CStr(CInt(breite) + 1), form6.Label2.Text)

                form6.Button4.PerformClick()                ' zurück zum HauptMenue
                Assert.True(form6.IsDisposed)
                Assert.True(Global.SonneAufUnter2.My.MyProject.Forms.Form1.Visible)
                Global.SonneAufUnter2.My.MyProject.Forms.Form1.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub NachBreitengrad180KommtEinsUndJenseitsDesPolarkreisesFehltDieZeit()
        AufUiThread(
            Sub()
                Dim form6 = OeffneForm6()
                ' beta6 is the shared latitude that Form6 steps through; from 180 the next step
                ' shows 1 rather than 181.
                beta6 = 180
                form6.Button3.PerformClick()                ' Weiter
                WarteBis(Function() form6.Label2.Text = "1")
                Assert.Equal("1", form6.Label2.Text)

                form6.Button2.PerformClick()
                ' From 79 the next step shows 80, and Stop right after it holds that latitude for
                ' the checks.
                beta6 = 79
                form6.Button3.PerformClick()
                WarteBis(Function() form6.Label2.Text = "80")
                form6.Button2.PerformClick()
                ' At 80°, tan 80° · tan 23° is about 2.4, outside Math.Asin's range, so day 170
                ' gives NaN. Form6 writes this into the same shared sonneauf array that Form1
                ' fills, and the chart point stays NaN.
                Assert.True(Single.IsNaN(sonneauf(170)))    ' day 170 at latitude 80: midnight sun
                Assert.True(Double.IsNaN(form6.Chart2.Series(2).Points(170).YValues(0)))
                Global.SonneAufUnter2.My.MyProject.Forms.Form1.Close()
            End Sub)
    End Sub
End Class
