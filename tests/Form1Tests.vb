Imports Xunit

Public Class Form1Tests
    <Fact>
    Public Sub BerechnenZeigtSonnenaufUndUntergangAlsUhrzeit()
        AufUiThread(
            Sub()
                Dim menue = Global.SonneAufUnter2.My.MyProject.Forms.Form1
                menue.Show()
                ' Load chooses the first place and today, computed once
                Assert.Equal(0, menue.ComboBox1.SelectedIndex)
                ' Load has already run Button1_Click, so the shared date and latitude hold today
                ' and the first place.
                Assert.Equal(Date.Today, Datum)
                Assert.Equal(FlensburgN, beta)

                ' Berlin, 22.03.2026: day 80, declination 0, 12 hours; clock time 6 + 1 - 13.5 / 15
                menue.ComboBox1.SelectedIndex = 2
                menue.DateTimePicker1.Value = New Date(2026, 3, 22)
                menue.Button1.PerformClick()
                Assert.Equal(80, AnzTag1)
                Assert.Equal(12, sonneunter(80) - sonneauf(80), 3)
                ' 6.1 · 60 = 366 minutes gives 06:06, and sunset at 18.1 gives 18:06.
                Assert.Equal(6.1, sonneauf1, 3)
                Assert.Equal("Sonnenaufgang:   06:06 Uhr", menue.Label3.Text)
                Assert.Equal("Sonnenuntergang: 18:06 Uhr", menue.Label4.Text)

                ' Madrid (40.42°) on 20.06.2026: about 14.8 hours of daylight
                menue.ComboBox1.SelectedIndex = 7
                menue.DateTimePicker1.Value = New Date(2026, 6, 20)
                menue.Button1.PerformClick()
                ' The arrays hold sun time, so this day length does not depend on Madrid's zone or
                ' longitude.
                Assert.Equal(14.83, sonneunter(170) - sonneauf(170), 2)
                Assert.Equal("Sonnenaufgang:   05:48 Uhr", menue.Label3.Text)
                Assert.Equal("Sonnenuntergang: 20:37 Uhr", menue.Label4.Text)

                ' Polarkreis (67°, zone 0, longitude 0) on 20.06.2026, day 170: the sun never sets
                menue.ComboBox1.SelectedIndex = 11
                menue.DateTimePicker1.Value = New Date(2026, 6, 20)
                menue.Button1.PerformClick()
                Assert.Equal(170, AnzTag1)
                ' At 67°, tan 67° · tan 23° comes to about 1, so delta1 is 180 and the day spans
                ' 12 ∓ 12 hours; with zone 0 and longitude 0, clock time equals sun time.
                Assert.Equal(24, sonneunter(170) - sonneauf(170), 3)
                Assert.Equal("Sonnenaufgang:   00:00 Uhr", menue.Label3.Text)
                ' Uhrzeit does not wrap, so sunset shows as 24:00.
                Assert.Equal("Sonnenuntergang: 24:00 Uhr", menue.Label4.Text)
                menue.Close()
            End Sub)
    End Sub
End Class
