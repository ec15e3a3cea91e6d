''' <summary>The rules the calculation rests on, checked from what the window shows.</summary>
Public Class RuleTests
    Inherits FormTestBase

    <Fact>
    Public Sub StarMarksOnlyHoursAboveTheBandWithItsDecimals()
        Dim f = StartForm()
        SetOwn(f, "48", "51", "N", "2", "20", "E")
        Choose(f.LEPAYS, "Finland OH")
        ' Index 5 and index 20 pick the sixth month and the 21st day entries.
        f.ComboMois.SelectedIndex = 5
        f.ComboJour.SelectedIndex = 20
        Choose(f.SFI, "65")
        Choose(f.ComboFREQ, "14,2")

        f.Button1.PerformClick()

        Dim rows = FormTestBase.Rows(f)
        ' At least one hour must fall between 14 and 14.2, so the star is decided on the decimals,
        ' not on whole MHz.
        Assert.Contains(rows, Function(r) Val(r) > 14 And Val(r) < 14.2)
        For Each r In rows
            ' Val reads only the leading number, so the trailing space or "*" marker does not
            ' affect it.
            If Val(r) <= 14.1 Then Assert.EndsWith(" ", r)
            If Val(r) >= 14.3 Then Assert.EndsWith("*", r)
        Next
    End Sub

    <Fact>
    Public Sub MufFollowsTheDistantStationsLocalTime()
        Dim f = StartForm()
        SetOwn(f, "21", "18", "N", "157", "54", "O")
        Choose(f.LEPAYS, "Hawai KH6")
        f.ComboMois.SelectedIndex = 5
        f.ComboJour.SelectedIndex = 20

        f.Button1.PerformClick()

        ' Row index equals the UTC hour, because Rows lists hour 0 first across both lists.
        Dim muf = Rows(f).ConvertAll(Function(r) Val(r))
        ' Local solar time at 157.9 degrees west is UTC minus 10.5 hours: lowest before dawn,
        ' highest in the afternoon.
        Dim localHour = Function(utc As Integer) (utc - 157.9 / 15 + 24) Mod 24
        Assert.InRange(localHour(muf.IndexOf(muf.Min())), 3, 6)
        Assert.InRange(localHour(muf.IndexOf(muf.Max())), 14, 18)
    End Sub

    <Fact>
    Public Sub MonthAndDaySetTheLengthOfTheHighMufDay()
        Dim f = StartForm()
        SetOwn(f, "60", "10", "N", "24", "56", "E")
        Choose(f.LEPAYS, "Finland OH")
        Dim highHours As New List(Of Integer)
        For Each mois In {"6", "12"}
            Choose(f.ComboMois, mois)
            Choose(f.ComboJour, "21")
            f.Button1.PerformClick()
            Dim muf = Rows(f).ConvertAll(Function(r) Val(r))
            ' This counts the hours above the midpoint between the day's lowest and highest MUF.
            highHours.Add(muf.FindAll(Function(m) m > (muf.Min() + muf.Max()) / 2).Count)
            ' Closing the results before the next month means Rows reads only the new calculation.
            f.Button2.PerformClick()
        Next

        ' At 60 degrees north the sun is up about 19 hours on 21 June and about 6 on 21
        ' December, so many more hours lie in the upper half of June's MUF curve.
        Assert.True(highHours(0) >= highHours(1) + 4, String.Join(" ", highHours))
    End Sub

    <Fact>
    Public Sub PathAcrossTheEquatorRaisesTheMufByAFifth()
        Dim f = StartForm()
        Dim muf As New List(Of List(Of Double))
        For Each ns In {"N", "S"}
            ' The own station sits just north or just south of the equator at 20°W; from the south
            ' side the path to New York crosses the equator.
            SetOwn(f, "0", "1", ns, "20", "0", "O")
            Choose(f.LEPAYS, "New-York K2")
            f.Button1.PerformClick()
            muf.Add(Rows(f).ConvertAll(Function(r) Val(r)))
            f.Button2.PerformClick()
        Next

        For utc = 0 To 23
            ' Every hour the southern MUF must be 1.18 to 1.22 times the northern one.
            Assert.InRange(muf(1)(utc) / muf(0)(utc), 1.18, 1.22)
        Next
    End Sub

    <Fact>
    Public Sub BearingIsPinnedDueNorthOrSouthAndMirroredToTheWest()
        Dim f = StartForm()
        SetOwn(f, "50", "0", "N", "5", "0", "E")
        ' Both stations are on the same meridian at 5°E, so the bearing must be exactly due south,
        ' and the long path due north.
        SetDistant(f, "10", "0", "S", "5", "0", "E")
        f.Button1.PerformClick()
        Assert.Equal(" 180 Deg", f.ResAziSP.Text)
        Assert.Equal(" 0 Deg", f.ResAziLP.Text)

        SetDistant(f, "70", "0", "N", "5", "0", "E")
        f.Button1.PerformClick()
        Assert.Equal(" 0 Deg", f.ResAziSP.Text)
        Assert.Equal(" 180 Deg", f.ResAziLP.Text)

        ' Both stations west of Greenwich, the distant one further west.
        SetOwn(f, "40", "43", "N", "74", "0", "O")
        SetDistant(f, "34", "3", "N", "118", "15", "O")
        f.Button1.PerformClick()
        Dim km, bearing As Double
        ' From a station in the west, the westward bearing is mirrored and truncated the same way
        ' as in the New York test.
        GreatCircle(40 + 43 / 60, -74, 34 + 3 / 60, -(118 + 15 / 60), km, bearing)
        Assert.Equal(" " & (360 - Int(360 - bearing)) & " Deg", f.ResAziSP.Text)
    End Sub
End Class
