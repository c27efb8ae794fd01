''' <summary>
''' Hauptmenü: computes sunrise and sunset for the chosen place and date into Module1 and opens the
''' chart screens.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBox1.SelectedIndex = 0
        DateTimePicker1.Value = Date.Today
        ' Load picks the first place and today, then calls Button1_Click directly, so the labels
        ' and the shared yearly arrays are filled before any chart screen is opened.
        Button1_Click(Button1, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The results go into Module1's shared fields (place, date, day number, the yearly arrays and
    ''' the chosen day's times), which the chart screens read. An index outside 0 to 17 keeps the
    ''' previous place.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Breite, Länge und Zeitzone des gewählten Ortes (Reihenfolge wie in ComboBox1)
        Select Case ComboBox1.SelectedIndex
            Case 0 : beta = FlensburgN : Längengrad = FlensburgW : Zeitzone = FlensburgZ
            Case 1 : beta = HamburgN : Längengrad = HamburgW : Zeitzone = HamburgZ
            Case 2 : beta = BerlinN : Längengrad = BerlinW : Zeitzone = BerlinZ
            Case 3 : beta = FrankfurtN : Längengrad = FrankfurtW : Zeitzone = FrankfurtZ
            Case 4 : beta = StuttgartN : Längengrad = StuttgartW : Zeitzone = StuttgartZ
            Case 5 : beta = KonstanzN : Längengrad = KonstanzW : Zeitzone = KonstanzZ
            Case 6 : beta = ParisN : Längengrad = ParisW : Zeitzone = ParisZ
            Case 7 : beta = MadridN : Längengrad = MadridW : Zeitzone = MadridZ
            Case 8 : beta = LissabonN : Längengrad = LissabonW : Zeitzone = LissabonZ
            Case 9 : beta = RomN : Längengrad = RomW : Zeitzone = RomZ
            Case 10 : beta = AthenN : Längengrad = AthenW : Zeitzone = AthenZ
            Case 11 : beta = PolarkreisN : Längengrad = polarkreisW : Zeitzone = PolarkreisZ
            Case 12 : beta = KairoN : Längengrad = KairoW : Zeitzone = KairoZ
            Case 13 : beta = TelAvivN : Längengrad = TelAvivW : Zeitzone = TelAvivZ
            Case 14 : beta = TangerN : Längengrad = TangerW : Zeitzone = TangerZ
            Case 15 : beta = TimbuktuN : Längengrad = TimbuktuW : Zeitzone = TimbuktuZ
            Case 16 : beta = LibrevilleN : Längengrad = LibrevilleW : Zeitzone = LibrevilleZ
            Case 17 : beta = LondonN : Längengrad = LondonW : Zeitzone = LondonZ
        End Select
        Datum = DateTimePicker1.Value.Date
        ' For example, 22.03.2026 is day 81 of the year, so AnzTag1 is 80.
        AnzTag1 = Datum.DayOfYear - 1                  ' 1.1. ergibt 0, wie auf der X-Achse der Grafiken

        ' Jahresverlauf (Sonnenzeit) für Form2, Tag 0 bis 360
        For tag As Integer = 0 To 360
            ' Tagbogen leaves its result in the shared delta1, so it must run before delta1 is
            ' read. The arrays cover days 0 to 360 only, while AnzTag1 can reach 364 or 365, so
            ' the chosen day is computed again below.
            Tagbogen(tag)
            ' delta1 is half the day arc in degrees. Dividing it by 15 degrees per hour (360 / 24)
            ' gives the hours on either side of noon: delta1 = 90 gives 6 and 18.
            sonneauf(tag) = 12 - delta1 / 360 * 24
            sonneunter(tag) = 12 + delta1 / 360 * 24
        Next

        ' gewählter Tag als Uhrzeit der Zeitzone
        Tagbogen(AnzTag1)
        ' Sun time becomes clock time by adding the zone and subtracting one hour per 15° of
        ' longitude: for Berlin on day 80 this is 6 + 1 - 13.5 / 15 = 6.1.
        sonneauf1 = 12 - delta1 / 360 * 24 + Zeitzone - Längengrad / 15
        sonneunter1 = 12 + delta1 / 360 * 24 + Zeitzone - Längengrad / 15
        Label3.Text = "Sonnenaufgang:   " & Uhrzeit(sonneauf1)
        Label4.Text = "Sonnenuntergang: " & Uhrzeit(sonneunter1)
    End Sub

    ''' <summary>
    ''' Half the day arc delta1 in degrees for day anztag2 at latitude beta, with Form6's formula.
    ''' </summary>
    Private Sub Tagbogen(tag As Integer)
        anztag2 = tag
        ' The declination is a sine over a 360-day year: 0 at day 80, +23 at day 170 and -23 at
        ' day 350.
        alpha0 = 23 * Math.Sin((anztag2 - 80) * Math.PI / 180)
        a1 = R * Math.Sin(beta * Math.PI / 180)
        b1 = R * Math.Cos(beta * Math.PI / 180)
        d1 = b1 * Math.Tan(alpha0 * Math.PI / 180)
        f1 = d1 * Math.Tan(beta * Math.PI / 180)
        ' R cancels, so delta0 is tan(alpha0) · tan(beta). Past ±1, Math.Asin returns NaN, which
        ' makes delta1 NaN on days without a sunrise or sunset.
        delta0 = (f1 / b1)
        delta1 = 90 + (Math.Asin(delta0) / Math.PI) * 180
    End Sub

    Private Function Uhrzeit(stunden As Single) As String
        ' CInt rounds to whole minutes, and 24 hours shows as 24:00 instead of wrapping to 00:00.
        Dim minuten As Integer = CInt(stunden * 60)
        Return Format(minuten \ 60, "00") & ":" & Format(minuten Mod 60, "00") & " Uhr"
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form2.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form3.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form6.Show()
    End Sub
End Class
