''' <summary>One test per job of the window, driven through Form1 as a user would.</summary>
Public Class JobTests
    Inherits FormTestBase

    <Fact>
    Public Sub StartShowsTheDefaults()
        Dim f = StartForm()

        ' In the test's fresh, empty folder there is no NORLARIOConfig.txt, so every value checked
        ' here is one the form sets itself at start.
        Assert.Equal("88", f.SFI.Text)
        ' The default band is written with a comma as its decimal separator, the same "14,2" item
        ' that the rule tests choose.
        Assert.Equal("14,2", f.ComboFREQ.Text)
        ' Month and day start on today's date and are compared as plain numbers, so 5 March reads
        ' "3" and "5".
        Assert.Equal(CStr(Today.Month), f.ComboMois.Text)
        Assert.Equal(CStr(Today.Day), f.ComboJour.Text)
        Assert.Equal(0, f.LEPAYS.SelectedIndex)
        ' Item 0 of LEPAYS is the typed-coordinates entry, so the distant boxes are shown, while
        ' the results panel stays hidden until a calculation.
        Assert.True(f.sonlatDEG.Visible)
        Assert.False(f.Panel1.Visible)
    End Sub

    <Fact>
    Public Sub CalculatesToAPresetRegion()
        Dim f = StartForm()
        ' The own station is 48°51'N 2°20'E, which becomes 48.85 and 2.33 in decimal degrees.
        SetOwn(f, "48", "51", "N", "2", "20", "E")
        Choose(f.LEPAYS, "New-York K2")

        f.Button1.PerformClick()

        Dim km, bearing As Double
        ' The preset's point is taken as 41 N, 74 W, the values the form later shows in ResSonlat
        ' and ResSonlong; the helper takes signed degrees with east positive.
        GreatCircle(48 + 51 / 60, 2 + 20 / 60, 41, -74, km, bearing)
        ' The distance is rounded to the nearest kilometre, matching the text the form shows.
        Dim shortKm = CInt(Math.Round(km))
        ' New York lies to the west: the angle from north, measured westward, is truncated.
        Dim shown = 360 - Int(360 - bearing)
        ' CStr uses the current culture, so the expected text has the same decimal separator as
        ' the form; east longitude is shown negative, so 2°20'E reads -2.33.
        Assert.Equal(CStr(48.85), f.ResMylat.Text)
        Assert.Equal(CStr(-2.33), f.ResMylong.Text)
        Assert.Equal("41", f.ResSonlat.Text)
        Assert.Equal("74", f.ResSonlong.Text)
        Assert.Equal("New-York K2", f.ResPays.Text)
        Assert.Equal(" " & shortKm & " Kms", f.ResDistSP.Text)
        Assert.Equal(" " & shown & " Deg", f.ResAziSP.Text)
        ' The long path is 40000 minus the short distance, with "kms" in lower case, unlike "Kms"
        ' on the short path.
        Assert.Equal(" " & (40000 - shortKm) & " kms", f.ResDistLP.Text)
        ' The westward bearing is above 180 (about 292 here), so the long-path azimuth is 180
        ' less, about 112.
        Assert.Equal(" " & (shown - 180) & " Deg", f.ResAziLP.Text)
        Assert.Equal(24, Rows(f).Count)
        Assert.True(f.Panel1.Visible)
    End Sub

    <Fact>
    Public Sub CalculatesToTypedCoordinatesOnlyWhenAllAreGiven()
        Dim f = StartForm()
        SetOwn(f, "48", "51", "N", "2", "20", "E")
        ' The distant longitude minutes are left empty on purpose, so that one required box is
        ' missing.
        SetDistant(f, "33", "55", "S", "18", "", "E")

        f.Button1.PerformClick()

        ' With one box empty the click produces nothing: no panel and no rows.
        Assert.False(f.Panel1.Visible)
        Assert.Empty(Rows(f))

        f.sonlongMIN.Text = "25"
        f.Button1.PerformClick()

        Dim km, bearing As Double
        ' 33°55'S becomes -33.92 and 18°25'E becomes 18.42; the form shows the east longitude
        ' negated.
        GreatCircle(48 + 51 / 60, 2 + 20 / 60, -(33 + 55 / 60), 18 + 25 / 60, km, bearing)
        Assert.Equal(CStr(-33.92), f.ResSonlat.Text)
        Assert.Equal(CStr(-18.42), f.ResSonlong.Text)
        ' The default language is French, so the typed-coordinates label appears in French.
        Assert.Equal("Coordonnées entrées!", f.ResPays.Text)
        Assert.Equal(" " & CInt(Math.Round(km)) & " Kms", f.ResDistSP.Text)
        ' For an eastward bearing the truncated value is shown as is, and the long path simply
        ' adds 180.
        Assert.Equal(" " & Int(bearing) & " Deg", f.ResAziSP.Text)
        Assert.Equal(" " & (Int(bearing) + 180) & " Deg", f.ResAziLP.Text)
        Assert.Equal(24, Rows(f).Count)
        Assert.True(f.Panel1.Visible)
    End Sub

    <Fact>
    Public Sub CloseClearsTheResultsForTheNextCalculation()
        Dim f = StartForm()
        SetOwn(f, "48", "51", "N", "2", "20", "E")
        Choose(f.LEPAYS, "Hawai KH6")
        f.Button1.PerformClick()

        ' Button2 closes the results; the second click on Button1 must give 24 rows, not 48, so
        ' the old rows must have been cleared.
        f.Button2.PerformClick()

        Assert.Empty(Rows(f))
        Assert.False(f.Panel1.Visible)
        f.Button1.PerformClick()
        Assert.Equal(24, Rows(f).Count)
    End Sub

    <Fact>
    Public Sub PresetRegionHidesTheTypedCoordinateBoxes()
        Dim f = StartForm()
        ' Only the degree and minute text boxes are checked; the N/S and E/O combos are not.
        Dim boxes = {f.sonlatDEG, f.sonlatMIN, f.sonlongDEG, f.sonlongMIN}

        Choose(f.LEPAYS, "Chile CE")
        Assert.All(boxes, Sub(b) Assert.False(b.Visible))

        f.LEPAYS.SelectedIndex = 0
        Assert.All(boxes, Sub(b) Assert.True(b.Visible))
    End Sub

    <Fact>
    Public Sub InputChecksClearOutOfRangeValuesAndRefuseLettersButNotBackspace()
        Dim f = StartForm()
        ' Each tuple holds a box, its largest accepted value, the first rejected value, and the
        ' notification that rejection must raise.
        Dim cases = {(f.malatDEG, "89", "90", f.NotificationLat), (f.sonlatDEG, "89", "90", f.NotificationLat),
                     (f.malongDEG, "179", "180", f.NotificationLong), (f.sonlongDEG, "179", "180", f.NotificationLong),
                     (f.malatMIN, "59", "60", f.NotificationMin), (f.malongMIN, "59", "60", f.NotificationMin),
                     (f.sonlatMIN, "59", "60", f.NotificationMin), (f.sonlongMIN, "59", "60", f.NotificationMin)}

        For Each c In cases
            Dim box = c.Item1, notification = c.Item4
            ' Notifications are shared between boxes, so each one is reset first, letting every
            ' case prove its own bubble.
            notification.Visible = False
            box.Text = c.Item2
            Assert.Equal(c.Item2, box.Text)
            Assert.False(notification.Visible)
            box.Text = c.Item3
            ' A value out of range empties the box, and showing the bubble writes its caption to
            ' standard error.
            Assert.Equal("", box.Text)
            Assert.True(notification.Visible, box.Name)

            Dim letter As New KeyPressEventArgs("a"c), digit As New KeyPressEventArgs("7"c), backspace As New KeyPressEventArgs(ControlChars.Back)
            Raise(box, "OnKeyPress", letter)
            Raise(box, "OnKeyPress", digit)
            Raise(box, "OnKeyPress", backspace)
            ' Handled set to True means the form refused the key; digits and backspace must pass
            ' through so entries can be typed and corrected.
            Assert.True(letter.Handled, box.Name)
            Assert.False(digit.Handled, box.Name)
            Assert.False(backspace.Handled, box.Name)
        Next
    End Sub

    <Fact>
    Public Sub SoftKeyboardOpensOnACoordinateBoxAndClosesOnARegion()
        Dim f = StartForm()
        Dim boxes = {f.malatDEG, f.malatMIN, f.malongDEG, f.malongMIN, f.sonlatDEG, f.sonlatMIN, f.sonlongDEG, f.sonlongMIN}

        For Each box In boxes
            ' Choosing a region turns the soft keyboard off on each pass, so each box must turn it
            ' back on by itself.
            Choose(f.LEPAYS, "Chile CE")
            Assert.False(f.Clavier.Enabled, box.Name)
            f.LEPAYS.SelectedIndex = 0
            Raise(box, "OnGotFocus", EventArgs.Empty)
            Assert.True(f.Clavier.Enabled, box.Name)
        Next
    End Sub

    <Fact>
    Public Sub LanguageMenuSwitchesTheTexts()
        Dim f = StartForm()
        SetOwn(f, "48", "51", "N", "2", "20", "E")

        ' MenuItem3 switches the texts to English and MenuItem2 switches them back to French.
        f.MenuItem3.PerformClick()
        ' The distant coordinates are entered after the switch so that item 0 and the result label
        ' are read in the current language.
        SetDistant(f, "33", "55", "S", "18", "25", "E")
        f.Button1.PerformClick()

        Assert.Equal("Process!", f.Button1.Text)
        Assert.Equal("Enter your coordinates:format DD,MM/DDD,MM", f.Label1.Text)
        Assert.Equal("Coordinates entered!", f.LEPAYS.Items(0))
        Assert.Equal("Coordinates entered!", f.ResPays.Text)
        Assert.Equal("Exit", f.MenuItem4.Text)

        f.MenuItem2.PerformClick()
        SetDistant(f, "33", "55", "S", "18", "25", "E")
        f.Button1.PerformClick()

        Assert.Equal("Calculer!", f.Button1.Text)
        Assert.Equal("AUCUNE je rentre les coordonnées!", f.LEPAYS.Items(0))
        Assert.Equal("Coordonnées entrées!", f.ResPays.Text)
        Assert.Equal("Quitter", f.MenuItem4.Text)
        ' After switching languages twice the region list still holds 24 entries, so it is
        ' refilled rather than added to.
        Assert.Equal(24, f.LEPAYS.Items.Count)
    End Sub

    <Fact>
    Public Sub QuitSavesThePositionAndLanguageForTheNextStart()
        Dim f = StartForm()
        f.MenuItem3.PerformClick()
        SetOwn(f, "33", "55", "S", "18", "25", "O")

        f.MenuItem4.PerformClick()

        Assert.True(f.IsDisposed)
        ' The file holds the language letter first, then the six own-position fields as typed; "O"
        ' marks west.
        Assert.Equal({"E", "33", "55", "S", "18", "25", "O"}, IO.File.ReadAllLines("NORLARIOConfig.txt"))
        ' A new form in the same folder reads the saved file, restoring the position and the
        ' English texts.
        Dim again = StartForm()
        Assert.Equal("33", again.malatDEG.Text)
        Assert.Equal("55", again.malatMIN.Text)
        Assert.Equal("S", again.mylatNS.Text)
        Assert.Equal("18", again.malongDEG.Text)
        Assert.Equal("25", again.malongMIN.Text)
        Assert.Equal("O", again.mylongEO.Text)
        Assert.Equal("Process!", again.Button1.Text)
    End Sub
End Class
