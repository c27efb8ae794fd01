' Holds the global state the forms share: the day-by-day sunrise and sunset arrays, the angles and
' intermediate values Form6 recomputes for each day, and fixed coordinate sets for a list of
' places. Everything is Public at module level, so forms exchange data by writing and reading
' these variables rather than through parameters.
Imports System.Math

Module Module1
    ''' <summary>
    ''' Only scales a1, b1, d1 and f1. In Form6 it cancels out of delta0, so its value does not
    ''' change the drawn times.
    ''' </summary>
    Public R As Single = 7.48
    ''' <summary>
    ''' All four are Single. Form6 uses alpha6 as the declination and beta6 as the latitude, both in
    ''' degrees.
    ''' </summary>
    Public alpha0, alpha6, beta, beta6 As Single
    Public Längengrad As Single
    Public delta, delta0, delta1 As Single
    ''' <summary>
    ''' A bound of 400 gives indexes 0 to 400, enough for Form6's days 0 to 360.
    ''' </summary>
    Public sonneauf(400), sonneunter(400) As Single
    Public Datum As Date
    Public AnzTag1, anztag2, Zeitzone As Integer


    Public sonneauf1, sonneunter1, sonneauf2, sonneunter2 As Single
    ''' <summary>
    ''' Intermediate values that Form6 overwrites for every day. They keep only the last day's
    ''' values after a tick.
    ''' </summary>
    Public a1, b1, d1, f1 As Single


    ''' <summary>
    ''' Each place has an N latitude and a W longitude in decimal degrees, negative west of
    ''' Greenwich as for Madrid and Lisbon, plus a whole-hour Z offset.
    ''' </summary>
    Public FlensburgN As Single = 54.78
    Public FlensburgW As Single = 9.43
    Public FlensburgZ As Integer = 1

    Public HamburgN As Single = 53.5
    Public HamburgW As Single = 9.9
    Public HamburgZ As Integer = 1

    Public BerlinN As Single = 52.5
    Public BerlinW As Single = 13.5
    Public BerlinZ As Integer = 1

    Public FrankfurtN As Single = 50.01
    Public FrankfurtW As Single = 8.55
    Public FrankfurtZ As Integer = 1

    Public StuttgartN As Single = 48.7
    Public StuttgartW As Single = 9.2
    Public StuttgartZ As Integer = 1

    Public KonstanzN As Single = 47.55
    Public KonstanzW As Single = 9.15
    Public KonstanzZ As Integer = 1

    Public ParisN As Single = 48.5
    Public ParisW As Single = 2.34
    Public ParisZ As Integer = 1

    Public MadridN As Single = 40.42
    Public MadridW As Single = -3.15
    Public MadridZ As Integer = 1


    Public LissabonN As Single = 38.8
    Public LissabonW As Single = -9.18
    Public LissabonZ As Integer = 0

    Public RomN As Single = 41.85
    Public RomW As Single = 12.4
    Public RomZ As Integer = 1

    Public AthenN As Single = 37.9
    Public AthenW As Single = 23.6
    Public AthenZ As Integer = 2

    Public PolarkreisN As Single = 67
    Public polarkreisW As Single = 0
    Public PolarkreisZ As Integer = 0

    Public KairoN As Single = 30.25
    Public KairoW As Single = 31.25
    Public KairoZ As Integer = 1

    Public TelAvivN As Single = 32
    Public TelAvivW As Single = 34.75
    Public TelAvivZ As Integer = 2

    Public TangerN As Single = 35.65
    Public TangerW As Single = 0
    Public TangerZ As Integer = 0

    Public TimbuktuN As Single = 16.8
    Public TimbuktuW As Single = -3
    Public TimbuktuZ As Integer = 0

    Public LibrevilleN As Single = 0.2
    Public LibrevilleW As Single = 15.3
    Public LibrevilleZ As Integer = 0

    Public LondonN As Single = 51.5
    Public LondonW As Single = 0
    Public LondonZ As Integer = 0
    ''' <summary>
    ''' Holds 41 values, at indexes 0 to 40.
    ''' </summary>
    Public y(40) As Single
End Module
