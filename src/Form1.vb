''' <summary>
''' A Windows Forms screen that takes the user's station coordinates and a distant station, chosen
''' from preset areas at LEPAYS indexes 1 to 23 or typed in. It shows the short- and long-path
''' distance and bearing, and 24 hourly MUF values split over two list boxes, starring each value
''' above the chosen frequency. Button1_Click does all the computation. It turns the degree/minute
''' boxes into signed degrees (south and east negative) and then radians, and works through form
''' fields that its steps share. Form1_Load sets defaults and reads NORLARIOConfig.txt, whose seven
''' lines must match the order MenuItem4_Click writes before closing. The language menu items
''' rewrite captions and replace LEPAYS item 0 with the phrase that other handlers test to detect
''' manual entry.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Holds "E" or "F" once a menu item sets it or the config file supplies it. It is written back
    ''' as the config file's first line. It stays Nothing when neither happened, and then Form1_Load
    ''' leaves the captions unchanged.
    ''' </summary>
    Dim VariableLangue As String
    ''' <summary>
    ''' Button1_Click first sets these to signed degrees and then converts them to radians in place.
    ''' The *2 fields keep the degree values rounded to two decimals for display and for the bearing
    ''' step.
    ''' </summary>
    Private mylat As Double
    Private mylat2 As Double
    Private mylong As Double
    Private mylong2 As Double
    ''' <summary>
    ''' Uses the same layout for the distant station, filled from a preset area or from the
    ''' sonlat/sonlong boxes.
    ''' </summary>
    Private sonlat As Double
    Private sonlat2 As Double
    Private sonlong As Double
    Private sonlong2 As Double
    Private Bearing As Double
    ''' <summary>
    ''' Month and day from the combo boxes; only the seasonal angle Y1 uses them.
    ''' </summary>
    Private M0 As Integer
    Private D6 As Integer
    Private Distance As Integer
    ''' <summary>
    ''' Working values of the MUF loop, kept as fields between clicks. Q and D are also used by the
    ''' bearing step, which assigns both before reading them.
    ''' </summary>
    Private K9 As Double
    Private K8 As Double
    Private K7 As Double
    Private G1 As Double
    Private K6 As Double
    Private K5 As Double
    Private J9 As Double
    Private K1 As Double
    Private P As Double
    Private Q As Double
    Private AAA As Double
    Private C As Double
    Private D As Double
    Private W0 As Double
    Private P0 As Double
    Private P1 As Double
    Private L0 As Double
    Private Y1 As Double
    Private Y2 As Double
    Private G0 As Double
    Private M9 As Double
    Private T As Double
    Private T4 As Double
    Private T5 As Double
    Private T6 As Double
    Private T9 As Double
    Private C0 As Double
    Private G7 As Double
    Private G8 As Double
    Private G9 As Double
    Private U As Double
    Private G2 As Double
    Private U1 As Double


    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Up Then
        End If
        If e.KeyCode = Keys.Down Then
        End If
        If e.KeyCode = Keys.Left Then
        End If
        If e.KeyCode = Keys.Right Then
        End If
        If e.KeyCode = Keys.Enter Then
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only the own-station boxes are checked here; the distant boxes are checked only when no
        ' preset area is chosen.
        If malatDEG.Text = "" Or malatMIN.Text = "" Or malongDEG.Text = "" Or malongMIN.Text = "" Then
            Exit Sub
        End If

        Dim S1, DpRad, DLat, DLng, DLat1, LAT0, Freq, tSFI As Double
        ' Computes a cubic in the SFI value, rounded to two decimals. For example, SFI 100 gives
        ' 46.648155, which becomes 46.65. The MUF is later scaled by 1 + tSFI/250.
        tSFI = -103.7767 + 1.797429 * Val(SFI.Text) - 0.003384356 * Val(SFI.Text) ^ 2 + 4.525515E-06 * Val(SFI.Text) ^ 3
        tSFI = Int(100 * tSFI + 0.5) / 100
        ' South latitude and east longitude negate the degrees, and the minutes get the same sign,
        ' so 45°30' S gives -45.5. CDbl reads the minutes in the current culture, while Val always
        ' expects a period.
        If mylatNS.Text = "S" Then
            mylat = Val(malatDEG.Text) - Val(malatDEG.Text) * 2
        Else
            mylat = Val(malatDEG.Text)
        End If
        If mylongEO.Text = "E" Then
            mylong = Val(malongDEG.Text) - Val(malongDEG.Text) * 2
        Else
            mylong = Val(malongDEG.Text)
        End If
        mylat = mylat + If(mylatNS.Text = "S", -1, 1) * CDbl(malatMIN.Text) / 60
        mylat2 = Math.Round(mylat, 2)
        mylong = mylong + If(mylongEO.Text = "E", -1, 1) * CDbl(malongMIN.Text) / 60
        mylong2 = Math.Round(mylong, 2)

        M0 = Val(ComboMois.Text)
        D6 = Val(ComboJour.Text)
        ' Val only treats a period as the decimal mark, so "14,2" becomes "14.2" first; otherwise
        ' Val would stop at the comma and return 14.
        Freq = Val(Replace(ComboFREQ.Text, ",", "."))
        If malatMIN.Text = "" Then Exit Sub
        ' Preset areas use the same convention, north and west positive. Index 0, the manual-entry
        ' phrase, and any other index fall to the Else branch.
        If LEPAYS.SelectedIndex = 1 Then
            sonlat = 61.2
            sonlong = 150
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 2 Then
            sonlat = 64.2
            sonlong = 51.7
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 3 Then
            sonlat = 41.0
            sonlong = 74.0
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 4 Then
            sonlat = 36.75
            sonlong = 119.77
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 5 Then
            sonlat = 19.4
            sonlong = 99.1
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 6 Then
            sonlat = -23.0
            sonlong = 43.2
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 7 Then
            sonlat = -33.5
            sonlong = 70.8
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 8 Then
            sonlat = 60.2
            sonlong = -25.0
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 9 Then
            sonlat = 48.8
            sonlong = -2.3
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 10 Then
            sonlat = 32.6
            sonlong = 16.9
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 11 Then
            sonlat = 14.7
            sonlong = 17.4
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 12 Then
            sonlat = -25.3
            sonlong = -28.1
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 13 Then
            sonlat = -18.9
            sonlong = -47.5
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 14 Then
            sonlat = 11.6
            sonlong = -43.2
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 15 Then
            sonlat = 55.77
            sonlong = -37.62
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 16 Then
            sonlat = 56.52
            sonlong = -84.95
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 17 Then
            sonlat = -7.3
            sonlong = -72.4
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 18 Then
            sonlat = 20.6
            sonlong = -77.2
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 19 Then
            sonlat = 37.5
            sonlong = -127.0
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 20 Then
            sonlat = -5.2
            sonlong = -145.6
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 21 Then
            sonlat = -43.5
            sonlong = -172.6
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 22 Then
            sonlat = -17.6
            sonlong = 149.5
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        ElseIf LEPAYS.SelectedIndex = 23 Then
            sonlat = 21.3
            sonlong = 157.9
            sonlat2 = Math.Round(sonlat, 2)
            sonlong2 = Math.Round(sonlong, 2)
        Else
            ' Manual entry returns silently unless all four distant boxes are filled; sonlatNS and
            ' sonlongEO still choose the signs.
            If sonlatDEG.Text = "" Or sonlatMIN.Text = "" Or sonlongDEG.Text = "" Or sonlongMIN.Text = "" Then Exit Sub
            If sonlatNS.Text = "S" Then
                sonlat = Val(sonlatDEG.Text) - Val(sonlatDEG.Text) * 2
            Else
                sonlat = Val(sonlatDEG.Text)
            End If
            If sonlongEO.Text = "E" Then
                sonlong = Val(sonlongDEG.Text) - Val(sonlongDEG.Text) * 2
            Else
                sonlong = Val(sonlongDEG.Text)
            End If
            sonlat = sonlat + If(sonlatNS.Text = "S", -1, 1) * CDbl(sonlatMIN.Text) / 60
            sonlat2 = Math.Round(sonlat, 2)
            sonlong = sonlong + If(sonlongEO.Text = "E", -1, 1) * CDbl(sonlongMIN.Text) / 60
            sonlong2 = Math.Round(sonlong, 2)
        End If

        ' From here the four coordinates are in radians, while the *2 copies stay in degrees.
        DpRad = Math.PI / 180
        mylat *= DpRad
        mylong *= DpRad
        sonlat *= DpRad
        sonlong *= DpRad

        ' Utilisation de Short Path pour trouver la Distance et l'azimuth
        S1 = Math.Acos(Math.Cos(mylong - sonlong) * Math.Sin(Math.PI / 2 - sonlat) * Math.Sin(Math.PI / 2 - mylat) + Math.Cos(Math.PI / 2 - sonlat) * Math.Cos(Math.PI / 2 - mylat))
        ' S1 is the central angle from the spherical law of cosines, written with colatitudes.
        ' Scaling by 40076.59/2π converts it to km along a 40076.59 km circle, so π/2 gives
        ' 10019.1, stored as 10019.
        Distance = Int(0.5 + S1 * 40076.59 / 2 / Math.PI)

        ' Q is degrees per radian here. The MUF loop overwrites it with cos(sonlat), so it must be
        ' reset before this step on every click.
        Q = 57.29577951308238
        DLat = mylat2 / Q
        DLat1 = sonlat2 / Q
        DLng = (mylong2 - sonlong2) / Q
        LAT0 = Math.Sin(DLat) * Math.Sin(DLat1) + Math.Cos(DLat) * Math.Cos(DLat1) * Math.Cos(DLng)
        ' -atan(x/sqrt(1-x²)) + π/2 equals arccos(x), so D is the central angle again, recomputed
        ' from the rounded degree values.
        D = -Math.Atan(LAT0 / Math.Sqrt(1 - LAT0 * LAT0)) + 1.57079
        ' Bearing first holds the cosine of the initial course. A value of 1 or more is pinned to
        ' 0 (north), and -1 or less to π (south), instead of taking the arccos.
        Bearing = (Math.Sin(DLat1) - Math.Sin(DLat) * LAT0) / (Math.Cos(DLat) * Math.Sin(D))
        If Bearing >= 1 Then
            Bearing = 0
        ElseIf Bearing <= -1 Then
            Bearing = 180 / Q
        Else
            Bearing = -Math.Atan(Bearing / Math.Sqrt(1 - Bearing * Bearing)) + 1.57079
        End If
        ' Int truncates to whole degrees, so 1.2 rad gives 68.75 and then 68. Longitudes are
        ' west-positive, so a negative sin(mylong - sonlong) puts the distant station to the west,
        ' and 68 is mirrored to 292.
        Bearing = Int(Bearing * Q)
        If Math.Sin(DLng) < 0 Then
            Bearing = 360 - Bearing
        End If

        ResMylong.Text = CStr(mylong2)
        ResMylat.Text = CStr(mylat2)
        ResSonlong.Text = CStr(sonlong2)
        ResSonlat.Text = CStr(sonlat2)
        ' Both language versions of LEPAYS item 0 are matched literally, so they must stay
        ' identical to the strings the menu handlers insert.
        If LEPAYS.Text = "AUCUNE je rentre les coordonnées!" Then
            ResPays.Text = "Coordonnées entrées!"
        ElseIf LEPAYS.Text = "Coordinates entered!" Then
            ResPays.Text = "Coordinates entered!"
        Else
            ResPays.Text = LEPAYS.Text
        End If
        ResDistSP.Text = Str$(Distance) & " Kms"
        ResAziSP.Text = Str$(Bearing) & " Deg"
        ' The long path is 40000 km minus the short path, pointing the opposite way; a bearing of
        ' 292 gives 112.
        ResDistLP.Text = Str$(40000 - Distance) & " kms"
        If Bearing < 180 Then
            ResAziLP.Text = Str$(Bearing + 180) & " Deg"
        Else
            ResAziLP.Text = Str$(Bearing - 180) & " Deg"
        End If
        P1 = 2 * Math.PI
        P0 = Math.PI / 2
        'Debut de la partie principal de la MUF
        T5 = 0
        ' Runs one pass per hour T5 from 0 to 23, on the clock where K8 puts noon at longitude 0
        ' at hour 12.
        Do
            ' K7 is clamped to [-1, 1] so the arccos-by-arctan form stays defined. G1 is then the
            ' central angle in radians.
            K7 = Math.Sin(mylat) * Math.Sin(sonlat) + Math.Cos(mylat) * Math.Cos(sonlat) * _
            Math.Cos(sonlong - mylong)
            If K7 >= -1 Then GoTo L1
            K7 = -1
L1:
            If K7 <= 1 Then GoTo L2
            K7 = 1
L2:
            G1 = -Math.Atan(K7 / Math.Sqrt(-K7 * K7 + 1)) + 1.5708
            ' K6, at least 1, sets the control points the For loop visits, from 1/(2K6) to 1 -
            ' 1/(2K6) of the path. With K6 = 1 (G1 up to about 0.63 rad), start equals end, and
            ' the step of -0.0001 gives one pass at the midpoint. With G1 = 1.0, K6 = 1.59 and the
            ' step is 0.371, giving passes at 0.3145 and 0.6855.
            K6 = 1.59 * G1
            If K6 >= 1 Then GoTo L3
            K6 = 1
L3:
            K5 = 1 / K6
            ' J9 starts at 100 and keeps the lowest G2 among the control points, so an hour's
            ' value never exceeds 100.
            J9 = 100
            For K1 = 1 / (2 * K6) To 1 - (1 / (2 * K6)) Step 0.9999 - (1 / K6)
                ' K5 stays 1 only on the single-midpoint path; otherwise it becomes 0.5, which
                ' halves the angle feeding M9.
                If K5 = 1 Then GoTo L31
                K5 = 0.5
L31:
                ' Works from the distant station. AAA is the cosine of its course toward own
                ' station, DLat1 the angle K1*G1 along the path, C the sine of the control point's
                ' latitude, and D the cosine of its longitude offset.
                P = Math.Sin(sonlat)
                Q = Math.Cos(sonlat)
                AAA = (Math.Sin(mylat) - P * Math.Cos(G1)) / (Q * Math.Sin(G1))
                DLat1 = G1 * K1
                C = P * Math.Cos(DLat1) + Q * Math.Sin(DLat1) * AAA
                D = (Math.Cos(DLat1) - C * P) / (Q * Math.Sqrt(1 - (C ^ 2)))
                If D >= -1 Then GoTo L4
                D = -1
L4:
                If D <= 1 Then GoTo L5
                D = 1
L5:
                D = -Math.Atan(D / Math.Sqrt(-D * D + 1)) + 1.5708
                ' W0 is the control point's longitude, offset toward own station by the sign of
                ' sin(mylong - sonlong) and wrapped into [0, 2π); for example, -0.3 becomes 5.983.
                W0 = sonlong + Math.Sign(Math.Sin(mylong - sonlong)) * D
                If W0 >= 0 Then GoTo L6
                W0 += P1
L6:
                If W0 < P1 Then GoTo L7
                W0 -= P1
L7:
                If C >= -1 Then GoTo L8
                C = -1
L8:
                If C <= 1 Then GoTo L9
                C = 1
L9:
                ' P0 - arccos(C) equals arcsin(C), so L0 is the control point's latitude.
                L0 = P0 - (-Math.Atan(C / Math.Sqrt(-C * C + 1)) + 1.5708)
                ' Converts the date to an angle at 0.0172 rad per day, close to one turn per 365
                ' days. For example, 1 March gives 10 + 60.8 + 1 = 71.8 days and Y1 = 1.235. Y2
                ' then stays within ±0.409 rad, about 23.4 degrees.
                Y1 = 0.0172 * (10 + (M0 - 1) * 30.4 + D6)
                Y2 = 0.409 * Math.Cos(Y1)
                ' 3.82 is close to 24/2π, so this converts the west-positive longitude to hours
                ' after 12, plus a small seasonal term. The next line subtracts 24 only when K8
                ' exceeds 24, so W0 = 5 gives about 31.1 and then 7.1.
                K8 = 3.82 * W0 + 12 + 0.13 * (Math.Sin(Y1) + 1.2 * Math.Sin(2 * Y1))
                K8 = K8 - (12 * (1 + Math.Sign(K8 - 24)) * Math.Sign(Math.Abs(K8 - 24)))
                ' When cos(L0+Y2) is at or below -0.26, L10 sets K9 and G0 to zero and skips
                ' straight to G2.
                If Math.Cos((L0 + Y2)) <= -0.26 Then GoTo L10
                ' K9 becomes a window length in hours, since 7.639437 is 24/π and turns an arcsine
                ' into hours; the +0.001 keeps the denominator off zero. T and T4 are K8 minus and
                ' plus K9/2, with 24 added or removed only when out of range.
                K9 = (-0.26 + Math.Sin(Y2) * Math.Sin(L0)) / (Math.Cos(Y2) * Math.Cos(L0) + 0.001)
                K9 = 12 - ((Math.Atan(K9 / Math.Sqrt(Math.Abs(1 - K9 * K9))) * 7.639437))
                T = K8 - K9 / 2 + (12 * (1 - Math.Sign(K8 - K9 / 2)) * Math.Sign(Math.Abs(K8 - K9 / 2)))
                T4 = K8 + K9 / 2 - (12 * (1 + Math.Sign((K8 + K9 / 2 - 24))) * Math.Sign(Math.Abs(K8 + K9 / 2 - 24)))
                ' T9 is an hours constant that falls steeply with C0; for example, C0 = 0.9 gives
                ' about 3.53. It is floored at 0.1 for the divisions that follow.
                C0 = Math.Abs(Math.Cos((L0 + Y2)))
                T9 = 9.7 * C0 ^ 9.600001
                If T9 <= 0.1 Then T9 = 0.1
                ' M9 grows with path angle. For example, G1 = 0.5 with K5 = 1 gives sin(1.25) =
                ' 0.949 and M9 ≈ 3.31; the angle is capped at π/2, so M9 never exceeds 3.5.
                M9 = 2.5 * G1 * K5
                If M9 <= P0 Then GoTo L11
                M9 = P0
L11:
                M9 = Math.Sin(M9)
                M9 = 1 + 2.5 * M9 * Math.Sqrt(M9)

                ' Picks the day branch L13 or the night branch L15 by testing whether T5 lies
                ' strictly inside the window. When the window wraps midnight (T4 < T), the test
                ' looks between T4 and T instead. At the exact boundaries, the plain case picks
                ' night and the wrapped case picks day.
                If T4 < T Then GoTo L14
                If ((T5 - T) * (T4 - T5)) > 0 Then GoTo L13
                GoTo L15
L14:
                If ((T5 - T4) * (T - T5)) > 0 Then GoTo L15
L13:
                ' T6 - T is the time since the window opened, so G9 runs from 0 to π across the
                ' day. G0 is floored at G7, which is the night formula's value after a full night
                ' of 24 - K9 hours.
                T6 = T5 + (12 * (1 + Math.Sign(T - T5)) * Math.Sign(Math.Abs(T - T5)))
                G9 = Math.PI * (T6 - T) / K9
                G8 = Math.PI * T9 / K9
                U = (T - T6) / T9
                G0 = C0 * (Math.Sin(G9) + G8 * (Math.Exp(U) - Math.Cos(G9))) / (1 + G8 * G8)
                G7 = C0 * (G8 * (Math.Exp(-K9 / T9) + 1)) * Math.Exp((K9 - 24) / 2) / (1 + G8 * G8)
                If G0 < G7 Then G0 = G7 'Ligne 1500
L16:
                ' With G0 = 0, as on the L10 path, the root term is sqrt(6) ≈ 2.449.
                G2 = (1 + tSFI / 250) * M9 * Math.Sqrt(6 + 58 * Math.Sqrt(G0))
                ' Cuts G2 by at most 10%: K9 = 24 gives 0.9, and K9 = 12 gives about 0.998.
                G2 = G2 * (1 - 0.1 * Math.Exp((K9 - 24) / 3))
                ' The factor is 1.0 when both stations lie in one hemisphere, 1.1 when one is on the
                ' equator and 1.2 when the path crosses it.
                G2 = G2 * (1 + (1 - Math.Sign(mylat) * Math.Sign(sonlat)) * 0.1)
                ' Applies 0.8 when |sin L0| > cos L0 (beyond 45 degrees latitude), 0.9 exactly at
                ' 45, and 1.0 nearer the equator.
                G2 = G2 * (1 - 0.1 * (1 + Math.Sign(Math.Abs(Math.Sin(L0)) - Math.Cos(L0))))
                GoTo 2200
L15:

                ' At T6 = T4 this equals the day formula at G9 = π, so G0 is continuous at the
                ' window's end. From there it decays with a two-hour exponential.
                T6 = T5 + (12 * (1 + Math.Sign(T4 - T5)) * Math.Sign(Math.Abs(T4 - T5)))
                G8 = Math.PI * T9 / K9
                U = (T4 - T6) / 2
                U1 = -K9 / T9
                G0 = ((C0 * (G8 * (Math.Exp(U1) + 1))) * Math.Exp(U)) / (1 + G8 * G8)
                GoTo L16
L10:
                ' M9 is recomputed because its earlier computation sits after the jump to L10.
                K9 = 0
                G0 = 0
                M9 = 2.5 * G1 * K5
                If M9 <= P0 Then GoTo L12
                M9 = P0
L12:
                M9 = Math.Sin(M9)
                M9 = 1 + 2.5 * M9 * Math.Sqrt(M9)
                GoTo L16
2200:


                If G2 > J9 Then GoTo L17
                J9 = G2
L17:
            Next K1
            Dim Star As String
            ' Hours 0-11 go to ListBox1 and 12-23 to ListBox2, and Str$ leaves a leading space
            ' before positive values. Nothing is cleared here, so repeated clicks append rows
            ' until Button2 is pressed.
            If T5 < 12 Then
                If J9 > Freq Then Star = "*" Else Star = " "
                ListBox1.Items.Add(Str$(Math.Round(J9, 1)) & Star)
            Else
                If J9 > Freq Then Star = "*" Else Star = " "
                ListBox2.Items.Add(Str$(Math.Round(J9, 1)) & Star)
            End If
            T5 += 1
        Loop Until T5 > 23
        Panel1.Visible = True

    End Sub

    Private Sub malatDEG_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)


    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets defaults that the config file may then override; month and day indexes are the
        ' value minus 1.
        mylatNS.SelectedIndex = 0
        mylongEO.SelectedIndex = 0
        sonlatNS.SelectedIndex = 0
        sonlongEO.SelectedIndex = 0
        LEPAYS.SelectedIndex = 0
        SFI.SelectedIndex = 23
        ComboFREQ.SelectedIndex = 4
        Dim dateMois As DateTime
        dateMois = Now
        ComboMois.SelectedIndex = DateAndTime.Month(dateMois) - 1
        ComboJour.SelectedIndex = DateAndTime.Day(dateMois) - 1
        Try
            Dim monlecteur As IO.StreamReader
            ' Reads the order written by MenuItem4_Click: language, latitude degrees, minutes,
            ' N/S, longitude degrees, minutes, E/O. Assigning the boxes runs their range checks.
            monlecteur = New IO.StreamReader("NORLARIOConfig.txt")

            VariableLangue = monlecteur.ReadLine()
            malatDEG.Text = monlecteur.ReadLine()
            malatMIN.Text = monlecteur.ReadLine()
            If monlecteur.ReadLine() = "N" Then
                mylatNS.SelectedIndex = 0
            Else
                mylatNS.SelectedIndex = 1
            End If
            malongDEG.Text = monlecteur.ReadLine()
            malongMIN.Text = monlecteur.ReadLine()
            If monlecteur.ReadLine() = "E" Then
                mylongEO.SelectedIndex = 0
            Else
                mylongEO.SelectedIndex = 1
            End If
            monlecteur.Close()

        Catch err As IO.FileNotFoundException
            ' Finally still runs after this Exit Sub, with VariableLangue left Nothing. Exceptions
            ' other than FileNotFoundException are not caught.
            Exit Sub
        Finally
            ' Applies the same caption set as MenuItem3_Click, so changes must be made in both
            ' places.
            If VariableLangue = "E" Then
                Me.Label1.Text = "Enter your coordinates:format DD,MM/DDD,MM"
                Me.Label10.Text = "Choose the distant area:"
                Me.Label11.Text = "OR"
                Me.Label2.Text = "Enter your coordinates:format DD,MM/DDD,MM"
                Me.Label21.Text = "Day :"
                Me.Label20.Text = "Month:"
                Me.Button1.Text = "Process!"
                Me.LEPAYS.Items.RemoveAt(0)
                Me.LEPAYS.Items.Insert(0, "Coordinates entered!")
                Me.LEPAYS.SelectedIndex = 0
                Me.Label24.Text = "Transmitter: Long"
                Me.Label26.Text = "Receiver :   Long"
                Me.Label28.Text = "AREA :"
                Me.Label30.Text = "Brg:"
                Me.Label32.Text = "Brg:"
                Me.Label37.Text = "TIME           MUF            TIME           MUF"
                Me.Button2.Text = "Close"
                Me.MenuItem4.Text = "Exit"
            End If

        End Try
    End Sub

    Private Sub LEPAYS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LEPAYS.TextChanged

        ' The manual-entry item in either language shows the four distant boxes. Any selection
        ' change disables Clavier, and each coordinate box re-enables it on focus.
        If LEPAYS.Text = "AUCUNE je rentre les coordonnées!" Or LEPAYS.Text = "Coordinates entered!" Then
            Me.sonlatDEG.Visible = True
            Me.sonlatMIN.Visible = True
            Me.sonlongDEG.Visible = True
            Me.sonlongMIN.Visible = True
        Else
            Me.sonlatDEG.Visible = False
            Me.sonlatMIN.Visible = False
            Me.sonlongDEG.Visible = False
            Me.sonlongMIN.Visible = False
        End If
        Clavier.Enabled = False
    End Sub

    Private Sub malatDEG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles malatDEG.TextChanged
        ' Clearing the box fires this handler again with "", which Val reads as 0, inside the
        ' range, so the check stops there. 90 is rejected.
        If Val(malatDEG.Text) < -89 Or Val(malatDEG.Text) > 89 Then
            NotificationLat.InitialDuration = 3
            NotificationLat.Visible = True
            malatDEG.Text = ""
        End If

    End Sub

    Private Sub malatMIN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles malatMIN.TextChanged
        If Val(malatMIN.Text) < 0 Or Val(malatMIN.Text) > 59 Then
            NotificationMin.InitialDuration = 3
            NotificationMin.Visible = True
            malatMIN.Text = ""
        End If
    End Sub

    Private Sub malongMIN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles malongMIN.TextChanged
        If Val(malongMIN.Text) < 0 Or Val(malongMIN.Text) > 59 Then
            NotificationMin.InitialDuration = 3
            NotificationMin.Visible = True
            malongMIN.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Longitude degrees accept up to 179, so 180 is rejected.
    ''' </summary>
    Private Sub malongDEG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles malongDEG.TextChanged
        If Val(malongDEG.Text) < -179 Or Val(malongDEG.Text) > 179 Then
            NotificationLong.InitialDuration = 3
            NotificationLong.Visible = True
            malongDEG.Text = ""
        End If
    End Sub

    Private Sub sonlatDEG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sonlatDEG.TextChanged
        If Val(sonlatDEG.Text) < -89 Or Val(sonlatDEG.Text) > 89 Then
            NotificationLat.InitialDuration = 3
            NotificationLat.Visible = True
            sonlatDEG.Text = ""
        End If
    End Sub

    Private Sub sonlatMIN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sonlatMIN.TextChanged
        If Val(sonlatMIN.Text) < 0 Or Val(sonlatMIN.Text) > 59 Then
            NotificationMin.InitialDuration = 3
            NotificationMin.Visible = True
            sonlatMIN.Text = ""
        End If
    End Sub

    Private Sub sonlongDEG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sonlongDEG.TextChanged
        If Val(sonlongDEG.Text) < -179 Or Val(sonlongDEG.Text) > 179 Then
            NotificationLong.InitialDuration = 3
            NotificationLong.Visible = True
            sonlongDEG.Text = ""
        End If
    End Sub

    Private Sub sonlongMIN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sonlongMIN.TextChanged
        If Val(sonlongMIN.Text) < 0 Or Val(sonlongMIN.Text) > 59 Then
            NotificationMin.InitialDuration = 3
            NotificationMin.Visible = True
            sonlongMIN.Text = ""
        End If
    End Sub

    Private Sub Form1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
    End Sub

    Private Sub sonlatDEG_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles sonlatDEG.GotFocus
        Clavier.Enabled = True
    End Sub

    Private Sub sonlatMIN_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles sonlatMIN.GotFocus
        Clavier.Enabled = True
    End Sub

    Private Sub sonlongDEG_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles sonlongDEG.GotFocus
        Clavier.Enabled = True
    End Sub

    Private Sub sonlongMIN_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles sonlongMIN.GotFocus
        Clavier.Enabled = True
    End Sub

    Private Sub malatDEG_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles malatDEG.GotFocus
        Clavier.Enabled = True
    End Sub

    Private Sub malatMIN_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles malatMIN.GotFocus
        Clavier.Enabled = True
    End Sub

    Private Sub malongDEG_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles malongDEG.GotFocus
        Clavier.Enabled = True

    End Sub

    Private Sub malongMIN_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles malongMIN.GotFocus
        Clavier.Enabled = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Empties both hour lists so the next Button1 click starts fresh rather than appending.
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Only Backspace and characters that IsNumeric accepts reach the box, so '-' is blocked.
    ''' </summary>
    Private Sub malatDEG_KeyPress_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles malatDEG.KeyPress
        If IsNumeric(e.KeyChar) = True Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same filter as malatDEG, so signs come only from the N/S and E/O combos.
    ''' </summary>
    Private Sub malatMIN_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles malatMIN.KeyPress
        If IsNumeric(e.KeyChar) = True Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub malongDEG_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles malongDEG.KeyPress
        If IsNumeric(e.KeyChar) = True Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub malongMIN_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles malongMIN.KeyPress
        If IsNumeric(e.KeyChar) = True Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub sonlatDEG_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sonlatDEG.KeyPress
        If IsNumeric(e.KeyChar) = True Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub sonlatMIN_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sonlatMIN.KeyPress
        If IsNumeric(e.KeyChar) = True Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub sonlongDEG_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sonlongDEG.KeyPress
        If IsNumeric(e.KeyChar) = True Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub sonlongMIN_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sonlongMIN.KeyPress
        If IsNumeric(e.KeyChar) = True Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Replaces LEPAYS item 0 with the English phrase tested in Button1_Click and
    ''' LEPAYS_TextChanged, and resets the selection to manual entry.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        VariableLangue = "E"
        Me.Label1.Text = "Enter your coordinates:format DD,MM/DDD,MM"
        Me.Label10.Text = "Choose the distant area:"
        Me.Label11.Text = "OR"
        Me.Label2.Text = "Enter your coordinates:format DD,MM/DDD,MM"
        Me.Label21.Text = "Day :"
        Me.Label20.Text = "Month:"
        Me.Button1.Text = "Process!"
        Me.LEPAYS.Items.RemoveAt(0)
        Me.LEPAYS.Items.Insert(0, "Coordinates entered!")
        Me.LEPAYS.SelectedIndex = 0
        Me.Label24.Text = "Transmitter: Long"
        Me.Label26.Text = "Receiver :   Long"
        Me.Label28.Text = "AREA :"
        Me.Label30.Text = "Brg:"
        Me.Label32.Text = "Brg:"
        Me.Label37.Text = "TIME           MUF            TIME           MUF"
        Me.Button2.Text = "Close"
        Me.MenuItem4.Text = "Exit"
    End Sub

    ''' <summary>
    ''' Its item 0 text must equal the French phrase that Button1_Click and LEPAYS_TextChanged
    ''' compare against.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        VariableLangue = "F"
        Me.Label1.Text = "Entrez vos coordonnées:forme DD MM/DDD MM "
        Me.Label10.Text = "Choisissez la région distante:"
        Me.Label11.Text = "OU"
        Me.Label2.Text = "Entrez vos coordonnées:forme DD MM/DDD MM "
        Me.Label21.Text = "Jour :"
        Me.Label20.Text = "Mois :"
        Me.Button1.Text = "Calculer!"
        Me.LEPAYS.Items.RemoveAt(0)
        Me.LEPAYS.Items.Insert(0, "AUCUNE je rentre les coordonnées!")
        Me.LEPAYS.SelectedIndex = 0
        Me.Label24.Text = "Ma station : Long"
        Me.Label26.Text = "Sa station :  Long"
        Me.Label28.Text = "REGION :"
        Me.Label30.Text = "Azi:"
        Me.Label32.Text = "Azi:"
        Me.Label37.Text = "HEURE         MUF            HEURE         MUF"
        Me.Button2.Text = "Fermer"
        Me.MenuItem4.Text = "Quitter"
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Dim monecriveur As IO.StreamWriter
        ' Writes seven lines in the order Form1_Load reads them, relative to the current
        ' directory. The N/S and E/O lines are the combos' displayed text, which Form1_Load
        ' compares with "N" and "E".
        monecriveur = New IO.StreamWriter("NORLARIOConfig.txt")

        monecriveur.WriteLine(VariableLangue)
        monecriveur.WriteLine(malatDEG.Text)
        monecriveur.WriteLine(malatMIN.Text)
        monecriveur.WriteLine(mylatNS.Text)
        monecriveur.WriteLine(malongDEG.Text)
        monecriveur.WriteLine(malongMIN.Text)
        monecriveur.WriteLine(mylongEO.Text)
        monecriveur.Close()

        Close()
    End Sub
End Class
